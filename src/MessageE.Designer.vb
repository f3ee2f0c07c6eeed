<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageE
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
        Me.Heading.BackColor = System.Drawing.Color.Red
        Me.Heading.ForeColor = System.Drawing.Color.Yellow
        Me.Heading.Text = "Error"
        '
        'Choice1
        '
        Me.Choice1.Text = "OK"
        '
        'MessageE
        '
        Me.Name = "MessageE"
        Me.ResumeLayout(False)

    End Sub
End Class
