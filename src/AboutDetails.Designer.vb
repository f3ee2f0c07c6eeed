<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutDetails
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
    Public WithEvents _AboutInfo_0 As System.Windows.Forms.Label
    Public WithEvents _AboutInfo_1 As System.Windows.Forms.Label
    Public WithEvents _AboutInfo_2 As System.Windows.Forms.Label
    Public WithEvents OKButton As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._AboutInfo_0 = New System.Windows.Forms.Label()
        Me._AboutInfo_1 = New System.Windows.Forms.Label()
        Me._AboutInfo_2 = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        '_AboutInfo_0
        '
        Me._AboutInfo_0.BackColor = System.Drawing.Color.Yellow
        Me._AboutInfo_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._AboutInfo_0.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AboutInfo_0.ForeColor = System.Drawing.Color.Blue
        Me._AboutInfo_0.Location = New System.Drawing.Point(8, 8)
        Me._AboutInfo_0.Name = "_AboutInfo_0"
        Me._AboutInfo_0.Size = New System.Drawing.Size(344, 40)
        Me._AboutInfo_0.TabIndex = 0
        Me._AboutInfo_0.Text = "Latin Noun Master"
        Me._AboutInfo_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_AboutInfo_1
        '
        Me._AboutInfo_1.BackColor = System.Drawing.Color.Cyan
        Me._AboutInfo_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AboutInfo_1.ForeColor = System.Drawing.Color.Blue
        Me._AboutInfo_1.Location = New System.Drawing.Point(8, 56)
        Me._AboutInfo_1.Name = "_AboutInfo_1"
        Me._AboutInfo_1.Size = New System.Drawing.Size(344, 24)
        Me._AboutInfo_1.TabIndex = 1
        Me._AboutInfo_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_AboutInfo_2
        '
        Me._AboutInfo_2.BackColor = System.Drawing.Color.Cyan
        Me._AboutInfo_2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._AboutInfo_2.ForeColor = System.Drawing.Color.Blue
        Me._AboutInfo_2.Location = New System.Drawing.Point(8, 80)
        Me._AboutInfo_2.Name = "_AboutInfo_2"
        Me._AboutInfo_2.Size = New System.Drawing.Size(344, 24)
        Me._AboutInfo_2.TabIndex = 2
        Me._AboutInfo_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(135, 114)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(90, 25)
        Me.OKButton.TabIndex = 3
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'AboutDetails
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(360, 148)
        Me.Controls.Add(Me._AboutInfo_0)
        Me.Controls.Add(Me._AboutInfo_1)
        Me.Controls.Add(Me._AboutInfo_2)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutDetails"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About Latin Noun Master"
        Me.ResumeLayout(False)

    End Sub
End Class
