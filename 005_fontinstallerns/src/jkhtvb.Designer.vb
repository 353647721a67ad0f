<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class jkhtvb
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(jkhtvb))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lock_TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.shenasai_TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.barcode_TextBox2 = New System.Windows.Forms.TextBox()
        Me.serial_TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.email_TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.l_TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.f_name_tb = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.mobile1 = New System.Windows.Forms.MaskedTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Panel1.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button1.Location = New System.Drawing.Point(22, 430)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(74, 27)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "انصراف"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(506, 100)
        Me.Panel1.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(101, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(369, 56)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = resources.GetString("Label2.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(409, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "کاربر گرامی:"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Button3)
        Me.Panel11.Controls.Add(Me.Panel2)
        Me.Panel11.Controls.Add(Me.lock_TextBox4)
        Me.Panel11.Controls.Add(Me.Label9)
        Me.Panel11.Controls.Add(Me.shenasai_TextBox3)
        Me.Panel11.Controls.Add(Me.Label8)
        Me.Panel11.Controls.Add(Me.barcode_TextBox2)
        Me.Panel11.Controls.Add(Me.serial_TextBox1)
        Me.Panel11.Controls.Add(Me.Label7)
        Me.Panel11.Controls.Add(Me.Label6)
        Me.Panel11.Controls.Add(Me.Label4)
        Me.Panel11.Controls.Add(Me.LinkLabel1)
        Me.Panel11.Controls.Add(Me.Label3)
        Me.Panel11.Location = New System.Drawing.Point(6, 19)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel11.Size = New System.Drawing.Size(464, 266)
        Me.Panel11.TabIndex = 2
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(165, 228)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(114, 27)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "شروع فعال سازی"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(0, 153)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(493, 1)
        Me.Panel2.TabIndex = 13
        '
        'lock_TextBox4
        '
        Me.lock_TextBox4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.lock_TextBox4.Location = New System.Drawing.Point(84, 195)
        Me.lock_TextBox4.MaxLength = 17
        Me.lock_TextBox4.Name = "lock_TextBox4"
        Me.lock_TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lock_TextBox4.Size = New System.Drawing.Size(195, 27)
        Me.lock_TextBox4.TabIndex = 12
        Me.lock_TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(285, 201)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(155, 14)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "شماره قفل دریافتی از سایت:"
        '
        'shenasai_TextBox3
        '
        Me.shenasai_TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.shenasai_TextBox3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.shenasai_TextBox3.Location = New System.Drawing.Point(84, 160)
        Me.shenasai_TextBox3.Name = "shenasai_TextBox3"
        Me.shenasai_TextBox3.ReadOnly = True
        Me.shenasai_TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.shenasai_TextBox3.Size = New System.Drawing.Size(195, 27)
        Me.shenasai_TextBox3.TabIndex = 10
        Me.shenasai_TextBox3.Text = "422"
        Me.shenasai_TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(285, 166)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(171, 14)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "شماره شناسایی سیستم شما:"
        '
        'barcode_TextBox2
        '
        Me.barcode_TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.barcode_TextBox2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.barcode_TextBox2.Location = New System.Drawing.Point(84, 114)
        Me.barcode_TextBox2.Name = "barcode_TextBox2"
        Me.barcode_TextBox2.ReadOnly = True
        Me.barcode_TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.barcode_TextBox2.Size = New System.Drawing.Size(195, 27)
        Me.barcode_TextBox2.TabIndex = 8
        Me.barcode_TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'serial_TextBox1
        '
        Me.serial_TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.serial_TextBox1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.serial_TextBox1.Location = New System.Drawing.Point(84, 81)
        Me.serial_TextBox1.Name = "serial_TextBox1"
        Me.serial_TextBox1.ReadOnly = True
        Me.serial_TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.serial_TextBox1.Size = New System.Drawing.Size(195, 27)
        Me.serial_TextBox1.TabIndex = 7
        Me.serial_TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(285, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(139, 14)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "شماره بارکد محصول شما:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(285, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(147, 14)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "شماره سریال محصول شما:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(372, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 14)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "آدرس سایت:"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(200, 48)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(166, 14)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://support.ralnetec.example"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(3, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(444, 43)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "برای اینکار وارد سایت زیر شوید سپس با زدن شماره سریال و بارکد زیر نسبت به دریافت کد فعال" & _
            " سازی اقدام نمایید."
        '
        'Panel22
        '
        Me.Panel22.Controls.Add(Me.Label16)
        Me.Panel22.Controls.Add(Me.email_TextBox1)
        Me.Panel22.Controls.Add(Me.Label15)
        Me.Panel22.Controls.Add(Me.Label14)
        Me.Panel22.Controls.Add(Me.Label13)
        Me.Panel22.Controls.Add(Me.l_TextBox1)
        Me.Panel22.Controls.Add(Me.Label12)
        Me.Panel22.Controls.Add(Me.f_name_tb)
        Me.Panel22.Controls.Add(Me.Label10)
        Me.Panel22.Controls.Add(Me.mobile1)
        Me.Panel22.Controls.Add(Me.Label11)
        Me.Panel22.Controls.Add(Me.Label5)
        Me.Panel22.Controls.Add(Me.Button2)
        Me.Panel22.Location = New System.Drawing.Point(9, 6)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Panel22.Size = New System.Drawing.Size(461, 279)
        Me.Panel22.TabIndex = 3
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(368, 145)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 14)
        Me.Label16.TabIndex = 505
        Me.Label16.Text = "ایمیل:"
        '
        'email_TextBox1
        '
        Me.email_TextBox1.Location = New System.Drawing.Point(142, 142)
        Me.email_TextBox1.MaxLength = 40
        Me.email_TextBox1.Name = "email_TextBox1"
        Me.email_TextBox1.Size = New System.Drawing.Size(223, 22)
        Me.email_TextBox1.TabIndex = 504
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(52, 117)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 14)
        Me.Label15.TabIndex = 503
        Me.Label15.Text = "حداکثر 30 حرف"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(52, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 14)
        Me.Label14.TabIndex = 502
        Me.Label14.Text = "حداکثر 30 حرف"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(368, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(76, 14)
        Me.Label13.TabIndex = 501
        Me.Label13.Text = "نام خانوادگی:"
        '
        'l_TextBox1
        '
        Me.l_TextBox1.Location = New System.Drawing.Point(142, 114)
        Me.l_TextBox1.MaxLength = 30
        Me.l_TextBox1.Name = "l_TextBox1"
        Me.l_TextBox1.Size = New System.Drawing.Size(223, 22)
        Me.l_TextBox1.TabIndex = 500
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(368, 89)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 14)
        Me.Label12.TabIndex = 499
        Me.Label12.Text = "نام / نام شرکت:"
        '
        'f_name_tb
        '
        Me.f_name_tb.Location = New System.Drawing.Point(142, 86)
        Me.f_name_tb.MaxLength = 30
        Me.f_name_tb.Name = "f_name_tb"
        Me.f_name_tb.Size = New System.Drawing.Size(223, 22)
        Me.f_name_tb.TabIndex = 498
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(120, 61)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(121, 14)
        Me.Label10.TabIndex = 497
        Me.Label10.Text = "نمونه : 09120000000"
        '
        'mobile1
        '
        Me.mobile1.BackColor = System.Drawing.Color.White
        Me.mobile1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.mobile1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mobile1.HidePromptOnLeave = True
        Me.mobile1.Location = New System.Drawing.Point(247, 58)
        Me.mobile1.Mask = "00000000000"
        Me.mobile1.Name = "mobile1"
        Me.mobile1.Size = New System.Drawing.Size(118, 22)
        Me.mobile1.TabIndex = 496
        Me.mobile1.TextMaskFormat = System.Windows.Forms.MaskFormat.ExcludePromptAndLiterals
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(368, 61)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 14)
        Me.Label11.TabIndex = 495
        Me.Label11.Text = "موبایل:"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(3, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(442, 51)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = " برای اینکار ابتدا سیستم خود را به اینترنت متصل کنید. سپس اطلاعات زیر را ثبت کنید " & _
            "بعد از آن دکمه فعالسازی را بزنید و کمی صبر کنید. بعد از گذشت چند ثانیه فعال سا" & _
            "زی بطور خودکار انجام می شود."
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(214, 183)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(122, 27)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "فعال سازی مستقیم"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(18, 106)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(484, 318)
        Me.TabControl1.TabIndex = 3
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Panel11)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(476, 291)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "فعال سازی از طریق سایت"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Panel22)
        Me.TabPage2.Location = New System.Drawing.Point(4, 23)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(476, 291)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "فعال سازی مستقیم از طریق اینترنت"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'jkhtvb
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(506, 465)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "jkhtvb"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ثبت کد فعال سازی جدید"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.Panel22.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents barcode_TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents serial_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lock_TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents shenasai_TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents mobile1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents l_TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents f_name_tb As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents email_TextBox1 As System.Windows.Forms.TextBox
End Class
