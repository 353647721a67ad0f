<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pic_fullscreen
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(pic_fullscreen))
        Me.tools_Panel2 = New System.Windows.Forms.Panel()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.zoom_Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ImagePrintDocument1 = New Atalasoft.Imaging.WinControls.ImagePrintDocument()
        Me.oo = New System.Windows.Forms.OpenFileDialog()
        Me.ThumbnailView1 = New Atalasoft.Imaging.WinControls.ThumbnailView()
        Me.WorkspaceViewer1 = New Atalasoft.Imaging.WinControls.WorkspaceViewer()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tools_Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tools_Panel2
        '
        Me.tools_Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.tools_Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tools_Panel2.Controls.Add(Me.Button11)
        Me.tools_Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.tools_Panel2.Location = New System.Drawing.Point(648, 0)
        Me.tools_Panel2.Name = "tools_Panel2"
        Me.tools_Panel2.Size = New System.Drawing.Size(158, 687)
        Me.tools_Panel2.TabIndex = 9
        '
        'Button11
        '
        Me.Button11.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.ImageIndex = 6
        Me.Button11.ImageList = Me.ImageList3
        Me.Button11.Location = New System.Drawing.Point(8, 634)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(140, 40)
        Me.Button11.TabIndex = 25
        Me.Button11.Text = "ذخیره  وخروج"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button11.UseVisualStyleBackColor = False
        Me.Button11.Visible = False
        '
        'ImageList3
        '
        Me.ImageList3.ImageStream = CType(resources.GetObject("ImageList3.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList3.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList3.Images.SetKeyName(0, "4210.png")
        Me.ImageList3.Images.SetKeyName(1, "3.5_Disk_Drive.png")
        Me.ImageList3.Images.SetKeyName(2, "Stuffed_Folder.png")
        Me.ImageList3.Images.SetKeyName(3, "delete.png")
        Me.ImageList3.Images.SetKeyName(4, "save_add.png")
        Me.ImageList3.Images.SetKeyName(5, "save_go.png")
        Me.ImageList3.Images.SetKeyName(6, "save_accept.png")
        Me.ImageList3.Images.SetKeyName(7, "save.png")
        Me.ImageList3.Images.SetKeyName(8, "attachment_add.png")
        Me.ImageList3.Images.SetKeyName(9, "attachment_remove.png")
        Me.ImageList3.Images.SetKeyName(10, "diagram-29.png")
        Me.ImageList3.Images.SetKeyName(11, "scanner.ico")
        Me.ImageList3.Images.SetKeyName(12, "contact-new.png")
        Me.ImageList3.Images.SetKeyName(13, "image_add.png")
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.zoom_Label1)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button6)
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Location = New System.Drawing.Point(651, 370)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(158, 264)
        Me.Panel1.TabIndex = 24
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.ImageIndex = 0
        Me.Button10.ImageList = Me.ImageList3
        Me.Button10.Location = New System.Drawing.Point(29, 217)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(117, 41)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "چاپ تصویر"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(0, 10)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(166, 1)
        Me.Panel3.TabIndex = 17
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(-13, 124)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(166, 1)
        Me.Panel2.TabIndex = 16
        '
        'ComboBox1
        '
        Me.ComboBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"اندازه دلخواه", "بهترین حالت", "فقط بزرگنمایی", "اندازه عرض", "اندازه طول"})
        Me.ComboBox1.Location = New System.Drawing.Point(5, 83)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(91, 21)
        Me.ComboBox1.TabIndex = 15
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.ImageIndex = 6
        Me.Button7.ImageList = Me.ImageList1
        Me.Button7.Location = New System.Drawing.Point(6, 17)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(72, 35)
        Me.Button7.TabIndex = 6
        Me.Button7.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "4324.png")
        Me.ImageList1.Images.SetKeyName(1, "object-rotate-left.png")
        Me.ImageList1.Images.SetKeyName(2, "object-rotate-right.png")
        Me.ImageList1.Images.SetKeyName(3, "shape_flip_horizontal.png")
        Me.ImageList1.Images.SetKeyName(4, "shape_flip_vertical.png")
        Me.ImageList1.Images.SetKeyName(5, "Zoom In.png")
        Me.ImageList1.Images.SetKeyName(6, "Zoom Out.png")
        Me.ImageList1.Images.SetKeyName(7, "scanner.png")
        Me.ImageList1.Images.SetKeyName(8, "Scanner-64.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Label1.Location = New System.Drawing.Point(95, 86)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "بزرگنمایی:"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageKey = "object-rotate-right.png"
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(80, 135)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(66, 35)
        Me.Button1.TabIndex = 0
        Me.Button1.UseVisualStyleBackColor = True
        '
        'zoom_Label1
        '
        Me.zoom_Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.zoom_Label1.Location = New System.Drawing.Point(6, 54)
        Me.zoom_Label1.Name = "zoom_Label1"
        Me.zoom_Label1.Size = New System.Drawing.Size(140, 19)
        Me.zoom_Label1.TabIndex = 13
        Me.zoom_Label1.Text = "100%"
        Me.zoom_Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageIndex = 1
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(6, 135)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(72, 35)
        Me.Button2.TabIndex = 1
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.ImageKey = "shape_flip_horizontal.png"
        Me.Button6.ImageList = Me.ImageList1
        Me.Button6.Location = New System.Drawing.Point(80, 176)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(66, 35)
        Me.Button6.TabIndex = 3
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.ImageIndex = 5
        Me.Button8.ImageList = Me.ImageList1
        Me.Button8.Location = New System.Drawing.Point(80, 17)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(66, 35)
        Me.Button8.TabIndex = 5
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.ImageKey = "shape_flip_vertical.png"
        Me.Button5.ImageList = Me.ImageList1
        Me.Button5.Location = New System.Drawing.Point(6, 176)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(72, 35)
        Me.Button5.TabIndex = 4
        Me.Button5.UseVisualStyleBackColor = True
        '
        'LineShape5
        '
        Me.LineShape5.BorderColor = System.Drawing.Color.Navy
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 340
        Me.LineShape5.X2 = 489
        Me.LineShape5.Y1 = 115
        Me.LineShape5.Y2 = 115
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.Navy
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 342
        Me.LineShape4.X2 = 491
        Me.LineShape4.Y1 = 64
        Me.LineShape4.Y2 = 64
        '
        'ImagePrintDocument1
        '
        Me.ImagePrintDocument1.ScaleMode = Atalasoft.Imaging.WinControls.PrintScaleMode.ScaleToFit
        '
        'oo
        '
        Me.oo.FileName = "OpenFileDialog1"
        '
        'ThumbnailView1
        '
        Me.ThumbnailView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ThumbnailView1.BackColor = System.Drawing.SystemColors.Window
        Me.ThumbnailView1.DragSelectionColor = System.Drawing.Color.Red
        Me.ThumbnailView1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ThumbnailView1.HighlightBackgroundColor = System.Drawing.SystemColors.Highlight
        Me.ThumbnailView1.HighlightTextColor = System.Drawing.SystemColors.HighlightText
        Me.ThumbnailView1.LoadErrorMessage = ""
        Me.ThumbnailView1.Location = New System.Drawing.Point(655, 4)
        Me.ThumbnailView1.Margins = New Atalasoft.Imaging.WinControls.Margin(4, 4, 4, 4)
        Me.ThumbnailView1.Name = "ThumbnailView1"
        Me.ThumbnailView1.SelectionRectangleBackColor = System.Drawing.Color.Transparent
        Me.ThumbnailView1.SelectionRectangleDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.ThumbnailView1.SelectionRectangleLineColor = System.Drawing.Color.Black
        Me.ThumbnailView1.Size = New System.Drawing.Size(148, 360)
        Me.ThumbnailView1.TabIndex = 11
        Me.ThumbnailView1.Text = "ThumbnailView1"
        Me.ThumbnailView1.ThumbnailBackground = Nothing
        Me.ThumbnailView1.ThumbnailOffset = New System.Drawing.Point(0, 0)
        Me.ThumbnailView1.ThumbnailSize = New System.Drawing.Size(100, 100)
        '
        'WorkspaceViewer1
        '
        Me.WorkspaceViewer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WorkspaceViewer1.AntialiasDisplay = Atalasoft.Imaging.WinControls.AntialiasDisplayMode.ScaleToGray
        Me.WorkspaceViewer1.BackgroundImage = My.Resources.Resources.Viewer_BackgroundImage
        Me.WorkspaceViewer1.Centered = True
        Me.WorkspaceViewer1.DisplayProfile = Nothing
        Me.WorkspaceViewer1.Location = New System.Drawing.Point(3, 1)
        Me.WorkspaceViewer1.Magnifier.BackColor = System.Drawing.Color.White
        Me.WorkspaceViewer1.Magnifier.BorderColor = System.Drawing.Color.Black
        Me.WorkspaceViewer1.Magnifier.Size = New System.Drawing.Size(100, 100)
        Me.WorkspaceViewer1.MouseWheelScrolling = True
        Me.WorkspaceViewer1.Name = "WorkspaceViewer1"
        Me.WorkspaceViewer1.OutputProfile = Nothing
        Me.WorkspaceViewer1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.WorkspaceViewer1.Selection = Nothing
        Me.WorkspaceViewer1.Size = New System.Drawing.Size(653, 686)
        Me.WorkspaceViewer1.TabIndex = 10
        Me.WorkspaceViewer1.Text = "پیش نمایش تصاویر"
        Me.WorkspaceViewer1.MouseTool = Atalasoft.Imaging.WinControls.MouseToolType.Pan
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape5, Me.LineShape4})
        Me.ShapeContainer2.Size = New System.Drawing.Size(806, 687)
        Me.ShapeContainer2.TabIndex = 19
        Me.ShapeContainer2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(2, 221)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 610
        Me.PictureBox1.TabStop = False
        '
        'pic_fullscreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(806, 687)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ThumbnailView1)
        Me.Controls.Add(Me.tools_Panel2)
        Me.Controls.Add(Me.WorkspaceViewer1)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pic_fullscreen"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "پیش نمایش عکس های انتخاب شده "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.tools_Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tools_Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents WorkspaceViewer1 As Atalasoft.Imaging.WinControls.WorkspaceViewer
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImagePrintDocument1 As Atalasoft.Imaging.WinControls.ImagePrintDocument
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents zoom_Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents oo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ThumbnailView1 As Atalasoft.Imaging.WinControls.ThumbnailView
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
