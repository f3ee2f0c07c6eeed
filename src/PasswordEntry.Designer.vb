<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PasswordEntry
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Public WithEvents Prompt As System.Windows.Forms.Label
    Public WithEvents PasswordText As System.Windows.Forms.TextBox
    Public WithEvents OKButton As System.Windows.Forms.Button
    Public WithEvents CancelChoice As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Prompt = New System.Windows.Forms.Label()
        Me.PasswordText = New System.Windows.Forms.TextBox()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.CancelChoice = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Prompt
        '
        Me.Prompt.BackColor = System.Drawing.Color.Yellow
        Me.Prompt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Prompt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prompt.ForeColor = System.Drawing.Color.Blue
        Me.Prompt.Location = New System.Drawing.Point(8, 8)
        Me.Prompt.Name = "Prompt"
        Me.Prompt.Size = New System.Drawing.Size(304, 44)
        Me.Prompt.TabIndex = 0
        Me.Prompt.Text = "Enter the password"
        Me.Prompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PasswordText
        '
        Me.PasswordText.BackColor = System.Drawing.Color.White
        Me.PasswordText.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PasswordText.ForeColor = System.Drawing.Color.Blue
        Me.PasswordText.Location = New System.Drawing.Point(58, 62)
        Me.PasswordText.MaxLength = 30
        Me.PasswordText.Name = "PasswordText"
        Me.PasswordText.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.PasswordText.Size = New System.Drawing.Size(204, 26)
        Me.PasswordText.TabIndex = 1
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(60, 100)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(90, 25)
        Me.OKButton.TabIndex = 2
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'CancelChoice
        '
        Me.CancelChoice.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CancelChoice.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelChoice.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelChoice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CancelChoice.Location = New System.Drawing.Point(170, 100)
        Me.CancelChoice.Name = "CancelChoice"
        Me.CancelChoice.Size = New System.Drawing.Size(90, 25)
        Me.CancelChoice.TabIndex = 3
        Me.CancelChoice.Text = "Cancel"
        Me.CancelChoice.UseVisualStyleBackColor = False
        '
        'PasswordEntry
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CancelButton = Me.CancelChoice
        Me.ClientSize = New System.Drawing.Size(320, 136)
        Me.Controls.Add(Me.Prompt)
        Me.Controls.Add(Me.PasswordText)
        Me.Controls.Add(Me.OKButton)
        Me.Controls.Add(Me.CancelChoice)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PasswordEntry"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Latin Noun Master Password"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
