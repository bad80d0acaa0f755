<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.VRibbonBar1 = New VIBlend.WinForms.Controls.vRibbonBar()
        Me.VTabPage1 = New VIBlend.WinForms.Controls.vTabPage()
        Me.VRibbonHorizontalLayoutPanel1 = New VIBlend.WinForms.Controls.vRibbonHorizontalLayoutPanel()
        Me.VRibbonGroup1 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton6 = New VIBlend.WinForms.Controls.vButton()
        Me.TextBox1 = New VIBlend.WinForms.Controls.vTextBox()
        Me.VButton5 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton4 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton3 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton2 = New VIBlend.WinForms.Controls.vButton()
        Me.VRibbonGroup2 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton1 = New VIBlend.WinForms.Controls.vButton()
        Me.VRibbonGroup3 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton8 = New VIBlend.WinForms.Controls.vButton()
        Me.VTabPage2 = New VIBlend.WinForms.Controls.vTabPage()
        Me.VRibbonHorizontalLayoutPanel2 = New VIBlend.WinForms.Controls.vRibbonHorizontalLayoutPanel()
        Me.VRibbonGroup4 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton10 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton9 = New VIBlend.WinForms.Controls.vButton()
        Me.WebBrowser = New System.Windows.Forms.WebBrowser()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CopyImageLocationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveImagToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VButton7 = New VIBlend.WinForms.Controls.vButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GetElements = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.VRibbonGroup5 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton11 = New VIBlend.WinForms.Controls.vButton()
        Me.VRibbonGroup6 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton12 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton13 = New VIBlend.WinForms.Controls.vButton()
        Me.VButton14 = New VIBlend.WinForms.Controls.vButton()
        Me.VRibbonGroup7 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VTabPage3 = New VIBlend.WinForms.Controls.vTabPage()
        Me.VRibbonHorizontalLayoutPanel3 = New VIBlend.WinForms.Controls.vRibbonHorizontalLayoutPanel()
        Me.VRibbonGroup8 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton15 = New VIBlend.WinForms.Controls.vButton()
        Me.VRibbonGroup9 = New VIBlend.WinForms.Controls.vRibbonGroup()
        Me.VButton16 = New VIBlend.WinForms.Controls.vButton()
        Me.VRibbonBar1.SuspendLayout()
        Me.VTabPage1.SuspendLayout()
        Me.VRibbonHorizontalLayoutPanel1.SuspendLayout()
        Me.VRibbonGroup1.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup1.Content.SuspendLayout()
        Me.VRibbonGroup1.SuspendLayout()
        Me.VRibbonGroup2.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup2.Content.SuspendLayout()
        Me.VRibbonGroup2.SuspendLayout()
        Me.VRibbonGroup3.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup3.Content.SuspendLayout()
        Me.VRibbonGroup3.SuspendLayout()
        Me.VTabPage2.SuspendLayout()
        Me.VRibbonHorizontalLayoutPanel2.SuspendLayout()
        Me.VRibbonGroup4.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup4.Content.SuspendLayout()
        Me.VRibbonGroup4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.VRibbonGroup5.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup5.Content.SuspendLayout()
        Me.VRibbonGroup5.SuspendLayout()
        Me.VRibbonGroup6.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup6.Content.SuspendLayout()
        Me.VRibbonGroup6.SuspendLayout()
        Me.VRibbonGroup7.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup7.Content.SuspendLayout()
        Me.VRibbonGroup7.SuspendLayout()
        Me.VTabPage3.SuspendLayout()
        Me.VRibbonHorizontalLayoutPanel3.SuspendLayout()
        Me.VRibbonGroup8.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup8.Content.SuspendLayout()
        Me.VRibbonGroup8.SuspendLayout()
        Me.VRibbonGroup9.Content.ContentPanel.SuspendLayout()
        Me.VRibbonGroup9.Content.SuspendLayout()
        Me.VRibbonGroup9.SuspendLayout()
        Me.SuspendLayout()
        '
        'VRibbonBar1
        '
        Me.VRibbonBar1.Controls.Add(Me.VTabPage1)
        Me.VRibbonBar1.Controls.Add(Me.VTabPage2)
        Me.VRibbonBar1.Controls.Add(Me.VTabPage3)
        Me.VRibbonBar1.DescriptionTextColor = System.Drawing.Color.FromArgb(CType(CType(53, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.VRibbonBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.VRibbonBar1.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonBar1.MaximumSize = New System.Drawing.Size(0, 138)
        Me.VRibbonBar1.MinimumSize = New System.Drawing.Size(0, 138)
        Me.VRibbonBar1.Name = "VRibbonBar1"
        Me.VRibbonBar1.RibbonStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonBar1.Size = New System.Drawing.Size(1672, 138)
        Me.VRibbonBar1.TabIndex = 0
        '
        'VRibbonBar1.TabPages
        '
        Me.VRibbonBar1.TabPages.Add(Me.VTabPage1)
        Me.VRibbonBar1.TabPages.Add(Me.VTabPage2)
        Me.VRibbonBar1.TabPages.Add(Me.VTabPage3)
        Me.VRibbonBar1.TabsAreaBackColor = System.Drawing.Color.FromArgb(CType(CType(187, Byte), Integer), CType(CType(206, Byte), Integer), CType(CType(230, Byte), Integer))
        Me.VRibbonBar1.TabsInitialOffset = 45
        Me.VRibbonBar1.Text = "Galdevan Catcher"
        Me.VRibbonBar1.TitleHeight = 54
        Me.VRibbonBar1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VTabPage1
        '
        Me.VTabPage1.Controls.Add(Me.VRibbonHorizontalLayoutPanel1)
        Me.VTabPage1.Location = New System.Drawing.Point(0, 54)
        Me.VTabPage1.Name = "VTabPage1"
        Me.VTabPage1.Padding = New System.Windows.Forms.Padding(0)
        Me.VTabPage1.Size = New System.Drawing.Size(1672, 84)
        Me.VTabPage1.TabIndex = 3
        '
        'VTabPage1.Tab
        '
        Me.VTabPage1.Text = "Home"
        Me.VTabPage1.TooltipText = "TabPage"
        Me.VTabPage1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VTabPage1.Visible = False
        '
        'VRibbonHorizontalLayoutPanel1
        '
        Me.VRibbonHorizontalLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonHorizontalLayoutPanel1.CanAmiate = False
        Me.VRibbonHorizontalLayoutPanel1.Controls.Add(Me.VRibbonGroup1)
        Me.VRibbonHorizontalLayoutPanel1.Controls.Add(Me.VRibbonGroup2)
        Me.VRibbonHorizontalLayoutPanel1.Controls.Add(Me.VRibbonGroup3)
        Me.VRibbonHorizontalLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VRibbonHorizontalLayoutPanel1.Location = New System.Drawing.Point(4, 4)
        Me.VRibbonHorizontalLayoutPanel1.Name = "VRibbonHorizontalLayoutPanel1"
        Me.VRibbonHorizontalLayoutPanel1.Size = New System.Drawing.Size(1664, 76)
        Me.VRibbonHorizontalLayoutPanel1.TabIndex = 0
        Me.VRibbonHorizontalLayoutPanel1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VRibbonGroup1
        '
        Me.VRibbonGroup1.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup1.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup1.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup1.Content.ContentPanel.Controls.Add(Me.VButton6)
        Me.VRibbonGroup1.Content.ContentPanel.Controls.Add(Me.TextBox1)
        Me.VRibbonGroup1.Content.ContentPanel.Controls.Add(Me.VButton5)
        Me.VRibbonGroup1.Content.ContentPanel.Controls.Add(Me.VButton4)
        Me.VRibbonGroup1.Content.ContentPanel.Controls.Add(Me.VButton3)
        Me.VRibbonGroup1.Content.ContentPanel.Controls.Add(Me.VButton2)
        Me.VRibbonGroup1.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup1.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup1.Content.ContentPanel.Size = New System.Drawing.Size(1069, 60)
        Me.VRibbonGroup1.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup1.Content.Footer
        '
        Me.VRibbonGroup1.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup1.Content.Footer.Name = ""
        Me.VRibbonGroup1.Content.Footer.Size = New System.Drawing.Size(1012, 16)
        Me.VRibbonGroup1.Content.Footer.TabIndex = 0
        Me.VRibbonGroup1.Content.Footer.Text = "Web Browser"
        Me.VRibbonGroup1.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup1.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup1.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup1.Content.Size = New System.Drawing.Size(1069, 76)
        Me.VRibbonGroup1.Content.TabIndex = 0
        Me.VRibbonGroup1.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup1.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup1.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup1.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup1.Name = "VRibbonGroup1"
        Me.VRibbonGroup1.Size = New System.Drawing.Size(1069, 76)
        Me.VRibbonGroup1.TabIndex = 2
        Me.VRibbonGroup1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton6
        '
        Me.VButton6.AllowAnimations = True
        Me.VButton6.BackColor = System.Drawing.Color.Transparent
        Me.VButton6.Location = New System.Drawing.Point(935, 4)
        Me.VButton6.Name = "VButton6"
        Me.VButton6.RoundedCornersMask = CType(15, Byte)
        Me.VButton6.Size = New System.Drawing.Size(131, 52)
        Me.VButton6.TabIndex = 6
        Me.VButton6.Text = "Go"
        Me.VButton6.UseVisualStyleBackColor = False
        Me.VButton6.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BoundsOffset = New System.Drawing.Size(1, 1)
        Me.TextBox1.ControlBorderColor = System.Drawing.Color.FromArgb(CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer), CType(CType(39, Byte), Integer))
        Me.TextBox1.DefaultText = "Website Address"
        Me.TextBox1.Location = New System.Drawing.Point(572, 16)
        Me.TextBox1.MaxLength = 32767
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(0)
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.TextBox1.SelectionLength = 0
        Me.TextBox1.SelectionStart = 0
        Me.TextBox1.Size = New System.Drawing.Size(358, 32)
        Me.TextBox1.TabIndex = 6
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.TextBox1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.BLACKGLASS
        '
        'VButton5
        '
        Me.VButton5.AllowAnimations = True
        Me.VButton5.BackColor = System.Drawing.Color.Transparent
        Me.VButton5.Location = New System.Drawing.Point(423, 4)
        Me.VButton5.Name = "VButton5"
        Me.VButton5.RoundedCornersMask = CType(15, Byte)
        Me.VButton5.Size = New System.Drawing.Size(143, 52)
        Me.VButton5.TabIndex = 5
        Me.VButton5.Text = "Stop"
        Me.VButton5.UseVisualStyleBackColor = False
        Me.VButton5.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton4
        '
        Me.VButton4.AllowAnimations = True
        Me.VButton4.BackColor = System.Drawing.Color.Transparent
        Me.VButton4.Location = New System.Drawing.Point(284, 4)
        Me.VButton4.Name = "VButton4"
        Me.VButton4.RoundedCornersMask = CType(15, Byte)
        Me.VButton4.Size = New System.Drawing.Size(133, 52)
        Me.VButton4.TabIndex = 5
        Me.VButton4.Text = "Refresh"
        Me.VButton4.UseVisualStyleBackColor = False
        Me.VButton4.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton3
        '
        Me.VButton3.AllowAnimations = True
        Me.VButton3.BackColor = System.Drawing.Color.Transparent
        Me.VButton3.Location = New System.Drawing.Point(145, 4)
        Me.VButton3.Name = "VButton3"
        Me.VButton3.RoundedCornersMask = CType(15, Byte)
        Me.VButton3.Size = New System.Drawing.Size(133, 52)
        Me.VButton3.TabIndex = 4
        Me.VButton3.Text = "Forward"
        Me.VButton3.UseVisualStyleBackColor = False
        Me.VButton3.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton2
        '
        Me.VButton2.AllowAnimations = True
        Me.VButton2.BackColor = System.Drawing.Color.Transparent
        Me.VButton2.Location = New System.Drawing.Point(8, 4)
        Me.VButton2.Name = "VButton2"
        Me.VButton2.RoundedCornersMask = CType(15, Byte)
        Me.VButton2.Size = New System.Drawing.Size(131, 52)
        Me.VButton2.TabIndex = 3
        Me.VButton2.Text = "Back"
        Me.VButton2.UseVisualStyleBackColor = False
        Me.VButton2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VRibbonGroup2
        '
        Me.VRibbonGroup2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VRibbonGroup2.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup2.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup2.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup2.Content.ContentPanel.Controls.Add(Me.VButton1)
        Me.VRibbonGroup2.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup2.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup2.Content.ContentPanel.Size = New System.Drawing.Size(325, 60)
        Me.VRibbonGroup2.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup2.Content.Footer
        '
        Me.VRibbonGroup2.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup2.Content.Footer.Name = ""
        Me.VRibbonGroup2.Content.Footer.Size = New System.Drawing.Size(1664, 16)
        Me.VRibbonGroup2.Content.Footer.TabIndex = 0
        Me.VRibbonGroup2.Content.Footer.Text = "Get Elements"
        Me.VRibbonGroup2.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup2.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup2.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup2.Content.Size = New System.Drawing.Size(325, 76)
        Me.VRibbonGroup2.Content.TabIndex = 0
        Me.VRibbonGroup2.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup2.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup2.Location = New System.Drawing.Point(1071, 0)
        Me.VRibbonGroup2.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup2.Name = "VRibbonGroup2"
        Me.VRibbonGroup2.Size = New System.Drawing.Size(325, 76)
        Me.VRibbonGroup2.TabIndex = 3
        Me.VRibbonGroup2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton1
        '
        Me.VButton1.AllowAnimations = True
        Me.VButton1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VButton1.BackColor = System.Drawing.Color.Transparent
        Me.VButton1.Location = New System.Drawing.Point(3, 4)
        Me.VButton1.Name = "VButton1"
        Me.VButton1.RoundedCornersMask = CType(15, Byte)
        Me.VButton1.Size = New System.Drawing.Size(319, 53)
        Me.VButton1.TabIndex = 0
        Me.VButton1.Text = "Get Elements"
        Me.VButton1.UseVisualStyleBackColor = False
        Me.VButton1.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VRibbonGroup3
        '
        Me.VRibbonGroup3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VRibbonGroup3.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup3.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup3.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup3.Content.ContentPanel.Controls.Add(Me.VButton8)
        Me.VRibbonGroup3.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup3.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup3.Content.ContentPanel.Size = New System.Drawing.Size(260, 60)
        Me.VRibbonGroup3.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup3.Content.Footer
        '
        Me.VRibbonGroup3.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup3.Content.Footer.Name = ""
        Me.VRibbonGroup3.Content.Footer.Size = New System.Drawing.Size(321, 16)
        Me.VRibbonGroup3.Content.Footer.TabIndex = 0
        Me.VRibbonGroup3.Content.Footer.Text = "Element List"
        Me.VRibbonGroup3.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup3.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup3.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup3.Content.Size = New System.Drawing.Size(260, 76)
        Me.VRibbonGroup3.Content.TabIndex = 0
        Me.VRibbonGroup3.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup3.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup3.Location = New System.Drawing.Point(1398, 0)
        Me.VRibbonGroup3.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup3.Name = "VRibbonGroup3"
        Me.VRibbonGroup3.Size = New System.Drawing.Size(260, 76)
        Me.VRibbonGroup3.TabIndex = 4
        Me.VRibbonGroup3.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton8
        '
        Me.VButton8.AllowAnimations = True
        Me.VButton8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VButton8.BackColor = System.Drawing.Color.Transparent
        Me.VButton8.Location = New System.Drawing.Point(3, 4)
        Me.VButton8.Name = "VButton8"
        Me.VButton8.RoundedCornersMask = CType(15, Byte)
        Me.VButton8.Size = New System.Drawing.Size(250, 52)
        Me.VButton8.TabIndex = 7
        Me.VButton8.Text = "Clear Element List"
        Me.VButton8.UseVisualStyleBackColor = False
        Me.VButton8.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VTabPage2
        '
        Me.VTabPage2.Controls.Add(Me.VRibbonHorizontalLayoutPanel2)
        Me.VTabPage2.Location = New System.Drawing.Point(0, 54)
        Me.VTabPage2.Name = "VTabPage2"
        Me.VTabPage2.Padding = New System.Windows.Forms.Padding(0)
        Me.VTabPage2.Size = New System.Drawing.Size(1672, 84)
        Me.VTabPage2.TabIndex = 4
        '
        'VTabPage2.Tab
        '
        Me.VTabPage2.Text = "Web Browser"
        Me.VTabPage2.TooltipText = "TabPage"
        Me.VTabPage2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VTabPage2.Visible = False
        '
        'VRibbonHorizontalLayoutPanel2
        '
        Me.VRibbonHorizontalLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonHorizontalLayoutPanel2.CanAmiate = False
        Me.VRibbonHorizontalLayoutPanel2.Controls.Add(Me.VRibbonGroup4)
        Me.VRibbonHorizontalLayoutPanel2.Controls.Add(Me.VRibbonGroup5)
        Me.VRibbonHorizontalLayoutPanel2.Controls.Add(Me.VRibbonGroup6)
        Me.VRibbonHorizontalLayoutPanel2.Controls.Add(Me.VRibbonGroup7)
        Me.VRibbonHorizontalLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VRibbonHorizontalLayoutPanel2.Location = New System.Drawing.Point(4, 4)
        Me.VRibbonHorizontalLayoutPanel2.Name = "VRibbonHorizontalLayoutPanel2"
        Me.VRibbonHorizontalLayoutPanel2.Size = New System.Drawing.Size(1664, 76)
        Me.VRibbonHorizontalLayoutPanel2.TabIndex = 0
        Me.VRibbonHorizontalLayoutPanel2.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VRibbonGroup4
        '
        Me.VRibbonGroup4.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup4.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup4.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup4.Content.ContentPanel.Controls.Add(Me.VButton10)
        Me.VRibbonGroup4.Content.ContentPanel.Controls.Add(Me.VButton9)
        Me.VRibbonGroup4.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup4.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup4.Content.ContentPanel.Size = New System.Drawing.Size(342, 60)
        Me.VRibbonGroup4.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup4.Content.Footer
        '
        Me.VRibbonGroup4.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup4.Content.Footer.Name = ""
        Me.VRibbonGroup4.Content.Footer.Size = New System.Drawing.Size(342, 16)
        Me.VRibbonGroup4.Content.Footer.TabIndex = 0
        Me.VRibbonGroup4.Content.Footer.Text = "Files"
        Me.VRibbonGroup4.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup4.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup4.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup4.Content.Size = New System.Drawing.Size(342, 76)
        Me.VRibbonGroup4.Content.TabIndex = 0
        Me.VRibbonGroup4.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup4.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup4.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup4.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup4.Name = "VRibbonGroup4"
        Me.VRibbonGroup4.Size = New System.Drawing.Size(342, 76)
        Me.VRibbonGroup4.TabIndex = 2
        Me.VRibbonGroup4.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton10
        '
        Me.VButton10.AllowAnimations = True
        Me.VButton10.BackColor = System.Drawing.Color.Transparent
        Me.VButton10.Location = New System.Drawing.Point(173, 4)
        Me.VButton10.Name = "VButton10"
        Me.VButton10.RoundedCornersMask = CType(15, Byte)
        Me.VButton10.Size = New System.Drawing.Size(163, 53)
        Me.VButton10.TabIndex = 5
        Me.VButton10.Text = "Save Page"
        Me.VButton10.UseVisualStyleBackColor = False
        Me.VButton10.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton9
        '
        Me.VButton9.AllowAnimations = True
        Me.VButton9.BackColor = System.Drawing.Color.Transparent
        Me.VButton9.Location = New System.Drawing.Point(4, 4)
        Me.VButton9.Name = "VButton9"
        Me.VButton9.RoundedCornersMask = CType(15, Byte)
        Me.VButton9.Size = New System.Drawing.Size(163, 53)
        Me.VButton9.TabIndex = 0
        Me.VButton9.Text = "Open File"
        Me.VButton9.UseVisualStyleBackColor = False
        Me.VButton9.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'WebBrowser
        '
        Me.WebBrowser.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser.Location = New System.Drawing.Point(0, 138)
        Me.WebBrowser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser.Name = "WebBrowser"
        Me.WebBrowser.ScriptErrorsSuppressed = True
        Me.WebBrowser.Size = New System.Drawing.Size(1322, 785)
        Me.WebBrowser.TabIndex = 1
        Me.WebBrowser.Url = New System.Uri("http://www.google.co.uk", System.UriKind.Absolute)
        '
        'ListBox1
        '
        Me.ListBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(1328, 469)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(340, 446)
        Me.ListBox1.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PictureBox1.Location = New System.Drawing.Point(1328, 138)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(340, 273)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyImageToolStripMenuItem, Me.CopyImageLocationToolStripMenuItem, Me.ToolStripSeparator1, Me.SaveImagToolStripMenuItem})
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
        'SaveImagToolStripMenuItem
        '
        Me.SaveImagToolStripMenuItem.Name = "SaveImagToolStripMenuItem"
        Me.SaveImagToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.SaveImagToolStripMenuItem.Text = "Save Image"
        '
        'VButton7
        '
        Me.VButton7.AllowAnimations = True
        Me.VButton7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VButton7.BackColor = System.Drawing.Color.Transparent
        Me.VButton7.Location = New System.Drawing.Point(1328, 418)
        Me.VButton7.Name = "VButton7"
        Me.VButton7.RoundedCornersMask = CType(15, Byte)
        Me.VButton7.Size = New System.Drawing.Size(340, 45)
        Me.VButton7.TabIndex = 4
        Me.VButton7.Text = "Save Image"
        Me.VButton7.UseVisualStyleBackColor = False
        Me.VButton7.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'Timer1
        '
        '
        'GetElements
        '
        Me.GetElements.Interval = 2000
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'VRibbonGroup5
        '
        Me.VRibbonGroup5.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup5.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup5.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup5.Content.ContentPanel.Controls.Add(Me.VButton11)
        Me.VRibbonGroup5.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup5.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup5.Content.ContentPanel.Size = New System.Drawing.Size(202, 60)
        Me.VRibbonGroup5.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup5.Content.Footer
        '
        Me.VRibbonGroup5.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup5.Content.Footer.Name = ""
        Me.VRibbonGroup5.Content.Footer.Size = New System.Drawing.Size(202, 16)
        Me.VRibbonGroup5.Content.Footer.TabIndex = 0
        Me.VRibbonGroup5.Content.Footer.Text = "Find"
        Me.VRibbonGroup5.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.BLACKGLASS
        Me.VRibbonGroup5.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup5.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup5.Content.Size = New System.Drawing.Size(202, 76)
        Me.VRibbonGroup5.Content.TabIndex = 0
        Me.VRibbonGroup5.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup5.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup5.Location = New System.Drawing.Point(344, 0)
        Me.VRibbonGroup5.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup5.Name = "VRibbonGroup5"
        Me.VRibbonGroup5.Size = New System.Drawing.Size(202, 76)
        Me.VRibbonGroup5.TabIndex = 3
        Me.VRibbonGroup5.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton11
        '
        Me.VButton11.AllowAnimations = True
        Me.VButton11.BackColor = System.Drawing.Color.Transparent
        Me.VButton11.Location = New System.Drawing.Point(6, 4)
        Me.VButton11.Name = "VButton11"
        Me.VButton11.RoundedCornersMask = CType(15, Byte)
        Me.VButton11.Size = New System.Drawing.Size(190, 53)
        Me.VButton11.TabIndex = 0
        Me.VButton11.Text = "WebPage Source"
        Me.VButton11.UseVisualStyleBackColor = False
        Me.VButton11.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VRibbonGroup6
        '
        Me.VRibbonGroup6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VRibbonGroup6.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup6.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup6.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup6.Content.ContentPanel.Controls.Add(Me.VButton12)
        Me.VRibbonGroup6.Content.ContentPanel.Controls.Add(Me.VButton13)
        Me.VRibbonGroup6.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup6.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup6.Content.ContentPanel.Size = New System.Drawing.Size(347, 60)
        Me.VRibbonGroup6.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup6.Content.Footer
        '
        Me.VRibbonGroup6.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup6.Content.Footer.Name = ""
        Me.VRibbonGroup6.Content.Footer.Size = New System.Drawing.Size(347, 16)
        Me.VRibbonGroup6.Content.Footer.TabIndex = 0
        Me.VRibbonGroup6.Content.Footer.Text = "Print"
        Me.VRibbonGroup6.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.BLACKGLASS
        Me.VRibbonGroup6.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup6.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup6.Content.Size = New System.Drawing.Size(347, 76)
        Me.VRibbonGroup6.Content.TabIndex = 0
        Me.VRibbonGroup6.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup6.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup6.Location = New System.Drawing.Point(548, 0)
        Me.VRibbonGroup6.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup6.Name = "VRibbonGroup6"
        Me.VRibbonGroup6.Size = New System.Drawing.Size(347, 76)
        Me.VRibbonGroup6.TabIndex = 4
        Me.VRibbonGroup6.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton12
        '
        Me.VButton12.AllowAnimations = True
        Me.VButton12.BackColor = System.Drawing.Color.Transparent
        Me.VButton12.Location = New System.Drawing.Point(177, 4)
        Me.VButton12.Name = "VButton12"
        Me.VButton12.RoundedCornersMask = CType(15, Byte)
        Me.VButton12.Size = New System.Drawing.Size(163, 53)
        Me.VButton12.TabIndex = 7
        Me.VButton12.Text = "Print Preview"
        Me.VButton12.UseVisualStyleBackColor = False
        Me.VButton12.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton13
        '
        Me.VButton13.AllowAnimations = True
        Me.VButton13.BackColor = System.Drawing.Color.Transparent
        Me.VButton13.Location = New System.Drawing.Point(8, 4)
        Me.VButton13.Name = "VButton13"
        Me.VButton13.RoundedCornersMask = CType(15, Byte)
        Me.VButton13.Size = New System.Drawing.Size(163, 53)
        Me.VButton13.TabIndex = 6
        Me.VButton13.Text = "Print"
        Me.VButton13.UseVisualStyleBackColor = False
        Me.VButton13.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton14
        '
        Me.VButton14.AllowAnimations = True
        Me.VButton14.BackColor = System.Drawing.Color.Transparent
        Me.VButton14.Location = New System.Drawing.Point(3, 3)
        Me.VButton14.Name = "VButton14"
        Me.VButton14.RoundedCornersMask = CType(15, Byte)
        Me.VButton14.Size = New System.Drawing.Size(235, 53)
        Me.VButton14.TabIndex = 8
        Me.VButton14.Text = "Properties"
        Me.VButton14.UseVisualStyleBackColor = False
        Me.VButton14.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VRibbonGroup7
        '
        Me.VRibbonGroup7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.VRibbonGroup7.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup7.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup7.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup7.Content.ContentPanel.Controls.Add(Me.VButton14)
        Me.VRibbonGroup7.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup7.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup7.Content.ContentPanel.Size = New System.Drawing.Size(241, 60)
        Me.VRibbonGroup7.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup7.Content.Footer
        '
        Me.VRibbonGroup7.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup7.Content.Footer.Name = ""
        Me.VRibbonGroup7.Content.Footer.Size = New System.Drawing.Size(241, 16)
        Me.VRibbonGroup7.Content.Footer.TabIndex = 0
        Me.VRibbonGroup7.Content.Footer.Text = "Ribbon Group"
        Me.VRibbonGroup7.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup7.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup7.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup7.Content.Size = New System.Drawing.Size(241, 76)
        Me.VRibbonGroup7.Content.TabIndex = 0
        Me.VRibbonGroup7.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup7.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup7.Location = New System.Drawing.Point(897, 0)
        Me.VRibbonGroup7.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup7.Name = "VRibbonGroup7"
        Me.VRibbonGroup7.Size = New System.Drawing.Size(241, 76)
        Me.VRibbonGroup7.TabIndex = 5
        Me.VRibbonGroup7.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VTabPage3
        '
        Me.VTabPage3.Controls.Add(Me.VRibbonHorizontalLayoutPanel3)
        Me.VTabPage3.Location = New System.Drawing.Point(0, 54)
        Me.VTabPage3.Name = "VTabPage3"
        Me.VTabPage3.Padding = New System.Windows.Forms.Padding(0)
        Me.VTabPage3.Size = New System.Drawing.Size(1672, 84)
        Me.VTabPage3.TabIndex = 5
        '
        'VTabPage3.Tab
        '
        Me.VTabPage3.Text = "Help"
        Me.VTabPage3.TooltipText = "TabPage"
        Me.VTabPage3.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VTabPage3.Visible = False
        '
        'VRibbonHorizontalLayoutPanel3
        '
        Me.VRibbonHorizontalLayoutPanel3.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonHorizontalLayoutPanel3.CanAmiate = False
        Me.VRibbonHorizontalLayoutPanel3.Controls.Add(Me.VRibbonGroup8)
        Me.VRibbonHorizontalLayoutPanel3.Controls.Add(Me.VRibbonGroup9)
        Me.VRibbonHorizontalLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VRibbonHorizontalLayoutPanel3.Location = New System.Drawing.Point(4, 4)
        Me.VRibbonHorizontalLayoutPanel3.Name = "VRibbonHorizontalLayoutPanel3"
        Me.VRibbonHorizontalLayoutPanel3.Size = New System.Drawing.Size(1664, 76)
        Me.VRibbonHorizontalLayoutPanel3.TabIndex = 0
        Me.VRibbonHorizontalLayoutPanel3.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.BLACKGLASS
        '
        'VRibbonGroup8
        '
        Me.VRibbonGroup8.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup8.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup8.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup8.Content.ContentPanel.Controls.Add(Me.VButton15)
        Me.VRibbonGroup8.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup8.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup8.Content.ContentPanel.Size = New System.Drawing.Size(177, 60)
        Me.VRibbonGroup8.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup8.Content.Footer
        '
        Me.VRibbonGroup8.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup8.Content.Footer.Name = ""
        Me.VRibbonGroup8.Content.Footer.Size = New System.Drawing.Size(177, 16)
        Me.VRibbonGroup8.Content.Footer.TabIndex = 0
        Me.VRibbonGroup8.Content.Footer.Text = "Help"
        Me.VRibbonGroup8.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup8.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup8.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup8.Content.Size = New System.Drawing.Size(177, 76)
        Me.VRibbonGroup8.Content.TabIndex = 0
        Me.VRibbonGroup8.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup8.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup8.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup8.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup8.Name = "VRibbonGroup8"
        Me.VRibbonGroup8.Size = New System.Drawing.Size(177, 76)
        Me.VRibbonGroup8.TabIndex = 2
        Me.VRibbonGroup8.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton15
        '
        Me.VButton15.AllowAnimations = True
        Me.VButton15.BackColor = System.Drawing.Color.Transparent
        Me.VButton15.Location = New System.Drawing.Point(4, 4)
        Me.VButton15.Name = "VButton15"
        Me.VButton15.RoundedCornersMask = CType(15, Byte)
        Me.VButton15.Size = New System.Drawing.Size(165, 53)
        Me.VButton15.TabIndex = 0
        Me.VButton15.Text = "First Start Guide"
        Me.VButton15.UseVisualStyleBackColor = False
        Me.VButton15.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VRibbonGroup9
        '
        Me.VRibbonGroup9.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup9.Content.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup9.Content.ContentPanel.BackColor = System.Drawing.Color.Transparent
        Me.VRibbonGroup9.Content.ContentPanel.Controls.Add(Me.VButton16)
        Me.VRibbonGroup9.Content.ContentPanel.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup9.Content.ContentPanel.Name = "ContentPanel"
        Me.VRibbonGroup9.Content.ContentPanel.Size = New System.Drawing.Size(242, 60)
        Me.VRibbonGroup9.Content.ContentPanel.TabIndex = 1
        '
        'VRibbonGroup9.Content.Footer
        '
        Me.VRibbonGroup9.Content.Footer.Location = New System.Drawing.Point(0, 60)
        Me.VRibbonGroup9.Content.Footer.Name = ""
        Me.VRibbonGroup9.Content.Footer.Size = New System.Drawing.Size(268, 16)
        Me.VRibbonGroup9.Content.Footer.TabIndex = 0
        Me.VRibbonGroup9.Content.Footer.Text = "About"
        Me.VRibbonGroup9.Content.Footer.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup9.Content.Location = New System.Drawing.Point(0, 0)
        Me.VRibbonGroup9.Content.Name = "vRibbonGroupContent"
        Me.VRibbonGroup9.Content.Size = New System.Drawing.Size(242, 76)
        Me.VRibbonGroup9.Content.TabIndex = 0
        Me.VRibbonGroup9.Content.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        Me.VRibbonGroup9.GroupStyle = VIBlend.WinForms.Controls.RibbonStyle.Linear
        Me.VRibbonGroup9.Location = New System.Drawing.Point(179, 0)
        Me.VRibbonGroup9.Margin = New System.Windows.Forms.Padding(1)
        Me.VRibbonGroup9.Name = "VRibbonGroup9"
        Me.VRibbonGroup9.Size = New System.Drawing.Size(242, 76)
        Me.VRibbonGroup9.TabIndex = 3
        Me.VRibbonGroup9.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'VButton16
        '
        Me.VButton16.AllowAnimations = True
        Me.VButton16.BackColor = System.Drawing.Color.Transparent
        Me.VButton16.Location = New System.Drawing.Point(3, 4)
        Me.VButton16.Name = "VButton16"
        Me.VButton16.RoundedCornersMask = CType(15, Byte)
        Me.VButton16.Size = New System.Drawing.Size(235, 53)
        Me.VButton16.TabIndex = 5
        Me.VButton16.Text = "About"
        Me.VButton16.UseVisualStyleBackColor = False
        Me.VButton16.VIBlendTheme = VIBlend.Utilities.VIBLEND_THEME.OFFICE2010BLACK
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1672, 923)
        Me.Controls.Add(Me.VButton7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.WebBrowser)
        Me.Controls.Add(Me.VRibbonBar1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Galdevan Catcher"
        Me.VRibbonBar1.ResumeLayout(False)
        Me.VTabPage1.ResumeLayout(False)
        Me.VRibbonHorizontalLayoutPanel1.ResumeLayout(False)
        Me.VRibbonGroup1.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup1.Content.ResumeLayout(False)
        Me.VRibbonGroup1.ResumeLayout(False)
        Me.VRibbonGroup2.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup2.Content.ResumeLayout(False)
        Me.VRibbonGroup2.ResumeLayout(False)
        Me.VRibbonGroup3.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup3.Content.ResumeLayout(False)
        Me.VRibbonGroup3.ResumeLayout(False)
        Me.VTabPage2.ResumeLayout(False)
        Me.VRibbonHorizontalLayoutPanel2.ResumeLayout(False)
        Me.VRibbonGroup4.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup4.Content.ResumeLayout(False)
        Me.VRibbonGroup4.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.VRibbonGroup5.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup5.Content.ResumeLayout(False)
        Me.VRibbonGroup5.ResumeLayout(False)
        Me.VRibbonGroup6.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup6.Content.ResumeLayout(False)
        Me.VRibbonGroup6.ResumeLayout(False)
        Me.VRibbonGroup7.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup7.Content.ResumeLayout(False)
        Me.VRibbonGroup7.ResumeLayout(False)
        Me.VTabPage3.ResumeLayout(False)
        Me.VRibbonHorizontalLayoutPanel3.ResumeLayout(False)
        Me.VRibbonGroup8.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup8.Content.ResumeLayout(False)
        Me.VRibbonGroup8.ResumeLayout(False)
        Me.VRibbonGroup9.Content.ContentPanel.ResumeLayout(False)
        Me.VRibbonGroup9.Content.ResumeLayout(False)
        Me.VRibbonGroup9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents VRibbonBar1 As VIBlend.WinForms.Controls.vRibbonBar
    Friend WithEvents VTabPage1 As VIBlend.WinForms.Controls.vTabPage
    Friend WithEvents VRibbonHorizontalLayoutPanel1 As VIBlend.WinForms.Controls.vRibbonHorizontalLayoutPanel
    Friend WithEvents VRibbonGroup1 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VRibbonGroup2 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents WebBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents VButton6 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents TextBox1 As VIBlend.WinForms.Controls.vTextBox
    Friend WithEvents VButton5 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton4 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton3 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton2 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents VButton1 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton7 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CopyImageLocationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveImagToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VRibbonGroup3 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VButton8 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents GetElements As System.Windows.Forms.Timer
    Friend WithEvents VTabPage2 As VIBlend.WinForms.Controls.vTabPage
    Friend WithEvents VRibbonHorizontalLayoutPanel2 As VIBlend.WinForms.Controls.vRibbonHorizontalLayoutPanel
    Friend WithEvents VRibbonGroup4 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VButton10 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton9 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents VRibbonGroup5 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VButton11 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VRibbonGroup6 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VButton12 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton13 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VButton14 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VRibbonGroup7 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VTabPage3 As VIBlend.WinForms.Controls.vTabPage
    Friend WithEvents VRibbonHorizontalLayoutPanel3 As VIBlend.WinForms.Controls.vRibbonHorizontalLayoutPanel
    Friend WithEvents VRibbonGroup8 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VButton15 As VIBlend.WinForms.Controls.vButton
    Friend WithEvents VRibbonGroup9 As VIBlend.WinForms.Controls.vRibbonGroup
    Friend WithEvents VButton16 As VIBlend.WinForms.Controls.vButton

End Class
