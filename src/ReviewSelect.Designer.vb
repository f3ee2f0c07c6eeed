<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReviewSelect
    Inherits ViewSelect

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'ReviewSelect
        '
        Me.Name = "ReviewSelect"
        Me.Text = "Latin Noun Master - Review of Items Selected"
        Me.ResumeLayout(False)

    End Sub
End Class
