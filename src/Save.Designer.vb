<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Save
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Save))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.VButton1 = New VIBlend.WinForms.Controls.vButton()
        Me.JPEG = New System.Windows.Forms.SaveFileDialog()
        Me.VButton2 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton3 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton4 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton5 = New VIBlend.WinForms.Controls.vButton()
        Me.PCXBTN = New VIBlend.WinForms.Controls.vButton()
        Me.VButton8 = New VIBlend.WinForms.Controls.vButton()
        Me.VLabel1 = New VIBlend.WinForms.Controls.vLabel()
        Me.PNG = New System.Windows.Forms.SaveFileDialog()
        Me.GIF = New System.Windows.Forms.SaveFileDialog()
        Me.TIFF = New System.Windows.Forms.SaveFileDialog()
        Me.PCX = New System.Windows.Forms.SaveFileDialog()
        Me.TGA = New System.Windows.Forms.SaveFileDialog()
        Me.RAW = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.IMG_WIdth = New System.Windows.Forms.Label()
        Me.IMAGE_HEIGHT = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.IMGBounds = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.IMGlocation = New System.Windows.Forms.TextBox()
        Me.VButton6 = New VIBlend.WinForms.Controls.vButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyImageLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox1.Location = New System.Drawing.Point(5, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1047, 794)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        '
        'VButton1
        '
        Me.VButton1.AllowAnimations = True
        Me.VButton1.BackColor = System.Drawing.Color.Transparent
        Me.VButton1.Location = New System.Drawing.Point(1059, 8)
        Me.VButton1.Name = "VButton1"
        Me.VButton1.RoundedCornersMask = CType(15, Byte)
        Me.VButton1.Size = New System.Drawing.Size(284, 47)
        Me.VButton1.TabIndex = 1
        Me.VButton1.Text = "Save as a JPEG"
        Me.VButton1.UseVisualStyleBackColor = False
        Me.VButton1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'JPEG
        '
        Me.JPEG.DefaultExt = "jpeg"
        Me.JPEG.Filter = "|*.jpeg"
        '
        'VButton2
        '
        Me.VButton2.AllowAnimations = True
        Me.VButton2.BackColor = System.Drawing.Color.Transparent
        Me.VButton2.Location = New System.Drawing.Point(1058, 61)
        Me.VButton2.Name = "VButton2"
        Me.VButton2.RoundedCornersMask = CType(15, Byte)
        Me.VButton2.Size = New System.Drawing.Size(284, 47)
        Me.VButton2.TabIndex = 2
        Me.VButton2.Text = "Save as a PNG"
        Me.VButton2.UseVisualStyleBackColor = False
        Me.VButton2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'VButton3
        '
        Me.VButton3.AllowAnimations = True
        Me.VButton3.BackColor = System.Drawing.Color.Transparent
        Me.VButton3.Location = New System.Drawing.Point(1057, 167)
        Me.VButton3.Name = "VButton3"
        Me.VButton3.RoundedCornersMask = CType(15, Byte)
        Me.VButton3.Size = New System.Drawing.Size(284, 47)
        Me.VButton3.TabIndex = 4
        Me.VButton3.Text = "Save as a TIFF"
        Me.VButton3.UseVisualStyleBackColor = False
        Me.VButton3.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'VButton4
        '
        Me.VButton4.AllowAnimations = True
        Me.VButton4.BackColor = System.Drawing.Color.Transparent
        Me.VButton4.Location = New System.Drawing.Point(1058, 114)
        Me.VButton4.Name = "VButton4"
        Me.VButton4.RoundedCornersMask = CType(15, Byte)
        Me.VButton4.Size = New System.Drawing.Size(284, 47)
        Me.VButton4.TabIndex = 3
        Me.VButton4.Text = "Save as a GIF"
        Me.VButton4.UseVisualStyleBackColor = False
        Me.VButton4.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'VButton5
        '
        Me.VButton5.AllowAnimations = True
        Me.VButton5.BackColor = System.Drawing.Color.Transparent
        Me.VButton5.Location = New System.Drawing.Point(1056, 273)
        Me.VButton5.Name = "VButton5"
        Me.VButton5.RoundedCornersMask = CType(15, Byte)
        Me.VButton5.Size = New System.Drawing.Size(284, 47)
        Me.VButton5.TabIndex = 6
        Me.VButton5.Text = "Save as a TGA"
        Me.VButton5.UseVisualStyleBackColor = False
        Me.VButton5.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'PCXBTN
        '
        Me.PCXBTN.AllowAnimations = True
        Me.PCXBTN.BackColor = System.Drawing.Color.Transparent
        Me.PCXBTN.Location = New System.Drawing.Point(1057, 220)
        Me.PCXBTN.Name = "PCXBTN"
        Me.PCXBTN.RoundedCornersMask = CType(15, Byte)
        Me.PCXBTN.Size = New System.Drawing.Size(284, 47)
        Me.PCXBTN.TabIndex = 5
        Me.PCXBTN.Text = "Save as a PCX"
        Me.PCXBTN.UseVisualStyleBackColor = False
        Me.PCXBTN.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'VButton8
        '
        Me.VButton8.AllowAnimations = True
        Me.VButton8.BackColor = System.Drawing.Color.Transparent
        Me.VButton8.Location = New System.Drawing.Point(1056, 326)
        Me.VButton8.Name = "VButton8"
        Me.VButton8.RoundedCornersMask = CType(15, Byte)
        Me.VButton8.Size = New System.Drawing.Size(284, 47)
        Me.VButton8.TabIndex = 7
        Me.VButton8.Text = "Save as a RAW"
        Me.VButton8.UseVisualStyleBackColor = False
        Me.VButton8.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'VLabel1
        '
        Me.VLabel1.BackColor = System.Drawing.Color.Transparent
        Me.VLabel1.DisplayStyle = VIBlend.WinForms.Controls.LabelItemStyle.Default
        Me.VLabel1.Ellipsis = False
        Me.VLabel1.ImageAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.VLabel1.Location = New System.Drawing.Point(1065, 382)
        Me.VLabel1.Multiline = True
        Me.VLabel1.Name = "VLabel1"
        Me.VLabel1.Size = New System.Drawing.Size(269, 54)
        Me.VLabel1.TabIndex = 8
        Me.VLabel1.Text = "If the picture previewed is animated then save it as a GIF file. As it will be ani" & _
            "mated when you open it. If you save it as any other file extension then it will " & _
            "be a still image."
        Me.VLabel1.TextAlignment = System.Drawing.ContentAlignment.TopLeft
        Me.VLabel1.UseMnemonics = True
        Me.VLabel1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.ORANGE
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1073, 525)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Image Width"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1073, 549)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "Image Height"
        '
        'IMG_WIdth
        '
        Me.IMG_WIdth.AutoSize = True
        Me.IMG_WIdth.Location = New System.Drawing.Point(1166, 525)
        Me.IMG_WIdth.Name = "IMG_WIdth"
        Me.IMG_WIdth.Size = New System.Drawing.Size(0, 13)
        Me.IMG_WIdth.TabIndex = 11
        '
        'IMAGE_HEIGHT
        '
        Me.IMAGE_HEIGHT.AutoSize = True
        Me.IMAGE_HEIGHT.Location = New System.Drawing.Point(1166, 549)
        Me.IMAGE_HEIGHT.Name = "IMAGE_HEIGHT"
        Me.IMAGE_HEIGHT.Size = New System.Drawing.Size(0, 13)
        Me.IMAGE_HEIGHT.TabIndex = 12
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(1073, 577)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Pixel Format"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(677, 401)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(0, 13)
        Me.Label4.TabIndex = 14
        '
        'IMGBounds
        '
        Me.IMGBounds.AutoSize = True
        Me.IMGBounds.Location = New System.Drawing.Point(1160, 577)
        Me.IMGBounds.Name = "IMGBounds"
        Me.IMGBounds.Size = New System.Drawing.Size(0, 13)
        Me.IMGBounds.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(1073, 606)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Image Location"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1143, 606)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(0, 13)
        Me.Label6.TabIndex = 17
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(741, 409)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 18
        '
        'IMGlocation
        '
        Me.IMGlocation.Location = New System.Drawing.Point(1158, 605)
        Me.IMGlocation.Name = "IMGlocation"
        Me.IMGlocation.Size = New System.Drawing.Size(176, 20)
        Me.IMGlocation.TabIndex = 19
        '
        'VButton6
        '
        Me.VButton6.AllowAnimations = True
        Me.VButton6.BackColor = System.Drawing.Color.Transparent
        Me.VButton6.Location = New System.Drawing.Point(1059, 651)
        Me.VButton6.Name = "VButton6"
        Me.VButton6.RoundedCornersMask = CType(15, Byte)
        Me.VButton6.Size = New System.Drawing.Size(284, 47)
        Me.VButton6.TabIndex = 20
        Me.VButton6.Text = "Copy Image"
        Me.VButton6.UseVisualStyleBackColor = False
        Me.VButton6.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.TURQUOISE_ORB
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyImageToolStripMenuItem, Me.CopyImageLocationToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveImageToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(188, 76)
        '
        'CopyImageToolStripMenuItem
        '
        Me.CopyImageToolStripMenuItem.Name = "CopyImageToolStripMenuItem"
        Me.CopyImageToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CopyImageToolStripMenuItem.Text = "Copy Image"
        '
        'CopyImageLocationToolStripMenuItem
        '
        Me.CopyImageLocationToolStripMenuItem.Name = "CopyImageLocationToolStripMenuItem"
        Me.CopyImageLocationToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.CopyImageLocationToolStripMenuItem.Text = "Copy Image Location"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(184, 6)
        '
        'SaveImageToolStripMenuItem
        '
        Me.SaveImageToolStripMenuItem.Name = "SaveImageToolStripMenuItem"
        Me.SaveImageToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.SaveImageToolStripMenuItem.Text = "Save Image"
        '
        'Save
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1355, 814)
        Me.Controls.Add(Me.VButton6)
        Me.Controls.Add(Me.IMGlocation)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.IMGBounds)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.IMAGE_HEIGHT)
        Me.Controls.Add(Me.IMG_WIdth)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.VLabel1)
        Me.Controls.Add(Me.VButton8)
        Me.Controls.Add(Me.VButton5)
        Me.Controls.Add(Me.PCXBTN)
        Me.Controls.Add(Me.VButton3)
        Me.Controls.Add(Me.VButton4)
        Me.Controls.Add(Me.VButton2)
        Me.Controls.Add(Me.VButton1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Save"
        Me.Text = "Save"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents VButton1 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents JPEG As SaveFileDialog
    Friend WithEvents VButton2 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton3 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton4 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton5 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents PCXBTN As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton8 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VLabel1 As VIBlend.WinForms.Controls.vLabel
    Friend WithEvents PNG As SaveFileDialog
    Friend WithEvents GIF As SaveFileDialog
    Friend WithEvents TIFF As SaveFileDialog
    Friend WithEvents PCX As SaveFileDialog
    Friend WithEvents TGA As SaveFileDialog
    Friend WithEvents RAW As SaveFileDialog
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents IMG_WIdth As Label
    Friend WithEvents IMAGE_HEIGHT As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents IMGBounds As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents IMGlocation As TextBox
    Friend WithEvents VButton6 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents CopyImageToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CopyImageLocationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents SaveImageToolStripMenuItem As ToolStripMenuItem
End Class
