<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Purchase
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
    Public WithEvents _PurchaseInfo_0 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_1 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_2 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_3 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_4 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_5 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_6 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_7 As System.Windows.Forms.Label
    Public WithEvents _PurchaseInfo_8 As System.Windows.Forms.Label
    Public WithEvents OKButton As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._PurchaseInfo_0 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_1 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_2 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_3 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_4 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_5 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_6 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_7 = New System.Windows.Forms.Label()
        Me._PurchaseInfo_8 = New System.Windows.Forms.Label()
        Me.OKButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        '_PurchaseInfo_0
        '
        Me._PurchaseInfo_0.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_0.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_0.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_0.Location = New System.Drawing.Point(8, 8)
        Me._PurchaseInfo_0.Name = "_PurchaseInfo_0"
        Me._PurchaseInfo_0.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_0.Size = New System.Drawing.Size(424, 112)
        Me._PurchaseInfo_0.TabIndex = 0
        '
        '_PurchaseInfo_1
        '
        Me._PurchaseInfo_1.BackColor = System.Drawing.Color.Yellow
        Me._PurchaseInfo_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_1.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_1.Location = New System.Drawing.Point(8, 128)
        Me._PurchaseInfo_1.Name = "_PurchaseInfo_1"
        Me._PurchaseInfo_1.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_1.Size = New System.Drawing.Size(424, 56)
        Me._PurchaseInfo_1.TabIndex = 1
        Me._PurchaseInfo_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_PurchaseInfo_2
        '
        Me._PurchaseInfo_2.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_2.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_2.Location = New System.Drawing.Point(8, 192)
        Me._PurchaseInfo_2.Name = "_PurchaseInfo_2"
        Me._PurchaseInfo_2.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_2.Size = New System.Drawing.Size(424, 36)
        Me._PurchaseInfo_2.TabIndex = 2
        Me._PurchaseInfo_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_PurchaseInfo_3
        '
        Me._PurchaseInfo_3.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_3.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_3.Location = New System.Drawing.Point(8, 236)
        Me._PurchaseInfo_3.Name = "_PurchaseInfo_3"
        Me._PurchaseInfo_3.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_3.Size = New System.Drawing.Size(424, 36)
        Me._PurchaseInfo_3.TabIndex = 3
        Me._PurchaseInfo_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_PurchaseInfo_4
        '
        Me._PurchaseInfo_4.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_4.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_4.Location = New System.Drawing.Point(8, 280)
        Me._PurchaseInfo_4.Name = "_PurchaseInfo_4"
        Me._PurchaseInfo_4.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_4.Size = New System.Drawing.Size(424, 36)
        Me._PurchaseInfo_4.TabIndex = 4
        Me._PurchaseInfo_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_PurchaseInfo_5
        '
        Me._PurchaseInfo_5.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_5.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_5.Location = New System.Drawing.Point(8, 324)
        Me._PurchaseInfo_5.Name = "_PurchaseInfo_5"
        Me._PurchaseInfo_5.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_5.Size = New System.Drawing.Size(424, 36)
        Me._PurchaseInfo_5.TabIndex = 5
        Me._PurchaseInfo_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_PurchaseInfo_6
        '
        Me._PurchaseInfo_6.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_6.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_6.Location = New System.Drawing.Point(8, 368)
        Me._PurchaseInfo_6.Name = "_PurchaseInfo_6"
        Me._PurchaseInfo_6.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_6.Size = New System.Drawing.Size(424, 36)
        Me._PurchaseInfo_6.TabIndex = 6
        Me._PurchaseInfo_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_PurchaseInfo_7
        '
        Me._PurchaseInfo_7.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_7.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_7.Location = New System.Drawing.Point(8, 412)
        Me._PurchaseInfo_7.Name = "_PurchaseInfo_7"
        Me._PurchaseInfo_7.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_7.Size = New System.Drawing.Size(424, 36)
        Me._PurchaseInfo_7.TabIndex = 7
        Me._PurchaseInfo_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_PurchaseInfo_8
        '
        Me._PurchaseInfo_8.BackColor = System.Drawing.Color.Cyan
        Me._PurchaseInfo_8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._PurchaseInfo_8.ForeColor = System.Drawing.Color.Blue
        Me._PurchaseInfo_8.Location = New System.Drawing.Point(8, 456)
        Me._PurchaseInfo_8.Name = "_PurchaseInfo_8"
        Me._PurchaseInfo_8.Padding = New System.Windows.Forms.Padding(4)
        Me._PurchaseInfo_8.Size = New System.Drawing.Size(424, 36)
        Me._PurchaseInfo_8.TabIndex = 8
        Me._PurchaseInfo_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OKButton
        '
        Me.OKButton.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OKButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OKButton.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OKButton.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OKButton.Location = New System.Drawing.Point(175, 500)
        Me.OKButton.Name = "OKButton"
        Me.OKButton.Size = New System.Drawing.Size(90, 25)
        Me.OKButton.TabIndex = 9
        Me.OKButton.Text = "OK"
        Me.OKButton.UseVisualStyleBackColor = False
        '
        'Purchase
        '
        Me.AcceptButton = Me.OKButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.CancelButton = Me.OKButton
        Me.ClientSize = New System.Drawing.Size(440, 535)
        Me.Controls.Add(Me._PurchaseInfo_0)
        Me.Controls.Add(Me._PurchaseInfo_1)
        Me.Controls.Add(Me._PurchaseInfo_2)
        Me.Controls.Add(Me._PurchaseInfo_3)
        Me.Controls.Add(Me._PurchaseInfo_4)
        Me.Controls.Add(Me._PurchaseInfo_5)
        Me.Controls.Add(Me._PurchaseInfo_6)
        Me.Controls.Add(Me._PurchaseInfo_7)
        Me.Controls.Add(Me._PurchaseInfo_8)
        Me.Controls.Add(Me.OKButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Purchase"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Latin Noun Master full version"
        Me.ResumeLayout(False)

    End Sub
End Class
