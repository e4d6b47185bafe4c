<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MergeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EncryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DecryptToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WaterMarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmdexit = New System.Windows.Forms.Button()
        Me.cmdsplit = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.cbbasefilename = New System.Windows.Forms.CheckBox()
        Me.txtchoosen = New System.Windows.Forms.TextBox()
        Me.rbchoose = New System.Windows.Forms.RadioButton()
        Me.rbsameassource = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmdchoose = New System.Windows.Forms.Button()
        Me.txtoutputfilename = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtmethod2 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtmethod1 = New System.Windows.Forms.TextBox()
        Me.rbmethod2 = New System.Windows.Forms.RadioButton()
        Me.rbmethod1 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.tabview = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.wbsplit = New System.Windows.Forms.WebBrowser()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdbrowse = New System.Windows.Forms.Button()
        Me.txtinput = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdmergeexit = New System.Windows.Forms.Button()
        Me.gbadvancedoption = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txttotalpages = New System.Windows.Forms.Label()
        Me.txtfilename = New System.Windows.Forms.Label()
        Me.txtmergerange = New System.Windows.Forms.TextBox()
        Me.rbpagerange = New System.Windows.Forms.RadioButton()
        Me.rballpages = New System.Windows.Forms.RadioButton()
        Me.cmdmovedown = New System.Windows.Forms.Button()
        Me.cmdmoveup = New System.Windows.Forms.Button()
        Me.cmdremoveall = New System.Windows.Forms.Button()
        Me.cmdremove = New System.Windows.Forms.Button()
        Me.cmdaddfile = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Tabmerge = New System.Windows.Forms.TabControl()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.cmdmerge = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.rb128bit = New System.Windows.Forms.RadioButton()
        Me.rb40bit = New System.Windows.Forms.RadioButton()
        Me.cmdexitencrypt = New System.Windows.Forms.Button()
        Me.cmdencrypt = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtsaveasencrypt = New System.Windows.Forms.TextBox()
        Me.cmdsaveencrypt = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.txtuserpassencrypt = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtownerpassencrypt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmdbrowseencrypt = New System.Windows.Forms.Button()
        Me.txtinputencrypt = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Tabencrypt = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.wbencrypt = New System.Windows.Forms.WebBrowser()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.cmdexitdecrypt = New System.Windows.Forms.Button()
        Me.cmddecrypt = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtsaveasdecrypt = New System.Windows.Forms.TextBox()
        Me.cmdsaveasdecrypt = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txtownerpassdecrypt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.txtinputdecrypt = New System.Windows.Forms.TextBox()
        Me.cmdbrowsedecrypt = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Tabdecrypt = New System.Windows.Forms.TabControl()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.wbdecrypt = New System.Windows.Forms.WebBrowser()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.gbpdfwatermark = New System.Windows.Forms.GroupBox()
        Me.cmdpdfpreview = New System.Windows.Forms.Button()
        Me.rbAppstamppdf = New System.Windows.Forms.RadioButton()
        Me.rbAppbackpdf = New System.Windows.Forms.RadioButton()
        Me.txtinputpdf = New System.Windows.Forms.TextBox()
        Me.cmdbrowsepdf = New System.Windows.Forms.Button()
        Me.rbpdfwatermark = New System.Windows.Forms.RadioButton()
        Me.gbimagewatermark = New System.Windows.Forms.GroupBox()
        Me.cmdimagepreview = New System.Windows.Forms.Button()
        Me.rbAppstampimage = New System.Windows.Forms.RadioButton()
        Me.rbAppbackimage = New System.Windows.Forms.RadioButton()
        Me.txtinputimage = New System.Windows.Forms.TextBox()
        Me.cmdbrowseimage = New System.Windows.Forms.Button()
        Me.rbimagewatermark = New System.Windows.Forms.RadioButton()
        Me.rbtextwatermark = New System.Windows.Forms.RadioButton()
        Me.cmdwatermarkexit = New System.Windows.Forms.Button()
        Me.cmdapplywatermark = New System.Windows.Forms.Button()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtsaveaswatermark = New System.Windows.Forms.TextBox()
        Me.cmdwatermarksaveas = New System.Windows.Forms.Button()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.cmdwatermarkbrowse = New System.Windows.Forms.Button()
        Me.txtwatermarkinput = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.tbwatermark = New System.Windows.Forms.TabControl()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Axwatermark = New AxAcroPDFLib.AxAcroPDF()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.MenuStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabview.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.gbadvancedoption.SuspendLayout()
        Me.Tabmerge.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Tabencrypt.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.Tabdecrypt.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.gbpdfwatermark.SuspendLayout()
        Me.gbimagewatermark.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.tbwatermark.SuspendLayout()
        Me.TabPage10.SuspendLayout()
        CType(Me.Axwatermark, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1179, 24)
        Me.MenuStrip1.TabIndex = 3
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SplitToolStripMenuItem, Me.MergeToolStripMenuItem, Me.EncryptToolStripMenuItem, Me.DecryptToolStripMenuItem, Me.WaterMarkToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'SplitToolStripMenuItem
        '
        Me.SplitToolStripMenuItem.Name = "SplitToolStripMenuItem"
        Me.SplitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SplitToolStripMenuItem.Text = "Split"
        '
        'MergeToolStripMenuItem
        '
        Me.MergeToolStripMenuItem.Name = "MergeToolStripMenuItem"
        Me.MergeToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.MergeToolStripMenuItem.Text = "Merge"
        '
        'EncryptToolStripMenuItem
        '
        Me.EncryptToolStripMenuItem.Name = "EncryptToolStripMenuItem"
        Me.EncryptToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.EncryptToolStripMenuItem.Text = "Encrypt"
        '
        'DecryptToolStripMenuItem
        '
        Me.DecryptToolStripMenuItem.Name = "DecryptToolStripMenuItem"
        Me.DecryptToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.DecryptToolStripMenuItem.Text = "Decrypt"
        '
        'WaterMarkToolStripMenuItem
        '
        Me.WaterMarkToolStripMenuItem.Name = "WaterMarkToolStripMenuItem"
        Me.WaterMarkToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.WaterMarkToolStripMenuItem.Text = "WaterMark"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(135, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.ToolStripSeparator1, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ContentsToolStripMenuItem.Text = "Contents"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(126, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(0, 24)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1179, 682)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage1.Controls.Add(Me.cmdexit)
        Me.TabPage1.Controls.Add(Me.cmdsplit)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.tabview)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1171, 656)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Split"
        '
        'cmdexit
        '
        Me.cmdexit.Location = New System.Drawing.Point(161, 620)
        Me.cmdexit.Name = "cmdexit"
        Me.cmdexit.Size = New System.Drawing.Size(94, 23)
        Me.cmdexit.TabIndex = 11
        Me.cmdexit.Text = "Exit"
        Me.cmdexit.UseVisualStyleBackColor = True
        '
        'cmdsplit
        '
        Me.cmdsplit.Location = New System.Drawing.Point(61, 620)
        Me.cmdsplit.Name = "cmdsplit"
        Me.cmdsplit.Size = New System.Drawing.Size(94, 23)
        Me.cmdsplit.TabIndex = 10
        Me.cmdsplit.Text = "Split"
        Me.cmdsplit.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.cbbasefilename)
        Me.GroupBox4.Controls.Add(Me.txtchoosen)
        Me.GroupBox4.Controls.Add(Me.rbchoose)
        Me.GroupBox4.Controls.Add(Me.rbsameassource)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.cmdchoose)
        Me.GroupBox4.Controls.Add(Me.txtoutputfilename)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox4.Location = New System.Drawing.Point(11, 450)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(328, 158)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = " Select Destination and File Name Settings"
        '
        'cbbasefilename
        '
        Me.cbbasefilename.AutoSize = True
        Me.cbbasefilename.Enabled = False
        Me.cbbasefilename.Location = New System.Drawing.Point(185, 54)
        Me.cbbasefilename.Name = "cbbasefilename"
        Me.cbbasefilename.Size = New System.Drawing.Size(132, 17)
        Me.cbbasefilename.TabIndex = 9
        Me.cbbasefilename.Text = "Use Source File Name"
        Me.cbbasefilename.UseVisualStyleBackColor = True
        '
        'txtchoosen
        '
        Me.txtchoosen.Enabled = False
        Me.txtchoosen.Location = New System.Drawing.Point(76, 125)
        Me.txtchoosen.Name = "txtchoosen"
        Me.txtchoosen.Size = New System.Drawing.Size(155, 20)
        Me.txtchoosen.TabIndex = 8
        '
        'rbchoose
        '
        Me.rbchoose.AutoSize = True
        Me.rbchoose.Location = New System.Drawing.Point(9, 126)
        Me.rbchoose.Name = "rbchoose"
        Me.rbchoose.Size = New System.Drawing.Size(61, 17)
        Me.rbchoose.TabIndex = 7
        Me.rbchoose.TabStop = True
        Me.rbchoose.Text = "Choose"
        Me.rbchoose.UseVisualStyleBackColor = True
        '
        'rbsameassource
        '
        Me.rbsameassource.AutoSize = True
        Me.rbsameassource.Location = New System.Drawing.Point(9, 103)
        Me.rbsameassource.Name = "rbsameassource"
        Me.rbsameassource.Size = New System.Drawing.Size(135, 17)
        Me.rbsameassource.TabIndex = 6
        Me.rbsameassource.TabStop = True
        Me.rbsameassource.Text = "Same as Source Folder"
        Me.rbsameassource.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(129, 13)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Destination Folder Name :"
        '
        'cmdchoose
        '
        Me.cmdchoose.Enabled = False
        Me.cmdchoose.Location = New System.Drawing.Point(240, 122)
        Me.cmdchoose.Name = "cmdchoose"
        Me.cmdchoose.Size = New System.Drawing.Size(75, 23)
        Me.cmdchoose.TabIndex = 2
        Me.cmdchoose.Text = "Browse"
        Me.cmdchoose.UseVisualStyleBackColor = True
        '
        'txtoutputfilename
        '
        Me.txtoutputfilename.Location = New System.Drawing.Point(9, 52)
        Me.txtoutputfilename.Name = "txtoutputfilename"
        Me.txtoutputfilename.Size = New System.Drawing.Size(170, 20)
        Me.txtoutputfilename.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(87, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Base File Name :"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtmethod2)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.txtmethod1)
        Me.GroupBox3.Controls.Add(Me.rbmethod2)
        Me.GroupBox3.Controls.Add(Me.rbmethod1)
        Me.GroupBox3.Location = New System.Drawing.Point(11, 251)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(328, 186)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Select a Spilit Method "
        '
        'txtmethod2
        '
        Me.txtmethod2.Enabled = False
        Me.txtmethod2.Location = New System.Drawing.Point(32, 155)
        Me.txtmethod2.Name = "txtmethod2"
        Me.txtmethod2.Size = New System.Drawing.Size(277, 20)
        Me.txtmethod2.TabIndex = 7
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(285, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Note: If you give 15 as input which denotes 15th page only"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Example : 3,4,5; 6-10; 15 "
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 86)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Page range separated by comma, semicolon into new files"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(194, 31)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Pages"
        '
        'txtmethod1
        '
        Me.txtmethod1.Location = New System.Drawing.Point(94, 29)
        Me.txtmethod1.Name = "txtmethod1"
        Me.txtmethod1.Size = New System.Drawing.Size(85, 20)
        Me.txtmethod1.TabIndex = 3
        '
        'rbmethod2
        '
        Me.rbmethod2.AutoSize = True
        Me.rbmethod2.Location = New System.Drawing.Point(9, 63)
        Me.rbmethod2.Name = "rbmethod2"
        Me.rbmethod2.Size = New System.Drawing.Size(100, 17)
        Me.rbmethod2.TabIndex = 3
        Me.rbmethod2.TabStop = True
        Me.rbmethod2.Text = "By Page Range"
        Me.rbmethod2.UseVisualStyleBackColor = True
        '
        'rbmethod1
        '
        Me.rbmethod1.AutoSize = True
        Me.rbmethod1.Location = New System.Drawing.Point(9, 29)
        Me.rbmethod1.Name = "rbmethod1"
        Me.rbmethod1.Size = New System.Drawing.Size(79, 17)
        Me.rbmethod1.TabIndex = 2
        Me.rbmethod1.TabStop = True
        Me.rbmethod1.Text = "Into Files of"
        Me.rbmethod1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 113)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "About"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(115, 84)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(208, 13)
        Me.LinkLabel2.TabIndex = 24
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "https://projects.example/pdfexploiter"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(115, 67)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(94, 13)
        Me.Label20.TabIndex = 23
        Me.Label20.Text = "Project Website  : "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(115, 43)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(182, 13)
        Me.Label26.TabIndex = 3
        Me.Label26.Text = "Copyright @ 2009-14 - Sample Author"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(211, 19)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 13)
        Me.Label25.TabIndex = 3
        Me.Label25.Text = "- version 0.1 BETA"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(115, 18)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(103, 16)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "PDF Exploiter"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.pdfsplitter
        Me.PictureBox1.Location = New System.Drawing.Point(9, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 86)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'tabview
        '
        Me.tabview.Controls.Add(Me.TabPage3)
        Me.tabview.Location = New System.Drawing.Point(352, 1)
        Me.tabview.Name = "tabview"
        Me.tabview.SelectedIndex = 0
        Me.tabview.Size = New System.Drawing.Size(817, 650)
        Me.tabview.TabIndex = 3
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage3.Controls.Add(Me.wbsplit)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(809, 624)
        Me.TabPage3.TabIndex = 0
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'wbsplit
        '
        Me.wbsplit.Location = New System.Drawing.Point(1, 1)
        Me.wbsplit.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbsplit.Name = "wbsplit"
        Me.wbsplit.Size = New System.Drawing.Size(803, 617)
        Me.wbsplit.TabIndex = 2
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox1.Controls.Add(Me.cmdbrowse)
        Me.GroupBox1.Controls.Add(Me.txtinput)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(6, 135)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(328, 100)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Choose File"
        '
        'cmdbrowse
        '
        Me.cmdbrowse.Location = New System.Drawing.Point(240, 49)
        Me.cmdbrowse.Name = "cmdbrowse"
        Me.cmdbrowse.Size = New System.Drawing.Size(75, 23)
        Me.cmdbrowse.TabIndex = 2
        Me.cmdbrowse.Text = "Browse"
        Me.cmdbrowse.UseVisualStyleBackColor = True
        '
        'txtinput
        '
        Me.txtinput.Location = New System.Drawing.Point(9, 52)
        Me.txtinput.Name = "txtinput"
        Me.txtinput.Size = New System.Drawing.Size(222, 20)
        Me.txtinput.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "File Name :"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage2.Controls.Add(Me.cmdmergeexit)
        Me.TabPage2.Controls.Add(Me.gbadvancedoption)
        Me.TabPage2.Controls.Add(Me.cmdmovedown)
        Me.TabPage2.Controls.Add(Me.cmdmoveup)
        Me.TabPage2.Controls.Add(Me.cmdremoveall)
        Me.TabPage2.Controls.Add(Me.cmdremove)
        Me.TabPage2.Controls.Add(Me.cmdaddfile)
        Me.TabPage2.Controls.Add(Me.ListView1)
        Me.TabPage2.Controls.Add(Me.Tabmerge)
        Me.TabPage2.Controls.Add(Me.cmdmerge)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1171, 656)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Merge"
        '
        'cmdmergeexit
        '
        Me.cmdmergeexit.Location = New System.Drawing.Point(161, 616)
        Me.cmdmergeexit.Name = "cmdmergeexit"
        Me.cmdmergeexit.Size = New System.Drawing.Size(75, 23)
        Me.cmdmergeexit.TabIndex = 13
        Me.cmdmergeexit.Text = "Exit"
        Me.cmdmergeexit.UseVisualStyleBackColor = True
        '
        'gbadvancedoption
        '
        Me.gbadvancedoption.Controls.Add(Me.Label10)
        Me.gbadvancedoption.Controls.Add(Me.Label11)
        Me.gbadvancedoption.Controls.Add(Me.Label12)
        Me.gbadvancedoption.Controls.Add(Me.txttotalpages)
        Me.gbadvancedoption.Controls.Add(Me.txtfilename)
        Me.gbadvancedoption.Controls.Add(Me.txtmergerange)
        Me.gbadvancedoption.Controls.Add(Me.rbpagerange)
        Me.gbadvancedoption.Controls.Add(Me.rballpages)
        Me.gbadvancedoption.Enabled = False
        Me.gbadvancedoption.Location = New System.Drawing.Point(9, 377)
        Me.gbadvancedoption.Name = "gbadvancedoption"
        Me.gbadvancedoption.Size = New System.Drawing.Size(328, 230)
        Me.gbadvancedoption.TabIndex = 12
        Me.gbadvancedoption.TabStop = False
        Me.gbadvancedoption.Text = " Advanced Options "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(30, 175)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(285, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Note: If you give 15 as input which denotes 15th page only"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(30, 154)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(125, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Example : 3,4,5-10,15-17"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(30, 133)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(166, 13)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "Page range separated by comma."
        '
        'txttotalpages
        '
        Me.txttotalpages.AutoSize = True
        Me.txttotalpages.Location = New System.Drawing.Point(13, 51)
        Me.txttotalpages.Name = "txttotalpages"
        Me.txttotalpages.Size = New System.Drawing.Size(70, 13)
        Me.txttotalpages.TabIndex = 8
        Me.txttotalpages.Text = "Total Pages :"
        '
        'txtfilename
        '
        Me.txtfilename.AutoSize = True
        Me.txtfilename.Location = New System.Drawing.Point(13, 26)
        Me.txtfilename.Name = "txtfilename"
        Me.txtfilename.Size = New System.Drawing.Size(55, 13)
        Me.txtfilename.TabIndex = 2
        Me.txtfilename.Text = "Filename :"
        '
        'txtmergerange
        '
        Me.txtmergerange.Enabled = False
        Me.txtmergerange.Location = New System.Drawing.Point(33, 198)
        Me.txtmergerange.Name = "txtmergerange"
        Me.txtmergerange.Size = New System.Drawing.Size(277, 20)
        Me.txtmergerange.TabIndex = 3
        '
        'rbpagerange
        '
        Me.rbpagerange.AutoSize = True
        Me.rbpagerange.Location = New System.Drawing.Point(14, 104)
        Me.rbpagerange.Name = "rbpagerange"
        Me.rbpagerange.Size = New System.Drawing.Size(100, 17)
        Me.rbpagerange.TabIndex = 3
        Me.rbpagerange.TabStop = True
        Me.rbpagerange.Text = "By Page Range"
        Me.rbpagerange.UseVisualStyleBackColor = True
        '
        'rballpages
        '
        Me.rballpages.AutoSize = True
        Me.rballpages.Checked = True
        Me.rballpages.Location = New System.Drawing.Point(14, 78)
        Me.rballpages.Name = "rballpages"
        Me.rballpages.Size = New System.Drawing.Size(69, 17)
        Me.rballpages.TabIndex = 2
        Me.rballpages.TabStop = True
        Me.rballpages.Text = "All Pages"
        Me.rballpages.UseVisualStyleBackColor = True
        '
        'cmdmovedown
        '
        Me.cmdmovedown.Location = New System.Drawing.Point(173, 337)
        Me.cmdmovedown.Name = "cmdmovedown"
        Me.cmdmovedown.Size = New System.Drawing.Size(75, 23)
        Me.cmdmovedown.TabIndex = 11
        Me.cmdmovedown.Text = "Move Down"
        Me.cmdmovedown.UseVisualStyleBackColor = True
        '
        'cmdmoveup
        '
        Me.cmdmoveup.Location = New System.Drawing.Point(92, 337)
        Me.cmdmoveup.Name = "cmdmoveup"
        Me.cmdmoveup.Size = New System.Drawing.Size(75, 23)
        Me.cmdmoveup.TabIndex = 10
        Me.cmdmoveup.Text = "Move Up"
        Me.cmdmoveup.UseVisualStyleBackColor = True
        '
        'cmdremoveall
        '
        Me.cmdremoveall.Location = New System.Drawing.Point(209, 15)
        Me.cmdremoveall.Name = "cmdremoveall"
        Me.cmdremoveall.Size = New System.Drawing.Size(75, 23)
        Me.cmdremoveall.TabIndex = 9
        Me.cmdremoveall.Text = "Remove All"
        Me.cmdremoveall.UseVisualStyleBackColor = True
        '
        'cmdremove
        '
        Me.cmdremove.Location = New System.Drawing.Point(128, 15)
        Me.cmdremove.Name = "cmdremove"
        Me.cmdremove.Size = New System.Drawing.Size(75, 23)
        Me.cmdremove.TabIndex = 8
        Me.cmdremove.Text = "Remove"
        Me.cmdremove.UseVisualStyleBackColor = True
        '
        'cmdaddfile
        '
        Me.cmdaddfile.Location = New System.Drawing.Point(47, 15)
        Me.cmdaddfile.Name = "cmdaddfile"
        Me.cmdaddfile.Size = New System.Drawing.Size(75, 23)
        Me.cmdaddfile.TabIndex = 7
        Me.cmdaddfile.Text = "Add File"
        Me.cmdaddfile.UseVisualStyleBackColor = True
        '
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.Location = New System.Drawing.Point(6, 44)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(331, 287)
        Me.ListView1.TabIndex = 5
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'Tabmerge
        '
        Me.Tabmerge.Controls.Add(Me.TabPage4)
        Me.Tabmerge.Location = New System.Drawing.Point(344, 1)
        Me.Tabmerge.Name = "Tabmerge"
        Me.Tabmerge.SelectedIndex = 0
        Me.Tabmerge.Size = New System.Drawing.Size(817, 650)
        Me.Tabmerge.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.Transparent
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage4.Controls.Add(Me.WebBrowser2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(809, 624)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(6, 1)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(798, 613)
        Me.WebBrowser2.TabIndex = 2
        '
        'cmdmerge
        '
        Me.cmdmerge.Location = New System.Drawing.Point(80, 616)
        Me.cmdmerge.Name = "cmdmerge"
        Me.cmdmerge.Size = New System.Drawing.Size(75, 23)
        Me.cmdmerge.TabIndex = 1
        Me.cmdmerge.Text = "Merge"
        Me.cmdmerge.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage5.Controls.Add(Me.GroupBox8)
        Me.TabPage5.Controls.Add(Me.cmdexitencrypt)
        Me.TabPage5.Controls.Add(Me.cmdencrypt)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Controls.Add(Me.Tabencrypt)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1171, 656)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Encrypt"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.rb128bit)
        Me.GroupBox8.Controls.Add(Me.rb40bit)
        Me.GroupBox8.Location = New System.Drawing.Point(10, 152)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(328, 95)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = " Encrypt Algorithm "
        '
        'rb128bit
        '
        Me.rb128bit.AutoSize = True
        Me.rb128bit.Checked = True
        Me.rb128bit.Location = New System.Drawing.Point(69, 61)
        Me.rb128bit.Name = "rb128bit"
        Me.rb128bit.Size = New System.Drawing.Size(143, 17)
        Me.rb128bit.TabIndex = 1
        Me.rb128bit.TabStop = True
        Me.rb128bit.Text = "128 Bit Encrypt Algorithm"
        Me.rb128bit.UseVisualStyleBackColor = True
        '
        'rb40bit
        '
        Me.rb40bit.AutoSize = True
        Me.rb40bit.Location = New System.Drawing.Point(69, 29)
        Me.rb40bit.Name = "rb40bit"
        Me.rb40bit.Size = New System.Drawing.Size(137, 17)
        Me.rb40bit.TabIndex = 0
        Me.rb40bit.Text = "40 Bit Encrypt Algorithm"
        Me.rb40bit.UseVisualStyleBackColor = True
        '
        'cmdexitencrypt
        '
        Me.cmdexitencrypt.Location = New System.Drawing.Point(160, 601)
        Me.cmdexitencrypt.Name = "cmdexitencrypt"
        Me.cmdexitencrypt.Size = New System.Drawing.Size(94, 23)
        Me.cmdexitencrypt.TabIndex = 13
        Me.cmdexitencrypt.Text = "Exit"
        Me.cmdexitencrypt.UseVisualStyleBackColor = True
        '
        'cmdencrypt
        '
        Me.cmdencrypt.Location = New System.Drawing.Point(60, 601)
        Me.cmdencrypt.Name = "cmdencrypt"
        Me.cmdencrypt.Size = New System.Drawing.Size(94, 23)
        Me.cmdencrypt.TabIndex = 12
        Me.cmdencrypt.Text = "Encrypt"
        Me.cmdencrypt.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.txtsaveasencrypt)
        Me.GroupBox7.Controls.Add(Me.cmdsaveencrypt)
        Me.GroupBox7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox7.Location = New System.Drawing.Point(10, 469)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(328, 108)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = " Select Destination and File Name"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 33)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Save As :"
        '
        'txtsaveasencrypt
        '
        Me.txtsaveasencrypt.Location = New System.Drawing.Point(9, 62)
        Me.txtsaveasencrypt.Name = "txtsaveasencrypt"
        Me.txtsaveasencrypt.Size = New System.Drawing.Size(222, 20)
        Me.txtsaveasencrypt.TabIndex = 8
        '
        'cmdsaveencrypt
        '
        Me.cmdsaveencrypt.Location = New System.Drawing.Point(240, 60)
        Me.cmdsaveencrypt.Name = "cmdsaveencrypt"
        Me.cmdsaveencrypt.Size = New System.Drawing.Size(75, 23)
        Me.cmdsaveencrypt.TabIndex = 2
        Me.cmdsaveencrypt.Text = "Browse"
        Me.cmdsaveencrypt.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox6.Controls.Add(Me.txtuserpassencrypt)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.txtownerpassencrypt)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox6.Location = New System.Drawing.Point(10, 276)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(328, 160)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = " Security "
        '
        'txtuserpassencrypt
        '
        Me.txtuserpassencrypt.Location = New System.Drawing.Point(9, 120)
        Me.txtuserpassencrypt.Name = "txtuserpassencrypt"
        Me.txtuserpassencrypt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtuserpassencrypt.Size = New System.Drawing.Size(222, 20)
        Me.txtuserpassencrypt.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(6, 94)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(287, 13)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "User Password : [ It prompt the password to open the PDF ]"
        '
        'txtownerpassencrypt
        '
        Me.txtownerpassencrypt.Location = New System.Drawing.Point(9, 55)
        Me.txtownerpassencrypt.Name = "txtownerpassencrypt"
        Me.txtownerpassencrypt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtownerpassencrypt.Size = New System.Drawing.Size(222, 20)
        Me.txtownerpassencrypt.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 29)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(314, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Owner Password : [ It restricts the modification, but allow to read ]"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox5.Controls.Add(Me.cmdbrowseencrypt)
        Me.GroupBox5.Controls.Add(Me.txtinputencrypt)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox5.Location = New System.Drawing.Point(10, 28)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(328, 100)
        Me.GroupBox5.TabIndex = 5
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Choose File"
        '
        'cmdbrowseencrypt
        '
        Me.cmdbrowseencrypt.Location = New System.Drawing.Point(240, 49)
        Me.cmdbrowseencrypt.Name = "cmdbrowseencrypt"
        Me.cmdbrowseencrypt.Size = New System.Drawing.Size(75, 23)
        Me.cmdbrowseencrypt.TabIndex = 2
        Me.cmdbrowseencrypt.Text = "Browse"
        Me.cmdbrowseencrypt.UseVisualStyleBackColor = True
        '
        'txtinputencrypt
        '
        Me.txtinputencrypt.Location = New System.Drawing.Point(9, 52)
        Me.txtinputencrypt.Name = "txtinputencrypt"
        Me.txtinputencrypt.Size = New System.Drawing.Size(222, 20)
        Me.txtinputencrypt.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "File Name :"
        '
        'Tabencrypt
        '
        Me.Tabencrypt.Controls.Add(Me.TabPage6)
        Me.Tabencrypt.Location = New System.Drawing.Point(348, 3)
        Me.Tabencrypt.Name = "Tabencrypt"
        Me.Tabencrypt.SelectedIndex = 0
        Me.Tabencrypt.Size = New System.Drawing.Size(817, 650)
        Me.Tabencrypt.TabIndex = 4
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.Transparent
        Me.TabPage6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage6.Controls.Add(Me.wbencrypt)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(809, 624)
        Me.TabPage6.TabIndex = 0
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'wbencrypt
        '
        Me.wbencrypt.Location = New System.Drawing.Point(1, 1)
        Me.wbencrypt.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbencrypt.Name = "wbencrypt"
        Me.wbencrypt.Size = New System.Drawing.Size(803, 617)
        Me.wbencrypt.TabIndex = 2
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage7.Controls.Add(Me.GroupBox12)
        Me.TabPage7.Controls.Add(Me.cmdexitdecrypt)
        Me.TabPage7.Controls.Add(Me.cmddecrypt)
        Me.TabPage7.Controls.Add(Me.GroupBox9)
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        Me.TabPage7.Controls.Add(Me.GroupBox11)
        Me.TabPage7.Controls.Add(Me.Tabdecrypt)
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1171, 656)
        Me.TabPage7.TabIndex = 3
        Me.TabPage7.Text = "Decrypt"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.LinkLabel1)
        Me.GroupBox12.Controls.Add(Me.Label17)
        Me.GroupBox12.Controls.Add(Me.Label27)
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Controls.Add(Me.Label29)
        Me.GroupBox12.Controls.Add(Me.PictureBox2)
        Me.GroupBox12.Location = New System.Drawing.Point(6, 11)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(328, 113)
        Me.GroupBox12.TabIndex = 20
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "About"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(115, 84)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(208, 13)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "https://projects.example/pdfexploiter"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(115, 67)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(94, 13)
        Me.Label17.TabIndex = 23
        Me.Label17.Text = "Project Website  : "
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(115, 43)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(182, 13)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "Copyright @ 2009-14 - Sample Author"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(211, 19)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(96, 13)
        Me.Label28.TabIndex = 3
        Me.Label28.Text = "- version 0.1 BETA"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(115, 18)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(103, 16)
        Me.Label29.TabIndex = 3
        Me.Label29.Text = "PDF Exploiter"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.pdfsplitter
        Me.PictureBox2.Location = New System.Drawing.Point(9, 18)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 86)
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'cmdexitdecrypt
        '
        Me.cmdexitdecrypt.Location = New System.Drawing.Point(158, 610)
        Me.cmdexitdecrypt.Name = "cmdexitdecrypt"
        Me.cmdexitdecrypt.Size = New System.Drawing.Size(94, 23)
        Me.cmdexitdecrypt.TabIndex = 19
        Me.cmdexitdecrypt.Text = "Exit"
        Me.cmdexitdecrypt.UseVisualStyleBackColor = True
        '
        'cmddecrypt
        '
        Me.cmddecrypt.Location = New System.Drawing.Point(58, 610)
        Me.cmddecrypt.Name = "cmddecrypt"
        Me.cmddecrypt.Size = New System.Drawing.Size(94, 23)
        Me.cmddecrypt.TabIndex = 18
        Me.cmddecrypt.Text = "Decrypt"
        Me.cmddecrypt.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label16)
        Me.GroupBox9.Controls.Add(Me.txtsaveasdecrypt)
        Me.GroupBox9.Controls.Add(Me.cmdsaveasdecrypt)
        Me.GroupBox9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox9.Location = New System.Drawing.Point(8, 481)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(328, 108)
        Me.GroupBox9.TabIndex = 17
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = " Select Destination and File Name"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 33)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(53, 13)
        Me.Label16.TabIndex = 3
        Me.Label16.Text = "Save As :"
        '
        'txtsaveasdecrypt
        '
        Me.txtsaveasdecrypt.Location = New System.Drawing.Point(9, 62)
        Me.txtsaveasdecrypt.Name = "txtsaveasdecrypt"
        Me.txtsaveasdecrypt.Size = New System.Drawing.Size(222, 20)
        Me.txtsaveasdecrypt.TabIndex = 8
        '
        'cmdsaveasdecrypt
        '
        Me.cmdsaveasdecrypt.Location = New System.Drawing.Point(240, 60)
        Me.cmdsaveasdecrypt.Name = "cmdsaveasdecrypt"
        Me.cmdsaveasdecrypt.Size = New System.Drawing.Size(75, 23)
        Me.cmdsaveasdecrypt.TabIndex = 2
        Me.cmdsaveasdecrypt.Text = "Browse"
        Me.cmdsaveasdecrypt.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox10.Controls.Add(Me.Label23)
        Me.GroupBox10.Controls.Add(Me.Label22)
        Me.GroupBox10.Controls.Add(Me.Label21)
        Me.GroupBox10.Controls.Add(Me.txtownerpassdecrypt)
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox10.Location = New System.Drawing.Point(8, 245)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(328, 218)
        Me.GroupBox10.TabIndex = 16
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = " Security "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(38, 175)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(163, 13)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "enter the user password, instead."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(38, 152)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(215, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Password If it has no owner password, then "
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 130)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(286, 13)
        Me.Label21.TabIndex = 4
        Me.Label21.Text = "Note : If PDF is encrypted, and you must supply the Owner "
        '
        'txtownerpassdecrypt
        '
        Me.txtownerpassdecrypt.Location = New System.Drawing.Point(9, 73)
        Me.txtownerpassdecrypt.Name = "txtownerpassdecrypt"
        Me.txtownerpassdecrypt.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtownerpassdecrypt.Size = New System.Drawing.Size(306, 20)
        Me.txtownerpassdecrypt.TabIndex = 1
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 47)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(175, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Owner Password / User Password :"
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox11.Controls.Add(Me.txtinputdecrypt)
        Me.GroupBox11.Controls.Add(Me.cmdbrowsedecrypt)
        Me.GroupBox11.Controls.Add(Me.Label19)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox11.Location = New System.Drawing.Point(8, 130)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(328, 100)
        Me.GroupBox11.TabIndex = 15
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Choose Encrypted File"
        '
        'txtinputdecrypt
        '
        Me.txtinputdecrypt.Location = New System.Drawing.Point(9, 52)
        Me.txtinputdecrypt.Name = "txtinputdecrypt"
        Me.txtinputdecrypt.Size = New System.Drawing.Size(222, 20)
        Me.txtinputdecrypt.TabIndex = 1
        '
        'cmdbrowsedecrypt
        '
        Me.cmdbrowsedecrypt.Location = New System.Drawing.Point(240, 49)
        Me.cmdbrowsedecrypt.Name = "cmdbrowsedecrypt"
        Me.cmdbrowsedecrypt.Size = New System.Drawing.Size(75, 23)
        Me.cmdbrowsedecrypt.TabIndex = 2
        Me.cmdbrowsedecrypt.Text = "Browse"
        Me.cmdbrowsedecrypt.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(6, 26)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "File Name :"
        '
        'Tabdecrypt
        '
        Me.Tabdecrypt.Controls.Add(Me.TabPage8)
        Me.Tabdecrypt.Location = New System.Drawing.Point(346, 3)
        Me.Tabdecrypt.Name = "Tabdecrypt"
        Me.Tabdecrypt.SelectedIndex = 0
        Me.Tabdecrypt.Size = New System.Drawing.Size(817, 650)
        Me.Tabdecrypt.TabIndex = 14
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.Transparent
        Me.TabPage8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage8.Controls.Add(Me.wbdecrypt)
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(809, 624)
        Me.TabPage8.TabIndex = 0
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'wbdecrypt
        '
        Me.wbdecrypt.Location = New System.Drawing.Point(-6, -2)
        Me.wbdecrypt.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbdecrypt.Name = "wbdecrypt"
        Me.wbdecrypt.Size = New System.Drawing.Size(803, 617)
        Me.wbdecrypt.TabIndex = 2
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TabPage9.Controls.Add(Me.GroupBox15)
        Me.TabPage9.Controls.Add(Me.cmdwatermarkexit)
        Me.TabPage9.Controls.Add(Me.cmdapplywatermark)
        Me.TabPage9.Controls.Add(Me.GroupBox13)
        Me.TabPage9.Controls.Add(Me.GroupBox14)
        Me.TabPage9.Controls.Add(Me.tbwatermark)
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1171, 656)
        Me.TabPage9.TabIndex = 4
        Me.TabPage9.Text = "Water Mark"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.gbpdfwatermark)
        Me.GroupBox15.Controls.Add(Me.rbpdfwatermark)
        Me.GroupBox15.Controls.Add(Me.gbimagewatermark)
        Me.GroupBox15.Controls.Add(Me.rbimagewatermark)
        Me.GroupBox15.Controls.Add(Me.rbtextwatermark)
        Me.GroupBox15.Location = New System.Drawing.Point(8, 134)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(330, 358)
        Me.GroupBox15.TabIndex = 19
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = " WaterMark Type "
        '
        'gbpdfwatermark
        '
        Me.gbpdfwatermark.Controls.Add(Me.cmdpdfpreview)
        Me.gbpdfwatermark.Controls.Add(Me.rbAppstamppdf)
        Me.gbpdfwatermark.Controls.Add(Me.rbAppbackpdf)
        Me.gbpdfwatermark.Controls.Add(Me.txtinputpdf)
        Me.gbpdfwatermark.Controls.Add(Me.cmdbrowsepdf)
        Me.gbpdfwatermark.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbpdfwatermark.Location = New System.Drawing.Point(25, 50)
        Me.gbpdfwatermark.Name = "gbpdfwatermark"
        Me.gbpdfwatermark.Size = New System.Drawing.Size(290, 107)
        Me.gbpdfwatermark.TabIndex = 21
        Me.gbpdfwatermark.TabStop = False
        Me.gbpdfwatermark.Text = " Input as PDF"
        '
        'cmdpdfpreview
        '
        Me.cmdpdfpreview.Location = New System.Drawing.Point(211, 72)
        Me.cmdpdfpreview.Name = "cmdpdfpreview"
        Me.cmdpdfpreview.Size = New System.Drawing.Size(75, 23)
        Me.cmdpdfpreview.TabIndex = 22
        Me.cmdpdfpreview.Text = "Preview"
        Me.cmdpdfpreview.UseVisualStyleBackColor = True
        '
        'rbAppstamppdf
        '
        Me.rbAppstamppdf.AutoSize = True
        Me.rbAppstamppdf.Location = New System.Drawing.Point(45, 78)
        Me.rbAppstamppdf.Name = "rbAppstamppdf"
        Me.rbAppstamppdf.Size = New System.Drawing.Size(98, 17)
        Me.rbAppstamppdf.TabIndex = 21
        Me.rbAppstamppdf.Text = "Apply as Stamp"
        Me.rbAppstamppdf.UseVisualStyleBackColor = True
        '
        'rbAppbackpdf
        '
        Me.rbAppbackpdf.AutoSize = True
        Me.rbAppbackpdf.Checked = True
        Me.rbAppbackpdf.Location = New System.Drawing.Point(45, 55)
        Me.rbAppbackpdf.Name = "rbAppbackpdf"
        Me.rbAppbackpdf.Size = New System.Drawing.Size(126, 17)
        Me.rbAppbackpdf.TabIndex = 20
        Me.rbAppbackpdf.TabStop = True
        Me.rbAppbackpdf.Text = "Apply as Background"
        Me.rbAppbackpdf.UseVisualStyleBackColor = True
        '
        'txtinputpdf
        '
        Me.txtinputpdf.Location = New System.Drawing.Point(6, 25)
        Me.txtinputpdf.Name = "txtinputpdf"
        Me.txtinputpdf.Size = New System.Drawing.Size(199, 20)
        Me.txtinputpdf.TabIndex = 15
        '
        'cmdbrowsepdf
        '
        Me.cmdbrowsepdf.Location = New System.Drawing.Point(211, 23)
        Me.cmdbrowsepdf.Name = "cmdbrowsepdf"
        Me.cmdbrowsepdf.Size = New System.Drawing.Size(75, 23)
        Me.cmdbrowsepdf.TabIndex = 15
        Me.cmdbrowsepdf.Text = "Browse"
        Me.cmdbrowsepdf.UseVisualStyleBackColor = True
        '
        'rbpdfwatermark
        '
        Me.rbpdfwatermark.AutoSize = True
        Me.rbpdfwatermark.Checked = True
        Me.rbpdfwatermark.Location = New System.Drawing.Point(11, 28)
        Me.rbpdfwatermark.Name = "rbpdfwatermark"
        Me.rbpdfwatermark.Size = New System.Drawing.Size(46, 17)
        Me.rbpdfwatermark.TabIndex = 20
        Me.rbpdfwatermark.TabStop = True
        Me.rbpdfwatermark.Text = "PDF"
        Me.rbpdfwatermark.UseVisualStyleBackColor = True
        '
        'gbimagewatermark
        '
        Me.gbimagewatermark.Controls.Add(Me.cmdimagepreview)
        Me.gbimagewatermark.Controls.Add(Me.rbAppstampimage)
        Me.gbimagewatermark.Controls.Add(Me.rbAppbackimage)
        Me.gbimagewatermark.Controls.Add(Me.txtinputimage)
        Me.gbimagewatermark.Controls.Add(Me.cmdbrowseimage)
        Me.gbimagewatermark.Enabled = False
        Me.gbimagewatermark.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.gbimagewatermark.Location = New System.Drawing.Point(26, 234)
        Me.gbimagewatermark.Name = "gbimagewatermark"
        Me.gbimagewatermark.Size = New System.Drawing.Size(289, 107)
        Me.gbimagewatermark.TabIndex = 19
        Me.gbimagewatermark.TabStop = False
        Me.gbimagewatermark.Text = " Input as Image"
        '
        'cmdimagepreview
        '
        Me.cmdimagepreview.Location = New System.Drawing.Point(210, 72)
        Me.cmdimagepreview.Name = "cmdimagepreview"
        Me.cmdimagepreview.Size = New System.Drawing.Size(75, 23)
        Me.cmdimagepreview.TabIndex = 23
        Me.cmdimagepreview.Text = "Preview"
        Me.cmdimagepreview.UseVisualStyleBackColor = True
        '
        'rbAppstampimage
        '
        Me.rbAppstampimage.AutoSize = True
        Me.rbAppstampimage.Location = New System.Drawing.Point(45, 78)
        Me.rbAppstampimage.Name = "rbAppstampimage"
        Me.rbAppstampimage.Size = New System.Drawing.Size(98, 17)
        Me.rbAppstampimage.TabIndex = 21
        Me.rbAppstampimage.Text = "Apply as Stamp"
        Me.rbAppstampimage.UseVisualStyleBackColor = True
        '
        'rbAppbackimage
        '
        Me.rbAppbackimage.AutoSize = True
        Me.rbAppbackimage.Checked = True
        Me.rbAppbackimage.Location = New System.Drawing.Point(45, 55)
        Me.rbAppbackimage.Name = "rbAppbackimage"
        Me.rbAppbackimage.Size = New System.Drawing.Size(126, 17)
        Me.rbAppbackimage.TabIndex = 20
        Me.rbAppbackimage.TabStop = True
        Me.rbAppbackimage.Text = "Apply as Background"
        Me.rbAppbackimage.UseVisualStyleBackColor = True
        '
        'txtinputimage
        '
        Me.txtinputimage.Location = New System.Drawing.Point(6, 25)
        Me.txtinputimage.Name = "txtinputimage"
        Me.txtinputimage.Size = New System.Drawing.Size(198, 20)
        Me.txtinputimage.TabIndex = 15
        '
        'cmdbrowseimage
        '
        Me.cmdbrowseimage.Location = New System.Drawing.Point(210, 25)
        Me.cmdbrowseimage.Name = "cmdbrowseimage"
        Me.cmdbrowseimage.Size = New System.Drawing.Size(75, 23)
        Me.cmdbrowseimage.TabIndex = 15
        Me.cmdbrowseimage.Text = "Browse"
        Me.cmdbrowseimage.UseVisualStyleBackColor = True
        '
        'rbimagewatermark
        '
        Me.rbimagewatermark.AutoSize = True
        Me.rbimagewatermark.Location = New System.Drawing.Point(11, 210)
        Me.rbimagewatermark.Name = "rbimagewatermark"
        Me.rbimagewatermark.Size = New System.Drawing.Size(54, 17)
        Me.rbimagewatermark.TabIndex = 1
        Me.rbimagewatermark.Text = "Image"
        Me.rbimagewatermark.UseVisualStyleBackColor = True
        '
        'rbtextwatermark
        '
        Me.rbtextwatermark.AutoSize = True
        Me.rbtextwatermark.Location = New System.Drawing.Point(11, 179)
        Me.rbtextwatermark.Name = "rbtextwatermark"
        Me.rbtextwatermark.Size = New System.Drawing.Size(46, 17)
        Me.rbtextwatermark.TabIndex = 0
        Me.rbtextwatermark.Text = "Text"
        Me.rbtextwatermark.UseVisualStyleBackColor = True
        '
        'cmdwatermarkexit
        '
        Me.cmdwatermarkexit.Location = New System.Drawing.Point(174, 618)
        Me.cmdwatermarkexit.Name = "cmdwatermarkexit"
        Me.cmdwatermarkexit.Size = New System.Drawing.Size(94, 23)
        Me.cmdwatermarkexit.TabIndex = 18
        Me.cmdwatermarkexit.Text = "Exit"
        Me.cmdwatermarkexit.UseVisualStyleBackColor = True
        '
        'cmdapplywatermark
        '
        Me.cmdapplywatermark.Location = New System.Drawing.Point(60, 618)
        Me.cmdapplywatermark.Name = "cmdapplywatermark"
        Me.cmdapplywatermark.Size = New System.Drawing.Size(108, 23)
        Me.cmdapplywatermark.TabIndex = 17
        Me.cmdapplywatermark.Text = "Apply Water Mark"
        Me.cmdapplywatermark.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label2)
        Me.GroupBox13.Controls.Add(Me.txtsaveaswatermark)
        Me.GroupBox13.Controls.Add(Me.cmdwatermarksaveas)
        Me.GroupBox13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox13.Location = New System.Drawing.Point(10, 504)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(328, 103)
        Me.GroupBox13.TabIndex = 16
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = " Select Destination and File Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Save As :"
        '
        'txtsaveaswatermark
        '
        Me.txtsaveaswatermark.Location = New System.Drawing.Point(9, 59)
        Me.txtsaveaswatermark.Name = "txtsaveaswatermark"
        Me.txtsaveaswatermark.Size = New System.Drawing.Size(222, 20)
        Me.txtsaveaswatermark.TabIndex = 8
        '
        'cmdwatermarksaveas
        '
        Me.cmdwatermarksaveas.Location = New System.Drawing.Point(240, 57)
        Me.cmdwatermarksaveas.Name = "cmdwatermarksaveas"
        Me.cmdwatermarksaveas.Size = New System.Drawing.Size(75, 23)
        Me.cmdwatermarksaveas.TabIndex = 2
        Me.cmdwatermarksaveas.Text = "Browse"
        Me.cmdwatermarksaveas.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.GroupBox14.Controls.Add(Me.cmdwatermarkbrowse)
        Me.GroupBox14.Controls.Add(Me.txtwatermarkinput)
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox14.Location = New System.Drawing.Point(8, 21)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(328, 100)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Choose File"
        '
        'cmdwatermarkbrowse
        '
        Me.cmdwatermarkbrowse.Location = New System.Drawing.Point(240, 49)
        Me.cmdwatermarkbrowse.Name = "cmdwatermarkbrowse"
        Me.cmdwatermarkbrowse.Size = New System.Drawing.Size(75, 23)
        Me.cmdwatermarkbrowse.TabIndex = 2
        Me.cmdwatermarkbrowse.Text = "Browse"
        Me.cmdwatermarkbrowse.UseVisualStyleBackColor = True
        '
        'txtwatermarkinput
        '
        Me.txtwatermarkinput.Location = New System.Drawing.Point(9, 52)
        Me.txtwatermarkinput.Name = "txtwatermarkinput"
        Me.txtwatermarkinput.Size = New System.Drawing.Size(222, 20)
        Me.txtwatermarkinput.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(6, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(60, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "File Name :"
        '
        'tbwatermark
        '
        Me.tbwatermark.Controls.Add(Me.TabPage10)
        Me.tbwatermark.Location = New System.Drawing.Point(346, 3)
        Me.tbwatermark.Name = "tbwatermark"
        Me.tbwatermark.SelectedIndex = 0
        Me.tbwatermark.Size = New System.Drawing.Size(817, 650)
        Me.tbwatermark.TabIndex = 14
        '
        'TabPage10
        '
        Me.TabPage10.BackColor = System.Drawing.Color.Transparent
        Me.TabPage10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPage10.Controls.Add(Me.Axwatermark)
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(809, 624)
        Me.TabPage10.TabIndex = 0
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'Axwatermark
        '
        Me.Axwatermark.Enabled = True
        Me.Axwatermark.Location = New System.Drawing.Point(1, 1)
        Me.Axwatermark.Name = "Axwatermark"
        Me.Axwatermark.OcxState = CType(resources.GetObject("Axwatermark.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Axwatermark.Size = New System.Drawing.Size(806, 618)
        Me.Axwatermark.TabIndex = 22
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 709)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PDF Exploiter"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabview.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.gbadvancedoption.ResumeLayout(False)
        Me.gbadvancedoption.PerformLayout()
        Me.Tabmerge.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Tabencrypt.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.Tabdecrypt.ResumeLayout(False)
        Me.TabPage8.ResumeLayout(False)
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.gbpdfwatermark.ResumeLayout(False)
        Me.gbpdfwatermark.PerformLayout()
        Me.gbimagewatermark.ResumeLayout(False)
        Me.gbimagewatermark.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.tbwatermark.ResumeLayout(False)
        Me.TabPage10.ResumeLayout(False)
        CType(Me.Axwatermark, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MergeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EncryptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DecryptToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaterMarkToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents cmdexit As System.Windows.Forms.Button
    Friend WithEvents cmdsplit As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cbbasefilename As System.Windows.Forms.CheckBox
    Friend WithEvents txtchoosen As System.Windows.Forms.TextBox
    Friend WithEvents rbchoose As System.Windows.Forms.RadioButton
    Friend WithEvents rbsameassource As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmdchoose As System.Windows.Forms.Button
    Friend WithEvents txtoutputfilename As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtmethod2 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtmethod1 As System.Windows.Forms.TextBox
    Friend WithEvents rbmethod2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbmethod1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tabview As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents wbsplit As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdbrowse As System.Windows.Forms.Button
    Friend WithEvents txtinput As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cmdmergeexit As System.Windows.Forms.Button
    Friend WithEvents gbadvancedoption As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txttotalpages As System.Windows.Forms.Label
    Friend WithEvents txtfilename As System.Windows.Forms.Label
    Friend WithEvents txtmergerange As System.Windows.Forms.TextBox
    Friend WithEvents rbpagerange As System.Windows.Forms.RadioButton
    Friend WithEvents rballpages As System.Windows.Forms.RadioButton
    Friend WithEvents cmdmovedown As System.Windows.Forms.Button
    Friend WithEvents cmdmoveup As System.Windows.Forms.Button
    Friend WithEvents cmdremoveall As System.Windows.Forms.Button
    Friend WithEvents cmdremove As System.Windows.Forms.Button
    Friend WithEvents cmdaddfile As System.Windows.Forms.Button
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Tabmerge As System.Windows.Forms.TabControl
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmdmerge As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents rb128bit As System.Windows.Forms.RadioButton
    Friend WithEvents rb40bit As System.Windows.Forms.RadioButton
    Friend WithEvents cmdexitencrypt As System.Windows.Forms.Button
    Friend WithEvents cmdencrypt As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtsaveasencrypt As System.Windows.Forms.TextBox
    Friend WithEvents cmdsaveencrypt As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtuserpassencrypt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtownerpassencrypt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdbrowseencrypt As System.Windows.Forms.Button
    Friend WithEvents txtinputencrypt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Tabencrypt As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents wbencrypt As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdexitdecrypt As System.Windows.Forms.Button
    Friend WithEvents cmddecrypt As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtsaveasdecrypt As System.Windows.Forms.TextBox
    Friend WithEvents cmdsaveasdecrypt As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txtownerpassdecrypt As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents txtinputdecrypt As System.Windows.Forms.TextBox
    Friend WithEvents cmdbrowsedecrypt As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Tabdecrypt As System.Windows.Forms.TabControl
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents wbdecrypt As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents gbpdfwatermark As System.Windows.Forms.GroupBox
    Friend WithEvents cmdpdfpreview As System.Windows.Forms.Button
    Friend WithEvents rbAppstamppdf As System.Windows.Forms.RadioButton
    Friend WithEvents cmdbrowsepdf As System.Windows.Forms.Button
    Friend WithEvents gbimagewatermark As System.Windows.Forms.GroupBox
    Friend WithEvents cmdimagepreview As System.Windows.Forms.Button
    Friend WithEvents rbAppstampimage As System.Windows.Forms.RadioButton
    Friend WithEvents cmdbrowseimage As System.Windows.Forms.Button
    Friend WithEvents rbtextwatermark As System.Windows.Forms.RadioButton
    Friend WithEvents cmdwatermarkexit As System.Windows.Forms.Button
    Friend WithEvents cmdapplywatermark As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdwatermarksaveas As System.Windows.Forms.Button
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdwatermarkbrowse As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents tbwatermark As System.Windows.Forms.TabControl
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
