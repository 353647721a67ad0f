<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class salamat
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupnamesalamatBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSet1 = New ebook_reader_ns.DataSet1()
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastviewdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextviewdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MoroorstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewX3 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.NumDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitleDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalamatinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Group_name_salamatTableAdapter = New ebook_reader_ns.DataSet1TableAdapters.group_name_salamatTableAdapter()
        Me.Salamat_infoTableAdapter = New ebook_reader_ns.DataSet1TableAdapters.salamat_infoTableAdapter()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.GroupnamesalamatBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalamatinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ListBox1.DataSource = Me.GroupnamesalamatBindingSource
        Me.ListBox1.DisplayMember = "group_name"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(791, 39)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(164, 606)
        Me.ListBox1.TabIndex = 0
        Me.ListBox1.ValueMember = "group_code"
        '
        'GroupnamesalamatBindingSource
        '
        Me.GroupnamesalamatBindingSource.DataMember = "group_name_salamat"
        Me.GroupnamesalamatBindingSource.DataSource = Me.DataSet1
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
        Me.DataGridViewX3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NumDataGridViewTextBoxColumn1, Me.TitleDataGridViewTextBoxColumn})
        Me.DataGridViewX3.DataSource = Me.SalamatinfoBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX3.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX3.Location = New System.Drawing.Point(6, 39)
        Me.DataGridViewX3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridViewX3.Name = "DataGridViewX3"
        Me.DataGridViewX3.ReadOnly = True
        Me.DataGridViewX3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewX3.Size = New System.Drawing.Size(779, 214)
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
        'TitleDataGridViewTextBoxColumn
        '
        Me.TitleDataGridViewTextBoxColumn.DataPropertyName = "title"
        Me.TitleDataGridViewTextBoxColumn.HeaderText = "عنوان"
        Me.TitleDataGridViewTextBoxColumn.Name = "TitleDataGridViewTextBoxColumn"
        Me.TitleDataGridViewTextBoxColumn.ReadOnly = True
        Me.TitleDataGridViewTextBoxColumn.Width = 660
        '
        'SalamatinfoBindingSource
        '
        Me.SalamatinfoBindingSource.DataMember = "salamat_info"
        Me.SalamatinfoBindingSource.DataSource = Me.DataSet1
        '
        'Group_name_salamatTableAdapter
        '
        Me.Group_name_salamatTableAdapter.ClearBeforeFill = True
        '
        'Salamat_infoTableAdapter
        '
        Me.Salamat_infoTableAdapter.ClearBeforeFill = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SalamatinfoBindingSource, "desc", True))
        Me.TextBox1.Location = New System.Drawing.Point(114, 180)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(57, 22)
        Me.TextBox1.TabIndex = 689
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(5, 258)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(782, 388)
        Me.WebBrowser1.TabIndex = 690
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(6, 2)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(948, 37)
        Me.Panel1.TabIndex = 691
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(5, 3)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(129, 28)
        Me.Button2.TabIndex = 696
        Me.Button2.Text = "چاپ مقاله فعلی"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(165, 9)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(160, 18)
        Me.CheckBox2.TabIndex = 20
        Me.CheckBox2.Text = "جستجو در همه جای جمله"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(505, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 14)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "متن مقاله:"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(350, 7)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(149, 22)
        Me.TextBox3.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(745, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 14)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "عنوان:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(590, 7)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(149, 22)
        Me.TextBox2.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(829, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "جستجو در:"
        '
        'salamat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(956, 662)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.DataGridViewX3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "salamat"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "دائرة المعارف  عمومی اورانوس با بیش از 10 بخش و 2000 عنوان"
        CType(Me.GroupnamesalamatBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalamatinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastviewdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NextviewdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MoroorstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewX3 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents DataSet1 As ebook_reader_ns.DataSet1
    Friend WithEvents GroupnamesalamatBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Group_name_salamatTableAdapter As ebook_reader_ns.DataSet1TableAdapters.group_name_salamatTableAdapter
    Friend WithEvents SalamatinfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Salamat_infoTableAdapter As ebook_reader_ns.DataSet1TableAdapters.salamat_infoTableAdapter
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents NumDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TitleDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
