<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WATERMARK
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WATERMARK))
        Me.FORMAT_TOOL = New System.Windows.Forms.ToolStrip()
        Me.tsfontname = New System.Windows.Forms.ToolStripComboBox()
        Me.tsfontsize = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BOLD_BUTTON = New System.Windows.Forms.ToolStripButton()
        Me.ITALIC_BUTTON = New System.Windows.Forms.ToolStripButton()
        Me.UNDERLINE_BUTTON = New System.Windows.Forms.ToolStripButton()
        Me.FONT_COLOR_BUTTON = New System.Windows.Forms.ToolStripButton()
        Me.FONT_COLOR_TOOL = New System.Windows.Forms.ColorDialog()
        Me.HIGHLIGHT_COLOR_TOOL = New System.Windows.Forms.ColorDialog()
        Me.txtwatermark = New System.Windows.Forms.RichTextBox()
        Me.cmdcancel = New System.Windows.Forms.Button()
        Me.cmdapply = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdpreview = New System.Windows.Forms.Button()
        Me.rbtransparentpath = New System.Windows.Forms.RadioButton()
        Me.rboutlinepath = New System.Windows.Forms.RadioButton()
        Me.rbsolidpath = New System.Windows.Forms.RadioButton()
        Me.AxAcroPDF1 = New AxAcroPDFLib.AxAcroPDF()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FORMAT_TOOL.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'FORMAT_TOOL
        '
        Me.FORMAT_TOOL.BackColor = System.Drawing.SystemColors.Control
        Me.FORMAT_TOOL.Dock = System.Windows.Forms.DockStyle.None
        Me.FORMAT_TOOL.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsfontname, Me.tsfontsize, Me.ToolStripSeparator1, Me.BOLD_BUTTON, Me.ITALIC_BUTTON, Me.UNDERLINE_BUTTON, Me.FONT_COLOR_BUTTON})
        Me.FORMAT_TOOL.Location = New System.Drawing.Point(42, 56)
        Me.FORMAT_TOOL.Name = "FORMAT_TOOL"
        Me.FORMAT_TOOL.Size = New System.Drawing.Size(310, 25)
        Me.FORMAT_TOOL.TabIndex = 0
        Me.FORMAT_TOOL.Text = "ToolStrip1"
        '
        'tsfontname
        '
        Me.tsfontname.Items.AddRange(New Object() {"Arial", "Arial Black", "Arial Narrow", "Book Antiqua", "Bookman Old Style", "Calibri", "Cambria", "Cambria Math", "Candara", "Century", "Century Gothic", "Comic Sans MS", "Consolas", "Constantia", "Corbel", "Courier New", "Estrangelo Edessa", "Franklin Gothic Medium", "Garamond", "Georgia", "Haettenschweiler", "Impact", "Latha", "Lucida Console", "Lucida Sans", "Lucida Sans Unicode", "Mangal", "Meiryo", "Meiryo UI", "Microsoft Sans Serif", "Monotype Corsiva", "MS Reference Sans Serif", "MV Boli", "Palatino Linotype", "Raavi", "Segoe UI", "Shruti", "Sylfaen", "Tahoma", "Times New Roman", "Trebuchet MS", "Tunga", "Verdana"})
        Me.tsfontname.Name = "tsfontname"
        Me.tsfontname.Size = New System.Drawing.Size(121, 25)
        Me.tsfontname.Text = "Times New Roman"
        '
        'tsfontsize
        '
        Me.tsfontsize.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "16", "18", "20", "22", "24", "26", "28", "36", "48", "72"})
        Me.tsfontsize.Name = "tsfontsize"
        Me.tsfontsize.Size = New System.Drawing.Size(75, 25)
        Me.tsfontsize.Text = "18"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BOLD_BUTTON
        '
        Me.BOLD_BUTTON.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.BOLD_BUTTON.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BOLD_BUTTON.Image = CType(resources.GetObject("BOLD_BUTTON.Image"), System.Drawing.Image)
        Me.BOLD_BUTTON.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BOLD_BUTTON.Name = "BOLD_BUTTON"
        Me.BOLD_BUTTON.Size = New System.Drawing.Size(23, 22)
        Me.BOLD_BUTTON.Text = "BOLD"
        '
        'ITALIC_BUTTON
        '
        Me.ITALIC_BUTTON.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ITALIC_BUTTON.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ITALIC_BUTTON.Image = CType(resources.GetObject("ITALIC_BUTTON.Image"), System.Drawing.Image)
        Me.ITALIC_BUTTON.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ITALIC_BUTTON.Name = "ITALIC_BUTTON"
        Me.ITALIC_BUTTON.Size = New System.Drawing.Size(23, 22)
        Me.ITALIC_BUTTON.Text = "ITALIC"
        '
        'UNDERLINE_BUTTON
        '
        Me.UNDERLINE_BUTTON.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.UNDERLINE_BUTTON.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.UNDERLINE_BUTTON.Image = CType(resources.GetObject("UNDERLINE_BUTTON.Image"), System.Drawing.Image)
        Me.UNDERLINE_BUTTON.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.UNDERLINE_BUTTON.Name = "UNDERLINE_BUTTON"
        Me.UNDERLINE_BUTTON.Size = New System.Drawing.Size(23, 22)
        Me.UNDERLINE_BUTTON.Text = "UNDERLINE"
        '
        'FONT_COLOR_BUTTON
        '
        Me.FONT_COLOR_BUTTON.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.FONT_COLOR_BUTTON.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.FONT_COLOR_BUTTON.Image = CType(resources.GetObject("FONT_COLOR_BUTTON.Image"), System.Drawing.Image)
        Me.FONT_COLOR_BUTTON.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.FONT_COLOR_BUTTON.Name = "FONT_COLOR_BUTTON"
        Me.FONT_COLOR_BUTTON.Size = New System.Drawing.Size(23, 22)
        Me.FONT_COLOR_BUTTON.Text = "FONT COLOR"
        '
        'txtwatermark
        '
        Me.txtwatermark.Location = New System.Drawing.Point(32, 84)
        Me.txtwatermark.Name = "txtwatermark"
        Me.txtwatermark.Size = New System.Drawing.Size(337, 293)
        Me.txtwatermark.TabIndex = 1
        Me.txtwatermark.Text = ""
        '
        'cmdcancel
        '
        Me.cmdcancel.Location = New System.Drawing.Point(199, 603)
        Me.cmdcancel.Name = "cmdcancel"
        Me.cmdcancel.Size = New System.Drawing.Size(89, 23)
        Me.cmdcancel.TabIndex = 20
        Me.cmdcancel.Text = "Cancel"
        Me.cmdcancel.UseVisualStyleBackColor = True
        '
        'cmdapply
        '
        Me.cmdapply.Location = New System.Drawing.Point(104, 603)
        Me.cmdapply.Name = "cmdapply"
        Me.cmdapply.Size = New System.Drawing.Size(89, 23)
        Me.cmdapply.TabIndex = 19
        Me.cmdapply.Text = "Apply"
        Me.cmdapply.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdpreview)
        Me.GroupBox1.Controls.Add(Me.rbtransparentpath)
        Me.GroupBox1.Controls.Add(Me.rboutlinepath)
        Me.GroupBox1.Controls.Add(Me.rbsolidpath)
        Me.GroupBox1.Location = New System.Drawing.Point(32, 396)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(337, 191)
        Me.GroupBox1.TabIndex = 17
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Types "
        '
        'cmdpreview
        '
        Me.cmdpreview.Location = New System.Drawing.Point(72, 144)
        Me.cmdpreview.Name = "cmdpreview"
        Me.cmdpreview.Size = New System.Drawing.Size(184, 23)
        Me.cmdpreview.TabIndex = 21
        Me.cmdpreview.Text = "Preview"
        Me.cmdpreview.UseVisualStyleBackColor = True
        '
        'rbtransparentpath
        '
        Me.rbtransparentpath.AutoSize = True
        Me.rbtransparentpath.Location = New System.Drawing.Point(42, 99)
        Me.rbtransparentpath.Name = "rbtransparentpath"
        Me.rbtransparentpath.Size = New System.Drawing.Size(256, 17)
        Me.rbtransparentpath.TabIndex = 2
        Me.rbtransparentpath.Text = "Draw WaterMark as Transparent Graphical Path "
        Me.rbtransparentpath.UseVisualStyleBackColor = True
        '
        'rboutlinepath
        '
        Me.rboutlinepath.AutoSize = True
        Me.rboutlinepath.Location = New System.Drawing.Point(42, 67)
        Me.rboutlinepath.Name = "rboutlinepath"
        Me.rboutlinepath.Size = New System.Drawing.Size(235, 17)
        Me.rboutlinepath.TabIndex = 1
        Me.rboutlinepath.Text = "Draw WaterMark as Outlined Graphical Path"
        Me.rboutlinepath.UseVisualStyleBackColor = True
        '
        'rbsolidpath
        '
        Me.rbsolidpath.AutoSize = True
        Me.rbsolidpath.Checked = True
        Me.rbsolidpath.Location = New System.Drawing.Point(42, 35)
        Me.rbsolidpath.Name = "rbsolidpath"
        Me.rbsolidpath.Size = New System.Drawing.Size(219, 17)
        Me.rbsolidpath.TabIndex = 0
        Me.rbsolidpath.TabStop = True
        Me.rbsolidpath.Text = "Draw WaterMark as Solid Graphical Path"
        Me.rbsolidpath.UseVisualStyleBackColor = True
        '
        'AxAcroPDF1
        '
        Me.AxAcroPDF1.Enabled = True
        Me.AxAcroPDF1.Location = New System.Drawing.Point(386, 44)
        Me.AxAcroPDF1.Name = "AxAcroPDF1"
        Me.AxAcroPDF1.OcxState = CType(resources.GetObject("AxAcroPDF1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxAcroPDF1.Size = New System.Drawing.Size(781, 606)
        Me.AxAcroPDF1.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(155, 13)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Enter Your Text to WaterMark :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(372, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "Preview Here :"
        '
        'WATERMARK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 662)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.AxAcroPDF1)
        Me.Controls.Add(Me.cmdcancel)
        Me.Controls.Add(Me.cmdapply)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.txtwatermark)
        Me.Controls.Add(Me.FORMAT_TOOL)
        Me.Name = "WATERMARK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PDF Exploiter - Text Water Mark"
        Me.FORMAT_TOOL.ResumeLayout(False)
        Me.FORMAT_TOOL.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.AxAcroPDF1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FORMAT_TOOL As System.Windows.Forms.ToolStrip
    Friend WithEvents BOLD_BUTTON As System.Windows.Forms.ToolStripButton
    Friend WithEvents ITALIC_BUTTON As System.Windows.Forms.ToolStripButton
    Friend WithEvents UNDERLINE_BUTTON As System.Windows.Forms.ToolStripButton
    Friend WithEvents FONT_COLOR_BUTTON As System.Windows.Forms.ToolStripButton
    Friend WithEvents FONT_COLOR_TOOL As System.Windows.Forms.ColorDialog
    Friend WithEvents HIGHLIGHT_COLOR_TOOL As System.Windows.Forms.ColorDialog
    Friend WithEvents txtwatermark As System.Windows.Forms.RichTextBox
    Friend WithEvents tsfontname As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsfontsize As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents cmdcancel As System.Windows.Forms.Button
    Friend WithEvents cmdapply As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbtransparentpath As System.Windows.Forms.RadioButton
    Friend WithEvents rboutlinepath As System.Windows.Forms.RadioButton
    Friend WithEvents rbsolidpath As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmdpreview As System.Windows.Forms.Button
    Friend WithEvents AxAcroPDF1 As AxAcroPDFLib.AxAcroPDF
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
