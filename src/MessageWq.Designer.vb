<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageWq
    Inherits MessageQs

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Heading
        '
        Me.Heading.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Heading.ForeColor = System.Drawing.Color.Black
        Me.Heading.Text = "Warning"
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
        'MessageWq
        '
        Me.Name = "MessageWq"
        Me.ResumeLayout(False)

    End Sub
End Class
