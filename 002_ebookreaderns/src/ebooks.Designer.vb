<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ebooks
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.GroupnameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New ebook_reader_ns.DataSet1
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LastviewdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NextviewdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.StatusnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MoroorstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewX3 = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.NumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BooknameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.WriternameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MotarjemnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.group_name = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BooksnameBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.book_codeLabel1 = New System.Windows.Forms.Label
        Me.book_groupLabel2 = New System.Windows.Forms.Label
        Me.file_typeLabel3 = New System.Windows.Forms.Label
        Me.new_butt = New Softgroup.NetButton.NetButton(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.TextBoxX2 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.Group_nameTableAdapter = New ebook_reader_ns.DataSet1TableAdapters.group_nameTableAdapter
        Me.Books_nameTableAdapter = New ebook_reader_ns.DataSet1TableAdapters.books_nameTableAdapter
        CType(Me.GroupnameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BooksnameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.GroupnameBindingSource
        Me.ListBox1.DisplayMember = "group_name"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(713, 44)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(172, 438)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "group_code"
        '
        'GroupnameBindingSource
        '
        Me.GroupnameBindingSource.DataMember = "group_name"
        Me.GroupnameBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "ردیف"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = True
        Me.NumDataGridViewTextBoxColumn.Width = 50
        '
        'WordDataGridViewTextBoxColumn
        '
        Me.WordDataGridViewTextBoxColumn.DataPropertyName = "word"
        Me.WordDataGridViewTextBoxColumn.HeaderText = "روی برگه"
        Me.WordDataGridViewTextBoxColumn.Name = "WordDataGridViewTextBoxColumn"
        Me.WordDataGridViewTextBoxColumn.ReadOnly = True
        Me.WordDataGridViewTextBoxColumn.Width = 170
        '
        'LastviewdateDataGridViewTextBoxColumn
        '
        Me.LastviewdateDataGridViewTextBoxColumn.DataPropertyName = "last_view_date"
        Me.LastviewdateDataGridViewTextBoxColumn.HeaderText = "تاریخ ورود به این مرحله"
        Me.LastviewdateDataGridViewTextBoxColumn.Name = "LastviewdateDataGridViewTextBoxColumn"
        Me.LastviewdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.LastviewdateDataGridViewTextBoxColumn.Width = 140
        '
        'NextviewdateDataGridViewTextBoxColumn
        '
        Me.NextviewdateDataGridViewTextBoxColumn.DataPropertyName = "next_view_date"
        Me.NextviewdateDataGridViewTextBoxColumn.HeaderText = "تاریخ مرور بعدی"
        Me.NextviewdateDataGridViewTextBoxColumn.Name = "NextviewdateDataGridViewTextBoxColumn"
        Me.NextviewdateDataGridViewTextBoxColumn.ReadOnly = True
        Me.NextviewdateDataGridViewTextBoxColumn.Width = 110
        '
        'StatusnameDataGridViewTextBoxColumn
        '
        Me.StatusnameDataGridViewTextBoxColumn.DataPropertyName = "status_name"
        Me.StatusnameDataGridViewTextBoxColumn.HeaderText = "وضعیت"
        Me.StatusnameDataGridViewTextBoxColumn.Name = "StatusnameDataGridViewTextBoxColumn"
        Me.StatusnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.StatusnameDataGridViewTextBoxColumn.Width = 120
        '
        'MoroorstDataGridViewTextBoxColumn
        '
        Me.MoroorstDataGridViewTextBoxColumn.DataPropertyName = "moroor_st"
        Me.MoroorstDataGridViewTextBoxColumn.HeaderText = "قابل مرور است"
        Me.MoroorstDataGridViewTextBoxColumn.Name = "MoroorstDataGridViewTextBoxColumn"
        Me.MoroorstDataGridViewTextBoxColumn.ReadOnly = True
        Me.MoroorstDataGridViewTextBoxColumn.Width = 110
        '
        'DataGridViewX3
        '
        Me.DataGridViewX3.AllowUserToAddRows = False
        Me.DataGridViewX3.AllowUserToDeleteRows = False
        Me.DataGridViewX3.AutoGenerateColumns = False
        Me.DataGridViewX3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn1, Me.BooknameDataGridViewTextBoxColumn, Me.WriternameDataGridViewTextBoxColumn, Me.MotarjemnameDataGridViewTextBoxColumn, Me.group_name})
        Me.DataGridViewX3.DataSource = Me.BooksnameBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX3.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX3.Location = New System.Drawing.Point(2, 44)
        Me.DataGridViewX3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridViewX3.Name = "DataGridViewX3"
        Me.DataGridViewX3.ReadOnly = True
        Me.DataGridViewX3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewX3.Size = New System.Drawing.Size(712, 435)
        Me.DataGridViewX3.TabIndex = 688
        '
        'NumDataGridViewTextBoxColumn1
        '
        Me.NumDataGridViewTextBoxColumn1.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn1.HeaderText = "ردیف"
        Me.NumDataGridViewTextBoxColumn1.Name = "NumDataGridViewTextBoxColumn1"
        Me.NumDataGridViewTextBoxColumn1.ReadOnly = True
        Me.NumDataGridViewTextBoxColumn1.Width = 50
        '
        'BooknameDataGridViewTextBoxColumn
        '
        Me.BooknameDataGridViewTextBoxColumn.DataPropertyName = "book_name"
        Me.BooknameDataGridViewTextBoxColumn.HeaderText = "نام کتاب"
        Me.BooknameDataGridViewTextBoxColumn.Name = "BooknameDataGridViewTextBoxColumn"
        Me.BooknameDataGridViewTextBoxColumn.ReadOnly = True
        Me.BooknameDataGridViewTextBoxColumn.Width = 300
        '
        'WriternameDataGridViewTextBoxColumn
        '
        Me.WriternameDataGridViewTextBoxColumn.DataPropertyName = "writer_name"
        Me.WriternameDataGridViewTextBoxColumn.HeaderText = "نویسنده"
        Me.WriternameDataGridViewTextBoxColumn.Name = "WriternameDataGridViewTextBoxColumn"
        Me.WriternameDataGridViewTextBoxColumn.ReadOnly = True
        Me.WriternameDataGridViewTextBoxColumn.Width = 150
        '
        'MotarjemnameDataGridViewTextBoxColumn
        '
        Me.MotarjemnameDataGridViewTextBoxColumn.DataPropertyName = "motarjem_name"
        Me.MotarjemnameDataGridViewTextBoxColumn.HeaderText = "مترجم"
        Me.MotarjemnameDataGridViewTextBoxColumn.Name = "MotarjemnameDataGridViewTextBoxColumn"
        Me.MotarjemnameDataGridViewTextBoxColumn.ReadOnly = True
        Me.MotarjemnameDataGridViewTextBoxColumn.Width = 150
        '
        'group_name
        '
        Me.group_name.DataPropertyName = "group_name"
        Me.group_name.HeaderText = "نام گروه"
        Me.group_name.Name = "group_name"
        Me.group_name.ReadOnly = True
        Me.group_name.Visible = False
        Me.group_name.Width = 150
        '
        'BooksnameBindingSource
        '
        Me.BooksnameBindingSource.DataMember = "books_name"
        Me.BooksnameBindingSource.DataSource = Me.DataSet1
        '
        'book_codeLabel1
        '
        Me.book_codeLabel1.AutoSize = True
        Me.book_codeLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BooksnameBindingSource, "book_code", True))
        Me.book_codeLabel1.Location = New System.Drawing.Point(918, 84)
        Me.book_codeLabel1.Name = "book_codeLabel1"
        Me.book_codeLabel1.Size = New System.Drawing.Size(68, 14)
        Me.book_codeLabel1.TabIndex = 690
        Me.book_codeLabel1.Text = "book_code"
        '
        'book_groupLabel2
        '
        Me.book_groupLabel2.AutoSize = True
        Me.book_groupLabel2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BooksnameBindingSource, "group_code", True))
        Me.book_groupLabel2.Location = New System.Drawing.Point(918, 112)
        Me.book_groupLabel2.Name = "book_groupLabel2"
        Me.book_groupLabel2.Size = New System.Drawing.Size(73, 14)
        Me.book_groupLabel2.TabIndex = 691
        Me.book_groupLabel2.Text = "book_group"
        '
        'file_typeLabel3
        '
        Me.file_typeLabel3.AutoSize = True
        Me.file_typeLabel3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.BooksnameBindingSource, "file_type", True))
        Me.file_typeLabel3.Location = New System.Drawing.Point(918, 140)
        Me.file_typeLabel3.Name = "file_typeLabel3"
        Me.file_typeLabel3.Size = New System.Drawing.Size(54, 14)
        Me.file_typeLabel3.TabIndex = 692
        Me.file_typeLabel3.Text = "file_type"
        '
        'new_butt
        '
        Me.new_butt.ColorBottom = System.Drawing.Color.Lime
        Me.new_butt.CornerRadius = 2
        Me.new_butt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.new_butt.Location = New System.Drawing.Point(2, 484)
        Me.new_butt.Name = "new_butt"
        Me.new_butt.Size = New System.Drawing.Size(712, 39)
        Me.new_butt.TabIndex = 693
        Me.new_butt.TextButton = "نمایش کتاب انتخاب شده Space"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(930, 177)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 14)
        Me.Label1.TabIndex = 694
        Me.Label1.Text = "Label1"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.Controls.Add(Me.CheckBox1)
        Me.PanelEx1.Controls.Add(Me.TextBoxX2)
        Me.PanelEx1.Controls.Add(Me.TextBoxX1)
        Me.PanelEx1.Controls.Add(Me.LabelX3)
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Location = New System.Drawing.Point(2, 1)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(883, 43)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.PanelEx1.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 695
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(0, 16)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(129, 18)
        Me.CheckBox1.TabIndex = 650
        Me.CheckBox1.Text = "جستجوی بین کلمات"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'TextBoxX2
        '
        Me.TextBoxX2.Border.Class = "TextBoxBorder"
        Me.TextBoxX2.Location = New System.Drawing.Point(158, 10)
        Me.TextBoxX2.Name = "TextBoxX2"
        Me.TextBoxX2.Size = New System.Drawing.Size(127, 22)
        Me.TextBoxX2.TabIndex = 3
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Location = New System.Drawing.Point(370, 10)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(160, 22)
        Me.TextBoxX1.TabIndex = 1
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(289, 11)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(72, 20)
        Me.LabelX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "نام نویسنده:"
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(536, 14)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(55, 17)
        Me.LabelX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "نام کتاب:"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(607, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(105, 20)
        Me.LabelX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "جستجو بر اساس:"
        '
        'Group_nameTableAdapter
        '
        Me.Group_nameTableAdapter.ClearBeforeFill = True
        '
        'Books_nameTableAdapter
        '
        Me.Books_nameTableAdapter.ClearBeforeFill = True
        '
        'ebooks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(890, 528)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.new_butt)
        Me.Controls.Add(Me.file_typeLabel3)
        Me.Controls.Add(Me.book_groupLabel2)
        Me.Controls.Add(Me.book_codeLabel1)
        Me.Controls.Add(Me.DataGridViewX3)
        Me.Controls.Add(Me.ListBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "ebooks"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مجموعه کتابهای نفیس"
        CType(Me.GroupnameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BooksnameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        Me.PanelEx1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents DataSet1 As ebook_reader_ns.DataSet1
    Friend WithEvents GroupnameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Group_nameTableAdapter As ebook_reader_ns.DataSet1TableAdapters.group_nameTableAdapter
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastviewdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NextviewdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoroorstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewX3 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents BooksnameBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Books_nameTableAdapter As ebook_reader_ns.DataSet1TableAdapters.books_nameTableAdapter
    Friend WithEvents book_codeLabel1 As System.Windows.Forms.Label
    Friend WithEvents book_groupLabel2 As System.Windows.Forms.Label
    Friend WithEvents file_typeLabel3 As System.Windows.Forms.Label
    Friend WithEvents NumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BooknameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WriternameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MotarjemnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents group_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents new_butt As Softgroup.NetButton.NetButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
