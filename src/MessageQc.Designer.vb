<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageQc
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
        Me.Heading.BackColor = System.Drawing.Color.Yellow
        Me.Heading.ForeColor = System.Drawing.Color.Blue
        Me.Heading.Text = "Question"
        '
        'Choice1
        '
        Me.Choice1.Text = "Continue"
        '
        'Choice2
        '
        Me.Choice2.Text = "Setup"
        Me.Choice2.Visible = True
        '
        'Choice3
        '
        Me.Choice3.Text = "Quit"
        Me.Choice3.Visible = True
        '
        'MessageQc
        '
        Me.Name = "MessageQc"
        Me.ResumeLayout(False)

    End Sub
End Class
