''' <summary>
''' Answers the modal windows that the program opens while a test runs: a timer on the test's
''' thread finds each one, notes its title and texts, and lets the test's answer close it.
''' </summary>
Friend Class Dialogs
    Implements IDisposable

    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly timer As New Timer With {.Interval = 100}
    Private ReadOnly answer As Action(Of Form)

    Public Sub New(Optional ByVal answer As Action(Of Form) = Nothing)
        Me.answer = If(answer, Sub(dialog) dialog.Close())
        AddHandler timer.Tick, AddressOf Tick
        timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms
            If dialog.Modal AndAlso dialog.Visible Then
                timer.Stop()
                Seen.Add((dialog.Text & ": " & String.Join(" ", TextsOf(dialog))).Trim())
                Try
                    answer(dialog)
                Catch
                    dialog.Close()
                End Try
                timer.Start()
                Exit For
            End If
        Next
    End Sub

    ' A message box draws its text itself: it is one of the window's own string fields.
    Private Shared Function TextsOf(ByVal dialog As Form) As IEnumerable(Of String)
        Return From field In dialog.GetType().GetFields(Reflection.BindingFlags.Instance Or
                   Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.DeclaredOnly)
               Where field.FieldType Is GetType(String)
               Select CStr(field.GetValue(dialog))
    End Function

    ''' <summary>
    ''' An answer for a file dialog: types the path as the file name and accepts it.
    ''' </summary>
    Public Shared Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(dialog)
                   Dim name = dialog.Controls.OfType(Of ComboBox).Single(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown)
                   name.Text = path
                   CType(dialog.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Dispose()
    End Sub
End Class
