<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dic_fa_fr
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dic_fa_fr))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.NetButton1 = New Softgroup.NetButton.NetButton()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Dicfre2farBindingSource = New System.Windows.Forms.BindingSource()
        Me.DataSet1 = New dics_ns.DataSet1()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DataGridViewX2 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.FreDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FarDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.NetButton2 = New Softgroup.NetButton.NetButton()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.DataGridViewX1 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.FarDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FreDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Dics_ds = New dics_ns.dics_ds()
        Me.DataGridViewX3 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.mean = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.input_date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.status_name = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.num_Label4_farsi = New System.Windows.Forms.Label()
        Me.num_Label4_arabic = New System.Windows.Forms.Label()
        Me.word_arabi = New System.Windows.Forms.Label()
        Me.word_farsi = New System.Windows.Forms.Label()
        Me.TabControl2 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX4 = New DevComponents.DotNetBar.Controls.DataGridViewX()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewButtonColumn1 = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.NumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WordDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MeanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.InputtimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastviewdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastviewtimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextviewdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextviewtimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PicpathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SoundpathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AvipathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentuserDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsercodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrentdateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurrenttimeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupcodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatuscodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S0BindingSource = New System.Windows.Forms.BindingSource()
        Me.TabItem2 = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.TabItem1 = New DevComponents.DotNetBar.TabItem()
        Me.S0TableAdapter = New dics_ns.dics_dsTableAdapters.s0TableAdapter()
        Me.Dic_fre2farTableAdapter = New dics_ns.DataSet1TableAdapters.dic_fre2farTableAdapter()
        Me.new_butt = New Softgroup.NetButton.NetButton()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.Dicfre2farBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Dics_ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridViewX3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl2.SuspendLayout()
        Me.TabControlPanel2.SuspendLayout()
        CType(Me.DataGridViewX4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.S0BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(1, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(639, 399)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightGray
        Me.TabPage1.Controls.Add(Me.ButtonX1)
        Me.TabPage1.Controls.Add(Me.NetButton1)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(Me.DataGridViewX2)
        Me.TabPage1.Controls.Add(Me.ButtonX5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(631, 372)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "فرانسه  به فارسی"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.AutoExpandOnClick = True
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonX1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX1.Image = My.Resources.Resources.AudioHS
        Me.ButtonX1.Location = New System.Drawing.Point(134, 325)
        Me.ButtonX1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonX1.Size = New System.Drawing.Size(57, 39)
        Me.ButtonX1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem4})
        Me.ButtonX1.TabIndex = 666
        Me.ButtonX1.Text = "F7"
        Me.ButtonX1.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'ButtonItem2
        '
        Me.ButtonItem2.GlobalItem = False
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "خواندن متن"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.GlobalItem = False
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "توقف خواندن F9"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.GlobalItem = False
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Text = "تنظیمات"
        '
        'NetButton1
        '
        Me.NetButton1.ColorBottom = System.Drawing.Color.Lime
        Me.NetButton1.CornerRadius = 2
        Me.NetButton1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetButton1.Location = New System.Drawing.Point(3, 279)
        Me.NetButton1.Name = "NetButton1"
        Me.NetButton1.Size = New System.Drawing.Size(119, 83)
        Me.NetButton1.TabIndex = 654
        Me.NetButton1.Tag = ""
        Me.NetButton1.TextButton = "افزودن به لایتنر  F2"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Dicfre2farBindingSource, "fre", True))
        Me.TextBox5.Location = New System.Drawing.Point(196, 280)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox5.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox5.Size = New System.Drawing.Size(363, 39)
        Me.TextBox5.TabIndex = 653
        '
        'Dicfre2farBindingSource
        '
        Me.Dicfre2farBindingSource.DataMember = "dic_fre2far"
        Me.Dicfre2farBindingSource.DataSource = Me.DataSet1
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(565, 337)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 14)
        Me.Label4.TabIndex = 652
        Me.Label4.Text = "پشت برگه:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(565, 288)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 14)
        Me.Label5.TabIndex = 651
        Me.Label5.Text = "روی برگه:"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Dicfre2farBindingSource, "far", True))
        Me.TextBox2.Location = New System.Drawing.Point(196, 325)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(363, 39)
        Me.TextBox2.TabIndex = 650
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(496, 6)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(129, 18)
        Me.CheckBox1.TabIndex = 649
        Me.CheckBox1.Text = "جستجوی بین کلمات"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(17, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(71, 14)
        Me.Label1.TabIndex = 648
        Me.Label1.Text = "لغت فرانسه:"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(103, 6)
        Me.TextBox1.MaxLength = 50
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(192, 22)
        Me.TextBox1.TabIndex = 647
        '
        'DataGridViewX2
        '
        Me.DataGridViewX2.AllowUserToAddRows = False
        Me.DataGridViewX2.AllowUserToDeleteRows = False
        Me.DataGridViewX2.AutoGenerateColumns = False
        Me.DataGridViewX2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FreDataGridViewTextBoxColumn, Me.FarDataGridViewTextBoxColumn})
        Me.DataGridViewX2.DataSource = Me.Dicfre2farBindingSource
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX2.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridViewX2.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX2.Location = New System.Drawing.Point(3, 33)
        Me.DataGridViewX2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridViewX2.Name = "DataGridViewX2"
        Me.DataGridViewX2.ReadOnly = True
        Me.DataGridViewX2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.DataGridViewX2.Size = New System.Drawing.Size(622, 233)
        Me.DataGridViewX2.TabIndex = 646
        '
        'FreDataGridViewTextBoxColumn
        '
        Me.FreDataGridViewTextBoxColumn.DataPropertyName = "fre"
        Me.FreDataGridViewTextBoxColumn.HeaderText = "فرانسه"
        Me.FreDataGridViewTextBoxColumn.Name = "FreDataGridViewTextBoxColumn"
        Me.FreDataGridViewTextBoxColumn.ReadOnly = True
        Me.FreDataGridViewTextBoxColumn.Width = 160
        '
        'FarDataGridViewTextBoxColumn
        '
        Me.FarDataGridViewTextBoxColumn.DataPropertyName = "far"
        Me.FarDataGridViewTextBoxColumn.HeaderText = "فارسی"
        Me.FarDataGridViewTextBoxColumn.Name = "FarDataGridViewTextBoxColumn"
        Me.FarDataGridViewTextBoxColumn.ReadOnly = True
        Me.FarDataGridViewTextBoxColumn.Width = 400
        '
        'ButtonX5
        '
        Me.ButtonX5.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX5.AutoExpandOnClick = True
        Me.ButtonX5.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonX5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX5.Image = My.Resources.Resources.AudioHS
        Me.ButtonX5.Location = New System.Drawing.Point(134, 280)
        Me.ButtonX5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonX5.Size = New System.Drawing.Size(57, 39)
        Me.ButtonX5.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem12, Me.ButtonItem1, Me.ButtonItem13})
        Me.ButtonX5.TabIndex = 665
        Me.ButtonX5.Text = "F6"
        Me.ButtonX5.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'ButtonItem12
        '
        Me.ButtonItem12.GlobalItem = False
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Text = "خواندن متن"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "توقف خواندن F9"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.GlobalItem = False
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Text = "تنظیمات"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightGray
        Me.TabPage2.Controls.Add(Me.ButtonX2)
        Me.TabPage2.Controls.Add(Me.NetButton2)
        Me.TabPage2.Controls.Add(Me.ButtonX3)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.CheckBox2)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.DataGridViewX1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(631, 372)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "فارسی به فرانسه"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.AutoExpandOnClick = True
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonX2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX2.Image = My.Resources.Resources.AudioHS
        Me.ButtonX2.Location = New System.Drawing.Point(138, 328)
        Me.ButtonX2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonX2.Size = New System.Drawing.Size(57, 39)
        Me.ButtonX2.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6, Me.ButtonItem7})
        Me.ButtonX2.TabIndex = 669
        Me.ButtonX2.Text = "F7"
        Me.ButtonX2.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'ButtonItem5
        '
        Me.ButtonItem5.GlobalItem = False
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Text = "خواندن متن"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.GlobalItem = False
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "توقف خواندن F9"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.GlobalItem = False
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Text = "تنظیمات"
        '
        'NetButton2
        '
        Me.NetButton2.ColorBottom = System.Drawing.Color.Lime
        Me.NetButton2.CornerRadius = 2
        Me.NetButton2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NetButton2.Location = New System.Drawing.Point(7, 282)
        Me.NetButton2.Name = "NetButton2"
        Me.NetButton2.Size = New System.Drawing.Size(119, 83)
        Me.NetButton2.TabIndex = 667
        Me.NetButton2.Tag = ""
        Me.NetButton2.TextButton = "افزودن به لایتنر  F2"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.AutoExpandOnClick = True
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonX3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ButtonX3.Image = My.Resources.Resources.AudioHS
        Me.ButtonX3.Location = New System.Drawing.Point(138, 283)
        Me.ButtonX3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ButtonX3.Size = New System.Drawing.Size(57, 39)
        Me.ButtonX3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem8, Me.ButtonItem9, Me.ButtonItem10})
        Me.ButtonX3.TabIndex = 668
        Me.ButtonX3.Text = "F6"
        Me.ButtonX3.TextAlignment = DevComponents.DotNetBar.eButtonTextAlignment.Right
        '
        'ButtonItem8
        '
        Me.ButtonItem8.GlobalItem = False
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Text = "خواندن متن"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.GlobalItem = False
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Text = "توقف خواندن F9"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.GlobalItem = False
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Text = "تنظیمات"
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Dicfre2farBindingSource, "far", True))
        Me.TextBox6.Location = New System.Drawing.Point(201, 282)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(359, 39)
        Me.TextBox6.TabIndex = 658
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(562, 343)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 14)
        Me.Label6.TabIndex = 657
        Me.Label6.Text = "پشت برگه:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(562, 294)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 14)
        Me.Label7.TabIndex = 656
        Me.Label7.Text = "روی برگه:"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.Dicfre2farBindingSource, "fre", True))
        Me.TextBox3.Location = New System.Drawing.Point(201, 327)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox3.Size = New System.Drawing.Size(359, 39)
        Me.TextBox3.TabIndex = 655
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(17, 9)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(117, 17)
        Me.CheckBox2.TabIndex = 654
        Me.CheckBox2.Text = "جستجوی بین کلمات"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(553, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 14)
        Me.Label2.TabIndex = 653
        Me.Label2.Text = "لغت فارسی:"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(360, 7)
        Me.TextBox4.MaxLength = 50
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(192, 22)
        Me.TextBox4.TabIndex = 652
        '
        'DataGridViewX1
        '
        Me.DataGridViewX1.AllowUserToAddRows = False
        Me.DataGridViewX1.AllowUserToDeleteRows = False
        Me.DataGridViewX1.AutoGenerateColumns = False
        Me.DataGridViewX1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FarDataGridViewTextBoxColumn1, Me.FreDataGridViewTextBoxColumn1})
        Me.DataGridViewX1.DataSource = Me.Dicfre2farBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridViewX1.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX1.Location = New System.Drawing.Point(3, 34)
        Me.DataGridViewX1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridViewX1.Name = "DataGridViewX1"
        Me.DataGridViewX1.ReadOnly = True
        Me.DataGridViewX1.Size = New System.Drawing.Size(624, 234)
        Me.DataGridViewX1.TabIndex = 651
        '
        'FarDataGridViewTextBoxColumn1
        '
        Me.FarDataGridViewTextBoxColumn1.DataPropertyName = "far"
        Me.FarDataGridViewTextBoxColumn1.HeaderText = "فارسی"
        Me.FarDataGridViewTextBoxColumn1.Name = "FarDataGridViewTextBoxColumn1"
        Me.FarDataGridViewTextBoxColumn1.ReadOnly = True
        Me.FarDataGridViewTextBoxColumn1.Width = 400
        '
        'FreDataGridViewTextBoxColumn1
        '
        Me.FreDataGridViewTextBoxColumn1.DataPropertyName = "fre"
        Me.FreDataGridViewTextBoxColumn1.HeaderText = "فرانسه"
        Me.FreDataGridViewTextBoxColumn1.Name = "FreDataGridViewTextBoxColumn1"
        Me.FreDataGridViewTextBoxColumn1.ReadOnly = True
        Me.FreDataGridViewTextBoxColumn1.Width = 165
        '
        'Dics_ds
        '
        Me.Dics_ds.DataSetName = "dics_ds"
        Me.Dics_ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewX3
        '
        Me.DataGridViewX3.AllowUserToAddRows = False
        Me.DataGridViewX3.AllowUserToDeleteRows = False
        Me.DataGridViewX3.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewX3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.mean, Me.input_date, Me.status_name})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX3.DefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewX3.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX3.Location = New System.Drawing.Point(4, 0)
        Me.DataGridViewX3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridViewX3.Name = "DataGridViewX3"
        Me.DataGridViewX3.ReadOnly = True
        Me.DataGridViewX3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewX3.Size = New System.Drawing.Size(625, 119)
        Me.DataGridViewX3.TabIndex = 646
        '
        'Column2
        '
        Me.Column2.HeaderText = "روی برگه / لغت"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 165
        '
        'mean
        '
        Me.mean.DataPropertyName = "mean"
        Me.mean.HeaderText = "معنا / پشت برگه"
        Me.mean.Name = "mean"
        Me.mean.ReadOnly = True
        Me.mean.Width = 165
        '
        'input_date
        '
        Me.input_date.DataPropertyName = "input_date"
        Me.input_date.HeaderText = "ردیف"
        Me.input_date.Name = "input_date"
        Me.input_date.ReadOnly = True
        Me.input_date.Width = 85
        '
        'status_name
        '
        Me.status_name.DataPropertyName = "status_name"
        Me.status_name.HeaderText = "حذف"
        Me.status_name.Name = "status_name"
        Me.status_name.ReadOnly = True
        Me.status_name.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.status_name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.status_name.Text = "حذف"
        Me.status_name.UseColumnTextForButtonValue = True
        '
        'num_Label4_farsi
        '
        Me.num_Label4_farsi.AutoSize = True
        Me.num_Label4_farsi.Location = New System.Drawing.Point(709, 86)
        Me.num_Label4_farsi.Name = "num_Label4_farsi"
        Me.num_Label4_farsi.Size = New System.Drawing.Size(90, 14)
        Me.num_Label4_farsi.TabIndex = 650
        Me.num_Label4_farsi.Tag = ""
        Me.num_Label4_farsi.Text = "num_label_farsi"
        '
        'num_Label4_arabic
        '
        Me.num_Label4_arabic.AutoSize = True
        Me.num_Label4_arabic.Location = New System.Drawing.Point(709, 58)
        Me.num_Label4_arabic.Name = "num_Label4_arabic"
        Me.num_Label4_arabic.Size = New System.Drawing.Size(100, 14)
        Me.num_Label4_arabic.TabIndex = 651
        Me.num_Label4_arabic.Tag = ""
        Me.num_Label4_arabic.Text = "num_label_arabic"
        '
        'word_arabi
        '
        Me.word_arabi.AutoSize = True
        Me.word_arabi.Location = New System.Drawing.Point(699, 141)
        Me.word_arabi.Name = "word_arabi"
        Me.word_arabi.Size = New System.Drawing.Size(67, 14)
        Me.word_arabi.TabIndex = 653
        Me.word_arabi.Tag = ""
        Me.word_arabi.Text = "word_arabi"
        '
        'word_farsi
        '
        Me.word_farsi.AutoSize = True
        Me.word_farsi.Location = New System.Drawing.Point(699, 169)
        Me.word_farsi.Name = "word_farsi"
        Me.word_farsi.Size = New System.Drawing.Size(63, 14)
        Me.word_farsi.TabIndex = 652
        Me.word_farsi.Tag = ""
        Me.word_farsi.Text = "word_farsi"
        '
        'TabControl2
        '
        Me.TabControl2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabControl2.CanReorderTabs = True
        Me.TabControl2.Controls.Add(Me.TabControlPanel2)
        Me.TabControl2.Controls.Add(Me.TabControlPanel1)
        Me.TabControl2.Location = New System.Drawing.Point(1, 428)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedTabFont = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TabControl2.SelectedTabIndex = 1
        Me.TabControl2.Size = New System.Drawing.Size(641, 192)
        Me.TabControl2.TabIndex = 654
        Me.TabControl2.TabLayoutType = DevComponents.DotNetBar.eTabLayoutType.FixedWithNavigationBox
        Me.TabControl2.Tabs.Add(Me.TabItem2)
        Me.TabControl2.Tabs.Add(Me.TabItem1)
        Me.TabControl2.Text = "TabControl2"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.DataGridViewX4)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel2.Size = New System.Drawing.Size(641, 166)
        Me.TabControlPanel2.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel2.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel2.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel2.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel2.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel2.Style.GradientAngle = 90
        Me.TabControlPanel2.TabIndex = 0
        Me.TabControlPanel2.TabItem = Me.TabItem2
        '
        'DataGridViewX4
        '
        Me.DataGridViewX4.AllowUserToAddRows = False
        Me.DataGridViewX4.AllowUserToDeleteRows = False
        Me.DataGridViewX4.AutoGenerateColumns = False
        Me.DataGridViewX4.BackgroundColor = System.Drawing.SystemColors.ActiveCaption
        Me.DataGridViewX4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewButtonColumn1, Me.NumDataGridViewTextBoxColumn, Me.WordDataGridViewTextBoxColumn, Me.ProDataGridViewTextBoxColumn, Me.MeanDataGridViewTextBoxColumn, Me.InputdateDataGridViewTextBoxColumn, Me.InputtimeDataGridViewTextBoxColumn, Me.LastviewdateDataGridViewTextBoxColumn, Me.LastviewtimeDataGridViewTextBoxColumn, Me.NextviewdateDataGridViewTextBoxColumn, Me.NextviewtimeDataGridViewTextBoxColumn, Me.PicpathDataGridViewTextBoxColumn, Me.SoundpathDataGridViewTextBoxColumn, Me.AvipathDataGridViewTextBoxColumn, Me.CurrentuserDataGridViewTextBoxColumn, Me.UsercodeDataGridViewTextBoxColumn, Me.CurrentdateDataGridViewTextBoxColumn, Me.CurrenttimeDataGridViewTextBoxColumn, Me.GroupnameDataGridViewTextBoxColumn, Me.GroupcodeDataGridViewTextBoxColumn, Me.StatusnameDataGridViewTextBoxColumn, Me.StatuscodeDataGridViewTextBoxColumn})
        Me.DataGridViewX4.DataSource = Me.S0BindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewX4.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridViewX4.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.DataGridViewX4.Location = New System.Drawing.Point(7, 3)
        Me.DataGridViewX4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.DataGridViewX4.Name = "DataGridViewX4"
        Me.DataGridViewX4.ReadOnly = True
        Me.DataGridViewX4.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridViewX4.Size = New System.Drawing.Size(625, 119)
        Me.DataGridViewX4.TabIndex = 647
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "word"
        Me.DataGridViewTextBoxColumn1.HeaderText = "روی برگه / لغت"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "mean"
        Me.DataGridViewTextBoxColumn2.HeaderText = "معنا / پشت برگه"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 200
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "num"
        Me.DataGridViewTextBoxColumn3.HeaderText = "ردیف"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 55
        '
        'DataGridViewButtonColumn1
        '
        Me.DataGridViewButtonColumn1.DataPropertyName = "status_name"
        Me.DataGridViewButtonColumn1.HeaderText = "حذف"
        Me.DataGridViewButtonColumn1.Name = "DataGridViewButtonColumn1"
        Me.DataGridViewButtonColumn1.ReadOnly = True
        Me.DataGridViewButtonColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewButtonColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewButtonColumn1.Text = "حذف"
        Me.DataGridViewButtonColumn1.UseColumnTextForButtonValue = True
        '
        'NumDataGridViewTextBoxColumn
        '
        Me.NumDataGridViewTextBoxColumn.DataPropertyName = "num"
        Me.NumDataGridViewTextBoxColumn.HeaderText = "num"
        Me.NumDataGridViewTextBoxColumn.Name = "NumDataGridViewTextBoxColumn"
        Me.NumDataGridViewTextBoxColumn.ReadOnly = True
        '
        'WordDataGridViewTextBoxColumn
        '
        Me.WordDataGridViewTextBoxColumn.DataPropertyName = "word"
        Me.WordDataGridViewTextBoxColumn.HeaderText = "word"
        Me.WordDataGridViewTextBoxColumn.Name = "WordDataGridViewTextBoxColumn"
        Me.WordDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProDataGridViewTextBoxColumn
        '
        Me.ProDataGridViewTextBoxColumn.DataPropertyName = "pro"
        Me.ProDataGridViewTextBoxColumn.HeaderText = "pro"
        Me.ProDataGridViewTextBoxColumn.Name = "ProDataGridViewTextBoxColumn"
        Me.ProDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MeanDataGridViewTextBoxColumn
        '
        Me.MeanDataGridViewTextBoxColumn.DataPropertyName = "mean"
        Me.MeanDataGridViewTextBoxColumn.HeaderText = "mean"
        Me.MeanDataGridViewTextBoxColumn.Name = "MeanDataGridViewTextBoxColumn"
        Me.MeanDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InputdateDataGridViewTextBoxColumn
        '
        Me.InputdateDataGridViewTextBoxColumn.DataPropertyName = "input_date"
        Me.InputdateDataGridViewTextBoxColumn.HeaderText = "input_date"
        Me.InputdateDataGridViewTextBoxColumn.Name = "InputdateDataGridViewTextBoxColumn"
        Me.InputdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'InputtimeDataGridViewTextBoxColumn
        '
        Me.InputtimeDataGridViewTextBoxColumn.DataPropertyName = "input_time"
        Me.InputtimeDataGridViewTextBoxColumn.HeaderText = "input_time"
        Me.InputtimeDataGridViewTextBoxColumn.Name = "InputtimeDataGridViewTextBoxColumn"
        Me.InputtimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LastviewdateDataGridViewTextBoxColumn
        '
        Me.LastviewdateDataGridViewTextBoxColumn.DataPropertyName = "last_view_date"
        Me.LastviewdateDataGridViewTextBoxColumn.HeaderText = "last_view_date"
        Me.LastviewdateDataGridViewTextBoxColumn.Name = "LastviewdateDataGridViewTextBoxColumn"
        Me.LastviewdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LastviewtimeDataGridViewTextBoxColumn
        '
        Me.LastviewtimeDataGridViewTextBoxColumn.DataPropertyName = "last_view_time"
        Me.LastviewtimeDataGridViewTextBoxColumn.HeaderText = "last_view_time"
        Me.LastviewtimeDataGridViewTextBoxColumn.Name = "LastviewtimeDataGridViewTextBoxColumn"
        Me.LastviewtimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NextviewdateDataGridViewTextBoxColumn
        '
        Me.NextviewdateDataGridViewTextBoxColumn.DataPropertyName = "next_view_date"
        Me.NextviewdateDataGridViewTextBoxColumn.HeaderText = "next_view_date"
        Me.NextviewdateDataGridViewTextBoxColumn.Name = "NextviewdateDataGridViewTextBoxColumn"
        Me.NextviewdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NextviewtimeDataGridViewTextBoxColumn
        '
        Me.NextviewtimeDataGridViewTextBoxColumn.DataPropertyName = "next_view_time"
        Me.NextviewtimeDataGridViewTextBoxColumn.HeaderText = "next_view_time"
        Me.NextviewtimeDataGridViewTextBoxColumn.Name = "NextviewtimeDataGridViewTextBoxColumn"
        Me.NextviewtimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PicpathDataGridViewTextBoxColumn
        '
        Me.PicpathDataGridViewTextBoxColumn.DataPropertyName = "pic_path"
        Me.PicpathDataGridViewTextBoxColumn.HeaderText = "pic_path"
        Me.PicpathDataGridViewTextBoxColumn.Name = "PicpathDataGridViewTextBoxColumn"
        Me.PicpathDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SoundpathDataGridViewTextBoxColumn
        '
        Me.SoundpathDataGridViewTextBoxColumn.DataPropertyName = "sound_path"
        Me.SoundpathDataGridViewTextBoxColumn.HeaderText = "sound_path"
        Me.SoundpathDataGridViewTextBoxColumn.Name = "SoundpathDataGridViewTextBoxColumn"
        Me.SoundpathDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AvipathDataGridViewTextBoxColumn
        '
        Me.AvipathDataGridViewTextBoxColumn.DataPropertyName = "avi_path"
        Me.AvipathDataGridViewTextBoxColumn.HeaderText = "avi_path"
        Me.AvipathDataGridViewTextBoxColumn.Name = "AvipathDataGridViewTextBoxColumn"
        Me.AvipathDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrentuserDataGridViewTextBoxColumn
        '
        Me.CurrentuserDataGridViewTextBoxColumn.DataPropertyName = "current_user"
        Me.CurrentuserDataGridViewTextBoxColumn.HeaderText = "current_user"
        Me.CurrentuserDataGridViewTextBoxColumn.Name = "CurrentuserDataGridViewTextBoxColumn"
        Me.CurrentuserDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UsercodeDataGridViewTextBoxColumn
        '
        Me.UsercodeDataGridViewTextBoxColumn.DataPropertyName = "user_code"
        Me.UsercodeDataGridViewTextBoxColumn.HeaderText = "user_code"
        Me.UsercodeDataGridViewTextBoxColumn.Name = "UsercodeDataGridViewTextBoxColumn"
        Me.UsercodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrentdateDataGridViewTextBoxColumn
        '
        Me.CurrentdateDataGridViewTextBoxColumn.DataPropertyName = "current_date"
        Me.CurrentdateDataGridViewTextBoxColumn.HeaderText = "current_date"
        Me.CurrentdateDataGridViewTextBoxColumn.Name = "CurrentdateDataGridViewTextBoxColumn"
        Me.CurrentdateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrenttimeDataGridViewTextBoxColumn
        '
        Me.CurrenttimeDataGridViewTextBoxColumn.DataPropertyName = "current_time"
        Me.CurrenttimeDataGridViewTextBoxColumn.HeaderText = "current_time"
        Me.CurrenttimeDataGridViewTextBoxColumn.Name = "CurrenttimeDataGridViewTextBoxColumn"
        Me.CurrenttimeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupnameDataGridViewTextBoxColumn
        '
        Me.GroupnameDataGridViewTextBoxColumn.DataPropertyName = "group_name"
        Me.GroupnameDataGridViewTextBoxColumn.HeaderText = "group_name"
        Me.GroupnameDataGridViewTextBoxColumn.Name = "GroupnameDataGridViewTextBoxColumn"
        Me.GroupnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'GroupcodeDataGridViewTextBoxColumn
        '
        Me.GroupcodeDataGridViewTextBoxColumn.DataPropertyName = "group_code"
        Me.GroupcodeDataGridViewTextBoxColumn.HeaderText = "group_code"
        Me.GroupcodeDataGridViewTextBoxColumn.Name = "GroupcodeDataGridViewTextBoxColumn"
        Me.GroupcodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatusnameDataGridViewTextBoxColumn
        '
        Me.StatusnameDataGridViewTextBoxColumn.DataPropertyName = "status_name"
        Me.StatusnameDataGridViewTextBoxColumn.HeaderText = "status_name"
        Me.StatusnameDataGridViewTextBoxColumn.Name = "StatusnameDataGridViewTextBoxColumn"
        Me.StatusnameDataGridViewTextBoxColumn.ReadOnly = True
        '
        'StatuscodeDataGridViewTextBoxColumn
        '
        Me.StatuscodeDataGridViewTextBoxColumn.DataPropertyName = "status_code"
        Me.StatuscodeDataGridViewTextBoxColumn.HeaderText = "status_code"
        Me.StatuscodeDataGridViewTextBoxColumn.Name = "StatuscodeDataGridViewTextBoxColumn"
        Me.StatuscodeDataGridViewTextBoxColumn.ReadOnly = True
        '
        'S0BindingSource
        '
        Me.S0BindingSource.DataMember = "s0"
        Me.S0BindingSource.DataSource = Me.Dics_ds
        '
        'TabItem2
        '
        Me.TabItem2.AttachedControl = Me.TabControlPanel2
        Me.TabItem2.Name = "TabItem2"
        Me.TabItem2.Text = "همه لغات موجود"
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.DataGridViewX3)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Location = New System.Drawing.Point(0, 26)
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabControlPanel1.Size = New System.Drawing.Size(641, 166)
        Me.TabControlPanel1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(179, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.TabControlPanel1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(223, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(254, Byte), Integer))
        Me.TabControlPanel1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.TabControlPanel1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.TabControlPanel1.Style.BorderSide = CType(((DevComponents.DotNetBar.eBorderSide.Left Or DevComponents.DotNetBar.eBorderSide.Top) _
            Or DevComponents.DotNetBar.eBorderSide.Bottom), DevComponents.DotNetBar.eBorderSide)
        Me.TabControlPanel1.Style.GradientAngle = 90
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem1
        '
        'TabItem1
        '
        Me.TabItem1.AttachedControl = Me.TabControlPanel1
        Me.TabItem1.Name = "TabItem1"
        Me.TabItem1.Text = "لغات افزوده شده الان به لایتنر"
        '
        'S0TableAdapter
        '
        Me.S0TableAdapter.ClearBeforeFill = True
        '
        'Dic_fre2farTableAdapter
        '
        Me.Dic_fre2farTableAdapter.ClearBeforeFill = True
        '
        'new_butt
        '
        Me.new_butt.ColorBottom = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.new_butt.CornerRadius = 2
        Me.new_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.new_butt.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.new_butt.Image = CType(resources.GetObject("new_butt.Image"), System.Drawing.Image)
        Me.new_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.new_butt.Location = New System.Drawing.Point(1, 403)
        Me.new_butt.Name = "new_butt"
        Me.new_butt.Size = New System.Drawing.Size(639, 21)
        Me.new_butt.TabIndex = 647
        Me.new_butt.TextButton = ""
        '
        'dic_fa_fr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(644, 584)
        Me.Controls.Add(Me.word_arabi)
        Me.Controls.Add(Me.word_farsi)
        Me.Controls.Add(Me.num_Label4_arabic)
        Me.Controls.Add(Me.num_Label4_farsi)
        Me.Controls.Add(Me.new_butt)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TabControl2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "dic_fa_fr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "لغت نامه فرانسه <> فارسی "
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.Dicfre2farBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.DataGridViewX1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Dics_ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridViewX3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl2.ResumeLayout(False)
        Me.TabControlPanel2.ResumeLayout(False)
        CType(Me.DataGridViewX4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.S0BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewX2 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewX1 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents DataGridViewX3 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents new_butt As Softgroup.NetButton.NetButton
    Friend WithEvents num_Label4_farsi As System.Windows.Forms.Label
    Friend WithEvents num_Label4_arabic As System.Windows.Forms.Label
    Friend WithEvents word_arabi As System.Windows.Forms.Label
    Friend WithEvents word_farsi As System.Windows.Forms.Label
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mean As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents input_date As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents status_name As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Dics_ds As dics_ds
    Friend WithEvents S0TableAdapter As dics_ns.dics_dsTableAdapters.s0TableAdapter
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NetButton1 As Softgroup.NetButton.NetButton
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents NetButton2 As Softgroup.NetButton.NetButton
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents DataGridViewX4 As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents S0BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSet1 As dics_ns.DataSet1
    Friend WithEvents Dicfre2farBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Dic_fre2farTableAdapter As dics_ns.DataSet1TableAdapters.dic_fre2farTableAdapter
    Friend WithEvents FreDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FarDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FarDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FreDataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewButtonColumn1 As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WordDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InputdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents InputtimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastviewdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LastviewtimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NextviewdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NextviewtimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PicpathDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SoundpathDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AvipathDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentuserDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UsercodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentdateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrenttimeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroupcodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatusnameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StatuscodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
