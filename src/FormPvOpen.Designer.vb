<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPvOpen
    Inherits FormPvClose

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Text = "PV open position"
        '
        'FormPvOpen
        '
        Me.Name = "FormPvOpen"
        Me.ResumeLayout(False)

    End Sub
End Class
