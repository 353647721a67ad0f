<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class attachment_new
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(attachment_new))
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageList3 = New System.Windows.Forms.ImageList(Me.components)
        Me.ImagePrintDocument1 = New Atalasoft.Imaging.WinControls.ImagePrintDocument()
        Me.oo = New System.Windows.Forms.OpenFileDialog()
        Me.ThumbnailView1 = New Atalasoft.Imaging.WinControls.ThumbnailView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.rename_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.delete_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.dddToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.بزرگنماییتصاویرToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.bbbStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.save_butt = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'ImagePrintDocument1
        '
        Me.ImagePrintDocument1.ScaleMode = CType(1, Atalasoft.Imaging.WinControls.PrintScaleMode)
        '
        'oo
        '
        Me.oo.FileName = "OpenFileDialog1"
        '
        'ThumbnailView1
        '
        Me.ThumbnailView1.BackColor = System.Drawing.SystemColors.Window
        Me.ThumbnailView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ThumbnailView1.DragSelectionColor = System.Drawing.Color.Red
        Me.ThumbnailView1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ThumbnailView1.HighlightBackgroundColor = System.Drawing.SystemColors.Highlight
        Me.ThumbnailView1.HighlightTextColor = System.Drawing.SystemColors.HighlightText
        Me.ThumbnailView1.LoadErrorMessage = ""
        Me.ThumbnailView1.Location = New System.Drawing.Point(6, 79)
        Me.ThumbnailView1.Margins = New Atalasoft.Imaging.WinControls.Margin(4, 4, 4, 4)
        Me.ThumbnailView1.MultiSelect = False
        Me.ThumbnailView1.Name = "ThumbnailView1"
        Me.ThumbnailView1.SelectionRectangleBackColor = System.Drawing.Color.Transparent
        Me.ThumbnailView1.SelectionRectangleDashStyle = System.Drawing.Drawing2D.DashStyle.Solid
        Me.ThumbnailView1.SelectionRectangleLineColor = System.Drawing.Color.Black
        Me.ThumbnailView1.Size = New System.Drawing.Size(706, 383)
        Me.ThumbnailView1.TabIndex = 11
        Me.ThumbnailView1.Text = "ThumbnailView1"
        Me.ThumbnailView1.ThumbnailBackground = Nothing
        Me.ThumbnailView1.ThumbnailOffset = New System.Drawing.Point(0, 0)
        Me.ThumbnailView1.ThumbnailSize = New System.Drawing.Size(100, 100)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.rename_ToolStripMenuItem, Me.delete_ToolStripMenuItem, Me.ToolStripSeparator1, Me.dddToolStripMenuItem, Me.بزرگنماییتصاویرToolStripMenuItem, Me.ToolStripSeparator2, Me.bbbStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ContextMenuStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(225, 148)
        '
        'rename_ToolStripMenuItem
        '
        Me.rename_ToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rename_ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.rename_ToolStripMenuItem.Name = "rename_ToolStripMenuItem"
        Me.rename_ToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.rename_ToolStripMenuItem.Text = "تغییر نام این ضمیمه"
        '
        'delete_ToolStripMenuItem
        '
        Me.delete_ToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delete_ToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.delete_ToolStripMenuItem.Name = "delete_ToolStripMenuItem"
        Me.delete_ToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.delete_ToolStripMenuItem.Text = "حذف این ضمیمه"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(221, 6)
        '
        'dddToolStripMenuItem
        '
        Me.dddToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dddToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.dddToolStripMenuItem.Name = "dddToolStripMenuItem"
        Me.dddToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.dddToolStripMenuItem.Tag = "2011"
        Me.dddToolStripMenuItem.Text = "چاپ ضمیمه انتخاب شده"
        '
        'بزرگنماییتصاویرToolStripMenuItem
        '
        Me.بزرگنماییتصاویرToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.بزرگنماییتصاویرToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.بزرگنماییتصاویرToolStripMenuItem.Name = "بزرگنماییتصاویرToolStripMenuItem"
        Me.بزرگنماییتصاویرToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.بزرگنماییتصاویرToolStripMenuItem.Text = "بزرگنمایی تصاویر"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(221, 6)
        '
        'bbbStripMenuItem
        '
        Me.bbbStripMenuItem.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bbbStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.bbbStripMenuItem.Name = "bbbStripMenuItem"
        Me.bbbStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.bbbStripMenuItem.Tag = "2011"
        Me.bbbStripMenuItem.Text = "اجرای این ضمیمه توسط ویندوز"
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.PictureBox1)
        Me.Panel4.Controls.Add(Me.save_butt)
        Me.Panel4.Controls.Add(Me.Button12)
        Me.Panel4.Controls.Add(Me.Button9)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(718, 53)
        Me.Panel4.TabIndex = 12
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.Location = New System.Drawing.Point(432, 9)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox1.TabIndex = 609
        Me.PictureBox1.TabStop = False
        '
        'save_butt
        '
        Me.save_butt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.save_butt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.save_butt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.save_butt.Enabled = False
        Me.save_butt.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.save_butt.ImageIndex = 6
        Me.save_butt.ImageList = Me.ImageList3
        Me.save_butt.Location = New System.Drawing.Point(3, 5)
        Me.save_butt.Name = "save_butt"
        Me.save_butt.Size = New System.Drawing.Size(125, 41)
        Me.save_butt.TabIndex = 19
        Me.save_butt.Text = "ذخیره تغییرات"
        Me.save_butt.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.save_butt.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.ImageIndex = 2
        Me.Button12.ImageList = Me.ImageList3
        Me.Button12.Location = New System.Drawing.Point(589, 6)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(117, 40)
        Me.Button12.TabIndex = 18
        Me.Button12.Text = "ضمیمه جدید"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.ImageIndex = 11
        Me.Button9.ImageList = Me.ImageList3
        Me.Button9.Location = New System.Drawing.Point(462, 5)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(117, 41)
        Me.Button9.TabIndex = 8
        Me.Button9.Text = "اسکن ضمیمه"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(6, 53)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(706, 26)
        Me.Panel1.TabIndex = 616
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(53, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(613, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "کاربر گرامی : با راست کلیلک کردن روی هر ضمیمه امکاناتی از قبیل تغییر نام - حذف - " & _
    "چاپ و ... قابل دسترسی می باشد"
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.ImageIndex = 12
        Me.Button10.ImageList = Me.ImageList3
        Me.Button10.Location = New System.Drawing.Point(581, 466)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(129, 41)
        Me.Button10.TabIndex = 18
        Me.Button10.Text = "بزرگنمایی تصاویر"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.Location = New System.Drawing.Point(250, 471)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox2.TabIndex = 614
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Location = New System.Drawing.Point(377, 471)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(29, 29)
        Me.PictureBox3.TabIndex = 615
        Me.PictureBox3.TabStop = False
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.ImageIndex = 5
        Me.Button2.ImageList = Me.ImageList3
        Me.Button2.Location = New System.Drawing.Point(4, 466)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(246, 41)
        Me.Button2.TabIndex = 613
        Me.Button2.Text = "انتقال فایل های ضمیمه به خارج از برنامه"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImageIndex = 0
        Me.Button1.ImageList = Me.ImageList3
        Me.Button1.Location = New System.Drawing.Point(405, 466)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(172, 41)
        Me.Button1.TabIndex = 20
        Me.Button1.Text = "چاپ ضمیمه انتخاب شده"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'attachment_new
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(718, 512)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ThumbnailView1)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "attachment_new"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "فرم ضمائم"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ImagePrintDocument1 As Atalasoft.Imaging.WinControls.ImagePrintDocument
    Friend WithEvents ImageList3 As System.Windows.Forms.ImageList
    Friend WithEvents oo As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ThumbnailView1 As Atalasoft.Imaging.WinControls.ThumbnailView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents rename_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents delete_ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents save_butt As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dddToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents بزرگنماییتصاویرToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents bbbStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
