<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pic_print_preview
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
        Me.StiViewerControl1 = New Stimulsoft.Report.Viewer.StiViewerControl()
        Me.StiReport1 = New Stimulsoft.Report.StiReport()
        Me.SuspendLayout()
        '
        'StiViewerControl1
        '
        Me.StiViewerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StiViewerControl1.Report = Me.StiReport1
        Me.StiViewerControl1.Name = "StiViewerControl1"
        Me.StiViewerControl1.TabIndex = 0
        '
        'StiReport1
        '
        '
        'pic_print_preview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.StiViewerControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Name = "pic_print_preview"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پیش نمایش چاپ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StiViewerControl1 As Stimulsoft.Report.Viewer.StiViewerControl
    Friend WithEvents StiReport1 As Stimulsoft.Report.StiReport
End Class
