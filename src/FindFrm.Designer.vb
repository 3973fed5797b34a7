<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FindFrm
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
        Me.FindNextButton = New System.Windows.Forms.Button()
        Me.ReplaceButton = New System.Windows.Forms.Button()
        Me.ReplaceAllButton = New System.Windows.Forms.Button()
        Me.ReplaceWord = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkCase = New System.Windows.Forms.CheckBox()
        Me.FindButton = New System.Windows.Forms.Button()
        Me.searchWord = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkWord = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'FindNextButton
        '
        Me.FindNextButton.Enabled = False
        Me.FindNextButton.Location = New System.Drawing.Point(361, 55)
        Me.FindNextButton.Name = "FindNextButton"
        Me.FindNextButton.Size = New System.Drawing.Size(79, 25)
        Me.FindNextButton.TabIndex = 25
        Me.FindNextButton.Text = "Find Next"
        Me.FindNextButton.UseVisualStyleBackColor = True
        '
        'ReplaceButton
        '
        Me.ReplaceButton.Enabled = False
        Me.ReplaceButton.Location = New System.Drawing.Point(361, 95)
        Me.ReplaceButton.Name = "ReplaceButton"
        Me.ReplaceButton.Size = New System.Drawing.Size(79, 25)
        Me.ReplaceButton.TabIndex = 24
        Me.ReplaceButton.Text = "Replace"
        Me.ReplaceButton.UseVisualStyleBackColor = True
        '
        'ReplaceAllButton
        '
        Me.ReplaceAllButton.Enabled = False
        Me.ReplaceAllButton.Location = New System.Drawing.Point(361, 130)
        Me.ReplaceAllButton.Name = "ReplaceAllButton"
        Me.ReplaceAllButton.Size = New System.Drawing.Size(79, 25)
        Me.ReplaceAllButton.TabIndex = 23
        Me.ReplaceAllButton.Text = "Replace All"
        Me.ReplaceAllButton.UseVisualStyleBackColor = True
        '
        'ReplaceWord
        '
        Me.ReplaceWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReplaceWord.Location = New System.Drawing.Point(90, 50)
        Me.ReplaceWord.Name = "ReplaceWord"
        Me.ReplaceWord.Size = New System.Drawing.Size(236, 22)
        Me.ReplaceWord.TabIndex = 22
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 13)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Replace with?"
        '
        'chkCase
        '
        Me.chkCase.AutoSize = True
        Me.chkCase.Location = New System.Drawing.Point(13, 85)
        Me.chkCase.Name = "chkCase"
        Me.chkCase.Size = New System.Drawing.Size(82, 17)
        Me.chkCase.TabIndex = 20
        Me.chkCase.Text = "Match case"
        Me.chkCase.UseVisualStyleBackColor = True
        '
        'FindButton
        '
        Me.FindButton.Location = New System.Drawing.Point(361, 24)
        Me.FindButton.Name = "FindButton"
        Me.FindButton.Size = New System.Drawing.Size(79, 25)
        Me.FindButton.TabIndex = 19
        Me.FindButton.Text = "Find"
        Me.FindButton.UseVisualStyleBackColor = True
        '
        'searchWord
        '
        Me.searchWord.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.searchWord.Location = New System.Drawing.Point(90, 21)
        Me.searchWord.Name = "searchWord"
        Me.searchWord.Size = New System.Drawing.Size(236, 22)
        Me.searchWord.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Find what?"
        '
        'chkWord
        '
        Me.chkWord.AutoSize = True
        Me.chkWord.Location = New System.Drawing.Point(13, 108)
        Me.chkWord.Name = "chkWord"
        Me.chkWord.Size = New System.Drawing.Size(115, 17)
        Me.chkWord.TabIndex = 26
        Me.chkWord.Text = "Whole Words Only"
        Me.chkWord.UseVisualStyleBackColor = True
        Me.chkWord.Visible = False
        '
        'FindFrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 164)
        Me.Controls.Add(Me.chkWord)
        Me.Controls.Add(Me.FindNextButton)
        Me.Controls.Add(Me.ReplaceButton)
        Me.Controls.Add(Me.ReplaceAllButton)
        Me.Controls.Add(Me.ReplaceWord)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.chkCase)
        Me.Controls.Add(Me.FindButton)
        Me.Controls.Add(Me.searchWord)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MinimizeBox = False
        Me.Name = "FindFrm"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FindFrm"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FindNextButton As System.Windows.Forms.Button
    Friend WithEvents ReplaceButton As System.Windows.Forms.Button
    Friend WithEvents ReplaceAllButton As System.Windows.Forms.Button
    Friend WithEvents ReplaceWord As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents chkCase As System.Windows.Forms.CheckBox
    Friend WithEvents FindButton As System.Windows.Forms.Button
    Friend WithEvents searchWord As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkWord As System.Windows.Forms.CheckBox
End Class
