<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageHs
    Inherits MessageBase

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Heading
        '
        Me.Heading.BackColor = System.Drawing.Color.Magenta
        Me.Heading.ForeColor = System.Drawing.Color.White
        Me.Heading.Text = "High Scores"
        '
        'Choice1
        '
        Me.Choice1.Text = "OK"
        '
        'MessageHs
        '
        Me.Name = "MessageHs"
        Me.ResumeLayout(False)

    End Sub
End Class
