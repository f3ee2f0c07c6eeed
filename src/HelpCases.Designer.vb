<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpCases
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
    Public WithEvents CaseNames As System.Windows.Forms.Label
    Public WithEvents CaseUses As System.Windows.Forms.Label
    Public WithEvents NumberNote As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Heading = New System.Windows.Forms.Label()
        Me.CaseNames = New System.Windows.Forms.Label()
        Me.CaseUses = New System.Windows.Forms.Label()
        Me.NumberNote = New System.Windows.Forms.Label()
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
        Me.Heading.Size = New System.Drawing.Size(544, 26)
        Me.Heading.TabIndex = 0
        Me.Heading.Text = "The six cases and their main uses"
        Me.Heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CaseNames
        '
        Me.CaseNames.BackColor = System.Drawing.Color.Cyan
        Me.CaseNames.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaseNames.ForeColor = System.Drawing.Color.Red
        Me.CaseNames.Location = New System.Drawing.Point(8, 42)
        Me.CaseNames.Name = "CaseNames"
        Me.CaseNames.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.CaseNames.Size = New System.Drawing.Size(100, 108)
        Me.CaseNames.TabIndex = 1
        Me.CaseNames.Text = "Nominative" & vbCrLf & "Vocative" & vbCrLf & "Accusative" & vbCrLf & "Genitive" & vbCrLf & "Dative" & vbCrLf & "Ablative"
        '
        'CaseUses
        '
        Me.CaseUses.BackColor = System.Drawing.Color.Cyan
        Me.CaseUses.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CaseUses.ForeColor = System.Drawing.Color.Blue
        Me.CaseUses.Location = New System.Drawing.Point(108, 42)
        Me.CaseUses.Name = "CaseUses"
        Me.CaseUses.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.CaseUses.Size = New System.Drawing.Size(444, 108)
        Me.CaseUses.TabIndex = 2
        Me.CaseUses.Text = "the subject:  puella cantat - the girl sings" & vbCrLf & "the person spoken to:  o puella! - O girl!" & vbCrLf & "the direct object:  puellam video - I see the girl" & vbCrLf & "possession, 'of':  liber puellae - the book of the girl" & vbCrLf & "the indirect object, 'to' or 'for':  puellae do - I give to the girl" & vbCrLf & "'by', 'with' or 'from':  cum puella - with the girl"
        '
        'NumberNote
        '
        Me.NumberNote.BackColor = System.Drawing.Color.Yellow
        Me.NumberNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberNote.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberNote.ForeColor = System.Drawing.Color.Blue
        Me.NumberNote.Location = New System.Drawing.Point(8, 158)
        Me.NumberNote.Name = "NumberNote"
        Me.NumberNote.Size = New System.Drawing.Size(544, 40)
        Me.NumberNote.TabIndex = 3
        Me.NumberNote.Text = "Singular / Plural / Both:  'Singular' tests only the forms for one (puella)," & vbCrLf & "'Plural' only those for more than one (puellae), and 'Both' mixes the two."
        Me.NumberNote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpCases
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(560, 206)
        Me.Controls.Add(Me.Heading)
        Me.Controls.Add(Me.CaseNames)
        Me.Controls.Add(Me.CaseUses)
        Me.Controls.Add(Me.NumberNote)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpCases"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Latin Noun Master - the Cases"
        Me.ResumeLayout(False)

    End Sub
End Class
