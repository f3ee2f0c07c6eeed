<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HelpDecls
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
    'DeclExamples runs on under DeclNotes, so no gap shows between the two columns.
    Public WithEvents Heading As System.Windows.Forms.Label
    Public WithEvents DeclCodes As System.Windows.Forms.Label
    Public WithEvents DeclExamples As System.Windows.Forms.Label
    Public WithEvents DeclNotes As System.Windows.Forms.Label
    Public WithEvents DeclNote As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Heading = New System.Windows.Forms.Label()
        Me.DeclCodes = New System.Windows.Forms.Label()
        Me.DeclExamples = New System.Windows.Forms.Label()
        Me.DeclNotes = New System.Windows.Forms.Label()
        Me.DeclNote = New System.Windows.Forms.Label()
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
        Me.Heading.Text = "The declension codes and example nouns"
        Me.Heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DeclCodes
        '
        Me.DeclCodes.BackColor = System.Drawing.Color.Cyan
        Me.DeclCodes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclCodes.ForeColor = System.Drawing.Color.Red
        Me.DeclCodes.Location = New System.Drawing.Point(8, 42)
        Me.DeclCodes.Name = "DeclCodes"
        Me.DeclCodes.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.DeclCodes.Size = New System.Drawing.Size(48, 140)
        Me.DeclCodes.TabIndex = 1
        Me.DeclCodes.Text = "1" & vbCrLf & "2M" & vbCrLf & "2N" & vbCrLf & "3MF" & vbCrLf & "3N" & vbCrLf & "4MF" & vbCrLf & "4N" & vbCrLf & "5"
        '
        'DeclExamples
        '
        Me.DeclExamples.BackColor = System.Drawing.Color.Cyan
        Me.DeclExamples.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclExamples.ForeColor = System.Drawing.Color.Blue
        Me.DeclExamples.Location = New System.Drawing.Point(56, 42)
        Me.DeclExamples.Name = "DeclExamples"
        Me.DeclExamples.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.DeclExamples.Size = New System.Drawing.Size(496, 140)
        Me.DeclExamples.TabIndex = 2
        Me.DeclExamples.Text = "puella, puellae  (f.)" & vbCrLf & "dominus, domini  (m.)" & vbCrLf & "bellum, belli  (n.)" & vbCrLf & "rex, regis  (m.)" & vbCrLf & "nomen, nominis  (n.)" & vbCrLf & "gradus, gradus  (m.)" & vbCrLf & "cornu, cornus  (n.)" & vbCrLf & "res, rei  (f.)"
        '
        'DeclNotes
        '
        Me.DeclNotes.BackColor = System.Drawing.Color.Cyan
        Me.DeclNotes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclNotes.ForeColor = System.Drawing.Color.Blue
        Me.DeclNotes.Location = New System.Drawing.Point(232, 42)
        Me.DeclNotes.Name = "DeclNotes"
        Me.DeclNotes.Padding = New System.Windows.Forms.Padding(0, 5, 0, 0)
        Me.DeclNotes.Size = New System.Drawing.Size(320, 140)
        Me.DeclNotes.TabIndex = 3
        Me.DeclNotes.Text = "1st declension, nouns in -a (mostly feminine)" & vbCrLf & "2nd declension masculine, nouns in -us or -er" & vbCrLf & "2nd declension neuter, nouns in -um" & vbCrLf & "3rd declension masculine and feminine" & vbCrLf & "3rd declension neuter" & vbCrLf & "4th declension masculine and feminine, in -us" & vbCrLf & "4th declension neuter, nouns in -u" & vbCrLf & "5th declension, nouns in -es"
        '
        'DeclNote
        '
        Me.DeclNote.BackColor = System.Drawing.Color.Yellow
        Me.DeclNote.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DeclNote.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeclNote.ForeColor = System.Drawing.Color.Blue
        Me.DeclNote.Location = New System.Drawing.Point(8, 190)
        Me.DeclNote.Name = "DeclNote"
        Me.DeclNote.Size = New System.Drawing.Size(544, 40)
        Me.DeclNote.TabIndex = 4
        Me.DeclNote.Text = "Each noun is shown with its genitive singular, which gives the stem" & vbCrLf & "that the endings are added to (reg- in rex, regis)."
        Me.DeclNote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpDecls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(560, 238)
        Me.Controls.Add(Me.Heading)
        Me.Controls.Add(Me.DeclCodes)
        Me.Controls.Add(Me.DeclNotes)
        Me.Controls.Add(Me.DeclExamples)
        Me.Controls.Add(Me.DeclNote)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "HelpDecls"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Latin Noun Master - the Declensions"
        Me.ResumeLayout(False)

    End Sub
End Class
