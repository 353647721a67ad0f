<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class log_list_rep
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim Label3 As System.Windows.Forms.Label
        Dim DateLabel As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.to_date = New System.Windows.Forms.MaskedTextBox
        Me.from_date = New System.Windows.Forms.MaskedTextBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Button5 = New System.Windows.Forms.Button
        Me.row_countt = New System.Windows.Forms.Label
        Me.form_type_lbl = New System.Windows.Forms.Label
        Me.Cyvoro4 = New galretia.cyvoro4
        Me.Log_listBindingSource = New System.Windows.Forms.BindingSource
        Me.Log_listTableAdapter = New galretia.cyvoro4TableAdapters.log_listTableAdapter
        Label3 = New System.Windows.Forms.Label
        DateLabel = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.Cyvoro4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Log_listBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(636, 13)
        Label3.Name = "Label1"
        Label3.Size = New System.Drawing.Size(44, 14)
        Label3.TabIndex = 701
        Label3.Text = "تا تاریخ:"
        '
        'DateLabel
        '
        DateLabel.AutoSize = True
        DateLabel.Location = New System.Drawing.Point(773, 13)
        DateLabel.Name = "DateLabel"
        DateLabel.Size = New System.Drawing.Size(44, 14)
        DateLabel.TabIndex = 698
        DateLabel.Text = "از تاریخ:"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(330, 12)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(65, 14)
        Label2.TabIndex = 705
        Label2.Text = "نوع عملکرد:"
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToDeleteRows = False
        Me.DataGridView2.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(4, 47)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.DataGridView2.RowTemplate.DefaultCellStyle.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView2.Size = New System.Drawing.Size(818, 455)
        Me.DataGridView2.TabIndex = 691
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 30)
        Me.Button2.TabIndex = 692
        Me.Button2.Text = "چاپ گزارش F8"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.CheckBox1)
        Me.Panel1.Controls.Add(Me.to_date)
        Me.Panel1.Controls.Add(Label3)
        Me.Panel1.Controls.Add(Me.from_date)
        Me.Panel1.Controls.Add(DateLabel)
        Me.Panel1.Controls.Add(Label2)
        Me.Panel1.Location = New System.Drawing.Point(4, 6)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(818, 42)
        Me.Panel1.TabIndex = 704
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"همه موارد", "افزودن", "اصلاح", "حذف"})
        Me.ComboBox1.Location = New System.Drawing.Point(237, 9)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(92, 22)
        Me.ComboBox1.TabIndex = 704
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(105, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(126, 30)
        Me.Button1.TabIndex = 695
        Me.Button1.Text = " شروع محاسبه F9"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Red
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Green
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(504, 8)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 25)
        Me.Button4.TabIndex = 703
        Me.Button4.TabStop = False
        Me.Button4.Text = "امروز"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CheckBox1.Location = New System.Drawing.Point(406, 11)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(95, 18)
        Me.CheckBox1.TabIndex = 702
        Me.CheckBox1.Text = "از ابتدا تا کنون"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'to_date
        '
        Me.to_date.BackColor = System.Drawing.Color.White
        Me.to_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.to_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.to_date.Location = New System.Drawing.Point(547, 9)
        Me.to_date.Mask = "0000/99/99"
        Me.to_date.Name = "to_date"
        Me.to_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.to_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.to_date.Size = New System.Drawing.Size(88, 22)
        Me.to_date.TabIndex = 700
        Me.to_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.to_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'from_date
        '
        Me.from_date.BackColor = System.Drawing.Color.White
        Me.from_date.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.from_date.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.from_date.Location = New System.Drawing.Point(684, 9)
        Me.from_date.Mask = "0000/99/99"
        Me.from_date.Name = "from_date"
        Me.from_date.PromptChar = Global.Microsoft.VisualBasic.ChrW(48)
        Me.from_date.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.from_date.Size = New System.Drawing.Size(88, 22)
        Me.from_date.TabIndex = 697
        Me.from_date.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.from_date.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button5)
        Me.Panel4.Controls.Add(Me.row_countt)
        Me.Panel4.Location = New System.Drawing.Point(4, 499)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(818, 28)
        Me.Panel4.TabIndex = 710
        '
        'Button5
        '
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Button5.Location = New System.Drawing.Point(7, -2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 29)
        Me.Button5.TabIndex = 840
        Me.Button5.Text = "راهنما"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'row_countt
        '
        Me.row_countt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.row_countt.Location = New System.Drawing.Point(620, 5)
        Me.row_countt.Name = "row_countt"
        Me.row_countt.Size = New System.Drawing.Size(171, 22)
        Me.row_countt.TabIndex = 708
        Me.row_countt.Text = "تعداد ردیف:0"
        '
        'form_type_lbl
        '
        Me.form_type_lbl.AutoSize = True
        Me.form_type_lbl.Location = New System.Drawing.Point(852, 47)
        Me.form_type_lbl.Name = "form_type_lbl"
        Me.form_type_lbl.Size = New System.Drawing.Size(64, 14)
        Me.form_type_lbl.TabIndex = 711
        Me.form_type_lbl.Text = "form_type"
        '
        'Cyvoro4
        '
        Me.Cyvoro4.DataSetName = "cyvoro4"
        Me.Cyvoro4.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Log_listBindingSource
        '
        Me.Log_listBindingSource.DataMember = "log_list"
        Me.Log_listBindingSource.DataSource = Me.Cyvoro4
        '
        'Log_listTableAdapter
        '
        Me.Log_listTableAdapter.ClearBeforeFill = True
        '
        'log_list_rep
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(825, 531)
        Me.Controls.Add(Me.form_type_lbl)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "log_list_rep"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "وقایع نگار(جدید و عالی)"
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        CType(Me.Cyvoro4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Log_listBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents to_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents from_date As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents row_countt As System.Windows.Forms.Label
    Friend WithEvents form_type_lbl As System.Windows.Forms.Label
    Friend WithEvents Cyvoro4 As galretia.cyvoro4
    Friend WithEvents Log_listBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Log_listTableAdapter As galretia.cyvoro4TableAdapters.log_listTableAdapter
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
