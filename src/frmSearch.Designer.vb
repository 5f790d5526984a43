<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSearch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSearch))
        Me.btnFindNext = New System.Windows.Forms.Button()
        Me.btnReplace = New System.Windows.Forms.Button()
        Me.btnReplaceAll = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.txtFind = New System.Windows.Forms.TextBox()
        Me.txtReplace = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkMatchCase = New System.Windows.Forms.CheckBox()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkEnableReplace = New System.Windows.Forms.CheckBox()
        Me.chkEnableAutoComplete = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'btnFindNext
        '
        Me.btnFindNext.Location = New System.Drawing.Point(258, 12)
        Me.btnFindNext.Name = "btnFindNext"
        Me.btnFindNext.Size = New System.Drawing.Size(75, 23)
        Me.btnFindNext.TabIndex = 0
        Me.btnFindNext.Text = "Find Next"
        Me.tt.SetToolTip(Me.btnFindNext, "Will find the text you have outlined in the Find box.")
        Me.btnFindNext.UseVisualStyleBackColor = True
        '
        'btnReplace
        '
        Me.btnReplace.Enabled = False
        Me.btnReplace.Location = New System.Drawing.Point(258, 41)
        Me.btnReplace.Name = "btnReplace"
        Me.btnReplace.Size = New System.Drawing.Size(75, 23)
        Me.btnReplace.TabIndex = 1
        Me.btnReplace.Text = "Replace"
        Me.tt.SetToolTip(Me.btnReplace, "This will replace the select that was highlighted from using the Find command.")
        Me.btnReplace.UseVisualStyleBackColor = True
        '
        'btnReplaceAll
        '
        Me.btnReplaceAll.Enabled = False
        Me.btnReplaceAll.Location = New System.Drawing.Point(258, 70)
        Me.btnReplaceAll.Name = "btnReplaceAll"
        Me.btnReplaceAll.Size = New System.Drawing.Size(75, 23)
        Me.btnReplaceAll.TabIndex = 2
        Me.btnReplaceAll.Text = "Replace All"
        Me.tt.SetToolTip(Me.btnReplaceAll, "Replace all occurances of the Find text with the Replace text.")
        Me.btnReplaceAll.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(258, 99)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Close"
        Me.tt.SetToolTip(Me.btnCancel, "Close this window.")
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'txtFind
        '
        Me.txtFind.Location = New System.Drawing.Point(82, 15)
        Me.txtFind.Name = "txtFind"
        Me.txtFind.Size = New System.Drawing.Size(170, 20)
        Me.txtFind.TabIndex = 4
        Me.tt.SetToolTip(Me.txtFind, "Type the text you want to find in your document.")
        '
        'txtReplace
        '
        Me.txtReplace.Location = New System.Drawing.Point(82, 43)
        Me.txtReplace.Name = "txtReplace"
        Me.txtReplace.Size = New System.Drawing.Size(170, 20)
        Me.txtReplace.TabIndex = 5
        Me.tt.SetToolTip(Me.txtReplace, "The text to replace the find text if it was found.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(1, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Find What:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(1, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Replace With:"
        '
        'chkMatchCase
        '
        Me.chkMatchCase.AutoSize = True
        Me.chkMatchCase.Location = New System.Drawing.Point(12, 74)
        Me.chkMatchCase.Name = "chkMatchCase"
        Me.chkMatchCase.Size = New System.Drawing.Size(83, 17)
        Me.chkMatchCase.TabIndex = 8
        Me.chkMatchCase.Text = "Match Case"
        Me.tt.SetToolTip(Me.chkMatchCase, "Check this box if you want to find the exact text in the Find box down to the cas" & _
                "ing. Uncheck if you don't care if the text is upper or lower case.")
        Me.chkMatchCase.UseVisualStyleBackColor = True
        '
        'chkEnableReplace
        '
        Me.chkEnableReplace.AutoSize = True
        Me.chkEnableReplace.Location = New System.Drawing.Point(112, 99)
        Me.chkEnableReplace.Name = "chkEnableReplace"
        Me.chkEnableReplace.Size = New System.Drawing.Size(102, 17)
        Me.chkEnableReplace.TabIndex = 10
        Me.chkEnableReplace.Text = "Enable Replace"
        Me.tt.SetToolTip(Me.chkEnableReplace, "Enable or disable SystemWide Autocomplete. This feature may only be useful if you" & _
                " need to search/replace urls and the like.")
        Me.chkEnableReplace.UseVisualStyleBackColor = True
        '
        'chkEnableAutoComplete
        '
        Me.chkEnableAutoComplete.AutoSize = True
        Me.chkEnableAutoComplete.Location = New System.Drawing.Point(112, 76)
        Me.chkEnableAutoComplete.Name = "chkEnableAutoComplete"
        Me.chkEnableAutoComplete.Size = New System.Drawing.Size(128, 17)
        Me.chkEnableAutoComplete.TabIndex = 9
        Me.chkEnableAutoComplete.Text = "Enable AutoComplete"
        Me.tt.SetToolTip(Me.chkEnableAutoComplete, "Enable or disable SystemWide Autocomplete. This feature may only be useful if you" & _
                " need to search/replace urls and the like.")
        Me.chkEnableAutoComplete.UseVisualStyleBackColor = True
        '
        'frmSearch
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(345, 128)
        Me.Controls.Add(Me.chkEnableReplace)
        Me.Controls.Add(Me.chkEnableAutoComplete)
        Me.Controls.Add(Me.chkMatchCase)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtReplace)
        Me.Controls.Add(Me.txtFind)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReplaceAll)
        Me.Controls.Add(Me.btnReplace)
        Me.Controls.Add(Me.btnFindNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(351, 156)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(351, 156)
        Me.Name = "frmSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Find/Search and Replace"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnFindNext As System.Windows.Forms.Button
    Friend WithEvents btnReplace As System.Windows.Forms.Button
    Friend WithEvents btnReplaceAll As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents txtFind As System.Windows.Forms.TextBox
    Friend WithEvents txtReplace As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkMatchCase As System.Windows.Forms.CheckBox
    Friend WithEvents tt As System.Windows.Forms.ToolTip
    Friend WithEvents chkEnableReplace As System.Windows.Forms.CheckBox
    Friend WithEvents chkEnableAutoComplete As System.Windows.Forms.CheckBox
End Class
