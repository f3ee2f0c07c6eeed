<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageBase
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
    Public WithEvents Heading As System.Windows.Forms.Label
    Public WithEvents UserMInfo As System.Windows.Forms.Label
    Public WithEvents Choice1 As System.Windows.Forms.Button
    Public WithEvents Choice2 As System.Windows.Forms.Button
    Public WithEvents Choice3 As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Heading = New System.Windows.Forms.Label()
        Me.UserMInfo = New System.Windows.Forms.Label()
        Me.Choice1 = New System.Windows.Forms.Button()
        Me.Choice2 = New System.Windows.Forms.Button()
        Me.Choice3 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Heading
        '
        Me.Heading.BackColor = System.Drawing.Color.Yellow
        Me.Heading.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Heading.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Heading.ForeColor = System.Drawing.Color.Blue
        Me.Heading.Location = New System.Drawing.Point(8, 8)
        Me.Heading.Name = "Heading"
        Me.Heading.Size = New System.Drawing.Size(424, 28)
        Me.Heading.TabIndex = 0
        Me.Heading.Text = "Message"
        Me.Heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UserMInfo
        '
        Me.UserMInfo.BackColor = System.Drawing.Color.Cyan
        Me.UserMInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.UserMInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UserMInfo.ForeColor = System.Drawing.Color.Blue
        Me.UserMInfo.Location = New System.Drawing.Point(8, 44)
        Me.UserMInfo.Name = "UserMInfo"
        Me.UserMInfo.Padding = New System.Windows.Forms.Padding(6)
        Me.UserMInfo.Size = New System.Drawing.Size(424, 208)
        Me.UserMInfo.TabIndex = 1
        Me.UserMInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Choice1
        '
        Me.Choice1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Choice1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Choice1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Choice1.Location = New System.Drawing.Point(175, 262)
        Me.Choice1.Name = "Choice1"
        Me.Choice1.Size = New System.Drawing.Size(90, 25)
        Me.Choice1.TabIndex = 2
        Me.Choice1.Text = "OK"
        Me.Choice1.UseVisualStyleBackColor = False
        '
        'Choice2
        '
        Me.Choice2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Choice2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Choice2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Choice2.Location = New System.Drawing.Point(230, 262)
        Me.Choice2.Name = "Choice2"
        Me.Choice2.Size = New System.Drawing.Size(90, 25)
        Me.Choice2.TabIndex = 3
        Me.Choice2.UseVisualStyleBackColor = False
        Me.Choice2.Visible = False
        '
        'Choice3
        '
        Me.Choice3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Choice3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Choice3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Choice3.Location = New System.Drawing.Point(290, 262)
        Me.Choice3.Name = "Choice3"
        Me.Choice3.Size = New System.Drawing.Size(90, 25)
        Me.Choice3.TabIndex = 4
        Me.Choice3.UseVisualStyleBackColor = False
        Me.Choice3.Visible = False
        '
        'MessageBase
        '
        Me.AcceptButton = Me.Choice1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(440, 296)
        Me.Controls.Add(Me.Heading)
        Me.Controls.Add(Me.UserMInfo)
        Me.Controls.Add(Me.Choice1)
        Me.Controls.Add(Me.Choice2)
        Me.Controls.Add(Me.Choice3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MessageBase"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Latin Noun Master"
        Me.ResumeLayout(False)

    End Sub
End Class
