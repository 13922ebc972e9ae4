''' <summary>
''' Disables Form1 while this form loads and enables it again on closing, so Form1 can't be used
''' meanwhile.
''' </summary>
Public Class FormAbout

    Private Sub FormAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Deactivate other form
        Form1.Enabled = False
    End Sub

    Private Sub FormAbout_Closing(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closing
        'Activate other form
        Form1.Enabled = True
    End Sub
End Class
