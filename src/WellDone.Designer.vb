<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WellDone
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
    'Each message is a shadow label holding a transparent label with the same text, drawn 2
    'pixels up and to the left of the shadow's (the shadow's Padding moves its own text).
    Public WithEvents _Message_0 As System.Windows.Forms.Label
    Public WithEvents _Message_1 As System.Windows.Forms.Label
    Public WithEvents _Message_2 As System.Windows.Forms.Label
    Public WithEvents _Message_3 As System.Windows.Forms.Label
    Public WithEvents OKButton As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._Message_0 = New System.Windows.Forms.Label()
        Me._Message_2 = New System.Windows.Forms.Label()
        Me._Message_1 = New System.Windows.Forms.Label()
        Me._Message_3 = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me._Message_0.SuspendLayout()
        Me._Message_1.SuspendLayout()
        Me.SuspendLayout()
        '
        '_Message_0
        '
        Me._Message_0.BackColor = System.Drawing.Color.Transparent
        Me._Message_0.Controls.Add(Me._Message_2)
        Me._Message_0.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Message_0.ForeColor = System.Drawing.Color.Black
        Me._Message_0.Location = New System.Drawing.Point(8, 12)
        Me._Message_0.Name = "_Message_0"
        Me._Message_0.Padding = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me._Message_0.Size = New System.Drawing.Size(484, 100)
        Me._Message_0.TabIndex = 0
        Me._Message_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Message_2
        '
        Me._Message_2.BackColor = System.Drawing.Color.Transparent
        Me._Message_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Message_2.ForeColor = System.Drawing.Color.Yellow
        Me._Message_2.Location = New System.Drawing.Point(0, 0)
        Me._Message_2.Name = "_Message_2"
        Me._Message_2.Size = New System.Drawing.Size(484, 100)
        Me._Message_2.TabIndex = 1
        Me._Message_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Message_1
        '
        Me._Message_1.BackColor = System.Drawing.Color.Transparent
        Me._Message_1.Controls.Add(Me._Message_3)
        Me._Message_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Message_1.ForeColor = System.Drawing.Color.Black
        Me._Message_1.Location = New System.Drawing.Point(8, 116)
        Me._Message_1.Name = "_Message_1"
        Me._Message_1.Padding = New System.Windows.Forms.Padding(2, 2, 0, 0)
        Me._Message_1.Size = New System.Drawing.Size(484, 32)
        Me._Message_1.TabIndex = 2
        Me._Message_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Message_3
        '
        Me._Message_3.BackColor = System.Drawing.Color.Transparent
        Me._Message_3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Message_3.ForeColor = System.Drawing.Color.Cyan
        Me._Message_3.Location = New System.Drawing.Point(0, 0)
        Me._Message_3.Name = "_Message_3"
        Me._Message_3.Size = New System.Drawing.Size(484, 32)
        Me._Message_3.TabIndex = 3
        Me._Message_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(205, 160)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(90, 25)
        Me.OKButton.TabIndex = 4
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'WellDone
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Blue
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(500, 196)
        Me.Controls.Add(Me._Message_0)
        Me.Controls.Add(Me._Message_1)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "WellDone"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Latin Noun Master"
        Me._Message_0.ResumeLayout(False)
        Me._Message_1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
