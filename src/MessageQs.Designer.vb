<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageQs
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
        Me.Choice1.Text = "Yes"
        '
        'Choice2
        '
        Me.Choice2.Text = "No"
        Me.Choice2.Visible = True
        '
        'MessageQs
        '
        Me.Name = "MessageQs"
        Me.ResumeLayout(False)

    End Sub
End Class
