<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class testform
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
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.gbadvancedoption = New System.Windows.Forms.GroupBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txttotalpages = New System.Windows.Forms.Label
        Me.txtfilename = New System.Windows.Forms.Label
        Me.txtmergerange = New System.Windows.Forms.TextBox
        Me.rbpagerange = New System.Windows.Forms.RadioButton
        Me.rballpages = New System.Windows.Forms.RadioButton
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.gbadvancedoption.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(437, 99)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Remove all"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(437, 43)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(217, 20)
        Me.TextBox1.TabIndex = 1
        '
        'gbadvancedoption
        '
        Me.gbadvancedoption.Controls.Add(Me.Label10)
        Me.gbadvancedoption.Controls.Add(Me.Label11)
        Me.gbadvancedoption.Controls.Add(Me.txttotalpages)
        Me.gbadvancedoption.Controls.Add(Me.txtfilename)
        Me.gbadvancedoption.Controls.Add(Me.txtmergerange)
        Me.gbadvancedoption.Controls.Add(Me.rbpagerange)
        Me.gbadvancedoption.Controls.Add(Me.rballpages)
        Me.gbadvancedoption.Enabled = False
        Me.gbadvancedoption.Location = New System.Drawing.Point(29, 355)
        Me.gbadvancedoption.Name = "gbadvancedoption"
        Me.gbadvancedoption.Size = New System.Drawing.Size(328, 234)
        Me.gbadvancedoption.TabIndex = 14
        Me.gbadvancedoption.TabStop = False
        Me.gbadvancedoption.Text = " Advanced Options "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(30, 166)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(285, 13)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "Note: If you give 15 as input which denotes 15th page only"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(30, 139)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Example : 3,4,5,6-10"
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
        Me.txtmergerange.Location = New System.Drawing.Point(33, 193)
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
        'ListView1
        '
        Me.ListView1.AllowDrop = True
        Me.ListView1.Location = New System.Drawing.Point(29, 43)
        Me.ListView1.MultiSelect = False
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(331, 287)
        Me.ListView1.TabIndex = 13
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(437, 150)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 23)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "List veiw Length"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(437, 213)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "Remove all"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'testform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(699, 653)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.gbadvancedoption)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Name = "testform"
        Me.Text = "test"
        Me.gbadvancedoption.ResumeLayout(False)
        Me.gbadvancedoption.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents gbadvancedoption As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txttotalpages As System.Windows.Forms.Label
    Friend WithEvents txtfilename As System.Windows.Forms.Label
    Friend WithEvents txtmergerange As System.Windows.Forms.TextBox
    Friend WithEvents rbpagerange As System.Windows.Forms.RadioButton
    Friend WithEvents rballpages As System.Windows.Forms.RadioButton
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
