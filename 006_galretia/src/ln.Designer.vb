<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ln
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.NumLabel1 = New System.Windows.Forms.Label()
        Me.password_Panel2 = New System.Windows.Forms.Panel()
        Me.NameComboBox = New System.Windows.Forms.ComboBox()
        Me.password_tb = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.password_Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'NumLabel1
        '
        Me.NumLabel1.Location = New System.Drawing.Point(150, 10)
        Me.NumLabel1.Name = "NumLabel1"
        Me.NumLabel1.Size = New System.Drawing.Size(130, 20)
        Me.NumLabel1.TabIndex = 3
        '
        'password_Panel2
        '
        Me.password_Panel2.Controls.Add(Me.NameComboBox)
        Me.password_Panel2.Controls.Add(Me.password_tb)
        Me.password_Panel2.Location = New System.Drawing.Point(10, 35)
        Me.password_Panel2.Name = "password_Panel2"
        Me.password_Panel2.Size = New System.Drawing.Size(280, 70)
        Me.password_Panel2.TabIndex = 0
        '
        'NameComboBox
        '
        Me.NameComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.NameComboBox.Location = New System.Drawing.Point(10, 5)
        Me.NameComboBox.Name = "NameComboBox"
        Me.NameComboBox.Size = New System.Drawing.Size(180, 22)
        Me.NameComboBox.TabIndex = 0
        '
        'password_tb
        '
        Me.password_tb.UseSystemPasswordChar = True
        Me.password_tb.Location = New System.Drawing.Point(10, 38)
        Me.password_tb.Name = "password_tb"
        Me.password_tb.Size = New System.Drawing.Size(180, 22)
        Me.password_tb.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Button1.Location = New System.Drawing.Point(160, 115)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 26)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "ورود"
        '
        'Button2
        '
        Me.Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Button2.Location = New System.Drawing.Point(60, 115)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 26)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "انصراف"
        '
        'ln
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 150)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.password_Panel2)
        Me.Controls.Add(Me.NumLabel1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ln"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ورود به برنامه"
        Me.password_Panel2.ResumeLayout(False)
        Me.password_Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumLabel1 As System.Windows.Forms.Label
    Friend WithEvents password_Panel2 As System.Windows.Forms.Panel
    Friend WithEvents NameComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents password_tb As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
