<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class qoran_setting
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(qoran_setting))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.FontDialog2 = New System.Windows.Forms.FontDialog
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.NetButton4 = New Softgroup.NetButton.NetButton(Me.components)
        Me.NetButton3 = New Softgroup.NetButton.NetButton(Me.components)
        Me.NetButton2 = New Softgroup.NetButton.NetButton(Me.components)
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.Label7 = New System.Windows.Forms.Label
        Me.ColorPickerButton4 = New DevComponents.DotNetBar.ColorPickerButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.ColorPickerButton3 = New DevComponents.DotNetBar.ColorPickerButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.ColorPickerButton2 = New DevComponents.DotNetBar.ColorPickerButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.ColorPickerButton1 = New DevComponents.DotNetBar.ColorPickerButton
        Me.NetButton1 = New Softgroup.NetButton.NetButton(Me.components)
        Me.FontDialog3 = New System.Windows.Forms.FontDialog
        Me.NetButton5 = New Softgroup.NetButton.NetButton(Me.components)
        Me.NetButton6 = New Softgroup.NetButton.NetButton(Me.components)
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Traditional Arabic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(271, 48)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "بِسْمِ اللَّهِ الرَّحْمَٰنِ الرَّحِيمِ"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Traditional Arabic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Navy
        Me.Label2.Location = New System.Drawing.Point(10, 67)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(271, 43)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "به نام خداوند بخشنده مهربان"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'FontDialog1
        '
        Me.FontDialog1.Font = New System.Drawing.Font("KFGQPC Uthman Taha Naskh", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FontDialog1.MinSize = 10
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.NetButton4)
        Me.GroupPanel1.Controls.Add(Me.NetButton3)
        Me.GroupPanel1.Controls.Add(Me.NetButton2)
        Me.GroupPanel1.Controls.Add(Me.Label5)
        Me.GroupPanel1.Controls.Add(Me.Label2)
        Me.GroupPanel1.Controls.Add(Me.Label1)
        Me.GroupPanel1.Location = New System.Drawing.Point(4, 2)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(396, 195)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.TabIndex = 4
        Me.GroupPanel1.Text = "فونت نوشته ها"
        '
        'NetButton4
        '
        Me.NetButton4.ColorBottom = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NetButton4.ColorTop = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NetButton4.CornerRadius = 4
        Me.NetButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetButton4.Location = New System.Drawing.Point(288, 121)
        Me.NetButton4.Name = "NetButton4"
        Me.NetButton4.Size = New System.Drawing.Size(99, 34)
        Me.NetButton4.TabIndex = 9
        Me.NetButton4.TextButton = "فونت شماره آیه"
        '
        'NetButton3
        '
        Me.NetButton3.ColorBottom = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NetButton3.ColorTop = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NetButton3.CornerRadius = 4
        Me.NetButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetButton3.Location = New System.Drawing.Point(288, 71)
        Me.NetButton3.Name = "NetButton3"
        Me.NetButton3.Size = New System.Drawing.Size(99, 33)
        Me.NetButton3.TabIndex = 8
        Me.NetButton3.TextButton = "فونت ترجمه"
        '
        'NetButton2
        '
        Me.NetButton2.ColorBottom = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NetButton2.ColorTop = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.NetButton2.CornerRadius = 4
        Me.NetButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetButton2.Location = New System.Drawing.Point(288, 22)
        Me.NetButton2.Name = "NetButton2"
        Me.NetButton2.Size = New System.Drawing.Size(99, 32)
        Me.NetButton2.TabIndex = 7
        Me.NetButton2.TextButton = "فونت قران"
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Traditional Arabic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Maroon
        Me.Label5.Location = New System.Drawing.Point(10, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(271, 48)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "﴿13﴾"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.Label7)
        Me.GroupPanel2.Controls.Add(Me.ColorPickerButton4)
        Me.GroupPanel2.Controls.Add(Me.Label6)
        Me.GroupPanel2.Controls.Add(Me.ColorPickerButton3)
        Me.GroupPanel2.Controls.Add(Me.Label4)
        Me.GroupPanel2.Controls.Add(Me.ColorPickerButton2)
        Me.GroupPanel2.Controls.Add(Me.Label3)
        Me.GroupPanel2.Controls.Add(Me.ColorPickerButton1)
        Me.GroupPanel2.Location = New System.Drawing.Point(6, 203)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(393, 150)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.TabIndex = 5
        Me.GroupPanel2.Text = "رنگ نوشته ها"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label7.Location = New System.Drawing.Point(298, 102)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 14)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "رنگ پشت زمینه:"
        '
        'ColorPickerButton4
        '
        Me.ColorPickerButton4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton4.AutoExpandOnClick = True
        Me.ColorPickerButton4.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ColorPickerButton4.Image = CType(resources.GetObject("ColorPickerButton4.Image"), System.Drawing.Image)
        Me.ColorPickerButton4.Location = New System.Drawing.Point(12, 97)
        Me.ColorPickerButton4.Name = "ColorPickerButton4"
        Me.ColorPickerButton4.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton4.Size = New System.Drawing.Size(277, 23)
        Me.ColorPickerButton4.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label6.Location = New System.Drawing.Point(298, 72)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(84, 14)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "رنگ شماره آیه:"
        '
        'ColorPickerButton3
        '
        Me.ColorPickerButton3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton3.AutoExpandOnClick = True
        Me.ColorPickerButton3.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ColorPickerButton3.Image = CType(resources.GetObject("ColorPickerButton3.Image"), System.Drawing.Image)
        Me.ColorPickerButton3.Location = New System.Drawing.Point(12, 68)
        Me.ColorPickerButton3.Name = "ColorPickerButton3"
        Me.ColorPickerButton3.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton3.Size = New System.Drawing.Size(277, 23)
        Me.ColorPickerButton3.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label4.Location = New System.Drawing.Point(298, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "رنگ ترجمه:"
        '
        'ColorPickerButton2
        '
        Me.ColorPickerButton2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton2.AutoExpandOnClick = True
        Me.ColorPickerButton2.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ColorPickerButton2.Image = CType(resources.GetObject("ColorPickerButton2.Image"), System.Drawing.Image)
        Me.ColorPickerButton2.Location = New System.Drawing.Point(12, 39)
        Me.ColorPickerButton2.Name = "ColorPickerButton2"
        Me.ColorPickerButton2.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton2.Size = New System.Drawing.Size(277, 23)
        Me.ColorPickerButton2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label3.Location = New System.Drawing.Point(298, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "رنگ قرآن:"
        '
        'ColorPickerButton1
        '
        Me.ColorPickerButton1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ColorPickerButton1.AutoExpandOnClick = True
        Me.ColorPickerButton1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ColorPickerButton1.Image = CType(resources.GetObject("ColorPickerButton1.Image"), System.Drawing.Image)
        Me.ColorPickerButton1.Location = New System.Drawing.Point(12, 10)
        Me.ColorPickerButton1.Name = "ColorPickerButton1"
        Me.ColorPickerButton1.SelectedColorImageRectangle = New System.Drawing.Rectangle(2, 2, 12, 12)
        Me.ColorPickerButton1.Size = New System.Drawing.Size(277, 23)
        Me.ColorPickerButton1.TabIndex = 0
        '
        'NetButton1
        '
        Me.NetButton1.ColorBottom = System.Drawing.Color.Lime
        Me.NetButton1.ColorTop = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetButton1.Location = New System.Drawing.Point(265, 363)
        Me.NetButton1.Name = "NetButton1"
        Me.NetButton1.Size = New System.Drawing.Size(132, 34)
        Me.NetButton1.TabIndex = 6
        Me.NetButton1.TextButton = "ذخیره تغییرات و خروج"
        '
        'NetButton5
        '
        Me.NetButton5.ColorBottom = System.Drawing.Color.Lime
        Me.NetButton5.ColorTop = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetButton5.Location = New System.Drawing.Point(6, 360)
        Me.NetButton5.Name = "NetButton5"
        Me.NetButton5.Size = New System.Drawing.Size(77, 37)
        Me.NetButton5.TabIndex = 7
        Me.NetButton5.TextButton = "خروج"
        '
        'NetButton6
        '
        Me.NetButton6.ColorBottom = System.Drawing.Color.Lime
        Me.NetButton6.ColorTop = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.NetButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.NetButton6.Location = New System.Drawing.Point(122, 360)
        Me.NetButton6.Name = "NetButton6"
        Me.NetButton6.Size = New System.Drawing.Size(120, 37)
        Me.NetButton6.TabIndex = 8
        Me.NetButton6.TextButton = "تنظیمات پیش فرض"
        '
        'qoran_setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(400, 404)
        Me.ControlBox = False
        Me.Controls.Add(Me.NetButton6)
        Me.Controls.Add(Me.NetButton5)
        Me.Controls.Add(Me.NetButton1)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "qoran_setting"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "تنظیمات"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents FontDialog2 As System.Windows.Forms.FontDialog
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColorPickerButton2 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ColorPickerButton1 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ColorPickerButton3 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents NetButton1 As Softgroup.NetButton.NetButton
    Friend WithEvents FontDialog3 As System.Windows.Forms.FontDialog
    Friend WithEvents NetButton4 As Softgroup.NetButton.NetButton
    Friend WithEvents NetButton3 As Softgroup.NetButton.NetButton
    Friend WithEvents NetButton2 As Softgroup.NetButton.NetButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ColorPickerButton4 As DevComponents.DotNetBar.ColorPickerButton
    Friend WithEvents NetButton5 As Softgroup.NetButton.NetButton
    Friend WithEvents NetButton6 As Softgroup.NetButton.NetButton
End Class
