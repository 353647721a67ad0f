<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class tell_list_form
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
        Me.components = New System.ComponentModel.Container()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.C_TelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Cyvoro2 = New belvivel.cyvoro2()
        Me.C_TelTableAdapter = New belvivel.cyvoro2TableAdapters.c_TelTableAdapter()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C_TelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = True
        Me.DataGridView1.DataSource = Me.C_TelBindingSource
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.TabIndex = 0
        '
        'C_TelBindingSource
        '
        Me.C_TelBindingSource.DataMember = "c_Tel"
        Me.C_TelBindingSource.DataSource = Me.Cyvoro2
        '
        'Cyvoro2
        '
        Me.Cyvoro2.DataSetName = "cyvoro2"
        Me.Cyvoro2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'C_TelTableAdapter
        '
        Me.C_TelTableAdapter.ClearBeforeFill = True
        '
        'tell_list_form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 360)
        Me.Controls.Add(Me.DataGridView1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Name = "tell_list_form"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "دفتر تلفن"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C_TelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cyvoro2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents C_TelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Cyvoro2 As belvivel.cyvoro2
    Friend WithEvents C_TelTableAdapter As belvivel.cyvoro2TableAdapters.c_TelTableAdapter
End Class
