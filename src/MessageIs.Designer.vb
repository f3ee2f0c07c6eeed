<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MessageIs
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
        Me.Heading.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Heading.ForeColor = System.Drawing.Color.Yellow
        Me.Heading.Text = "Information"
        '
        'Choice1
        '
        Me.Choice1.Text = "OK"
        '
        'MessageIs
        '
        Me.Name = "MessageIs"
        Me.ResumeLayout(False)

    End Sub
End Class
