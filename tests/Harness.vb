''' <summary>
''' What the tests share: a fresh start of the program's state, and a message pump that waits
''' for the program's own timers.
''' </summary>
Friend Module Harness

    ''' <summary>
    ''' Closes every window, drops Form1's default instance, and puts the unit stand-in and the
    ''' connection back as at the program's start.
    ''' </summary>
    Friend Sub Fresh()
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            open.Dispose()
        Next
        DalveLin.My.MyProject.Forms.Form1 = Nothing
        IgnitionUnit.Reset()
        ftConnectStatus = 0
        avrConnectStatus = 0
        comErr = 0
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds, five seconds at the most; tells whether it held.
    ''' </summary>
    Friend Function Pump(ByVal condition As Func(Of Boolean)) As Boolean
        Dim deadline As Date = Date.Now.AddSeconds(5)
        Do Until condition()
            If Date.Now > deadline Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' Pumps messages until Form1's Timer1 has ticked once more.
    ''' </summary>
    Friend Function Tick(ByVal form As Form1) As Boolean
        Dim ticked As Boolean = False
        Dim handler As EventHandler = Sub() ticked = True
        AddHandler form.Timer1.Tick, handler
        Try
            Return Pump(Function() ticked)
        Finally
            RemoveHandler form.Timer1.Tick, handler
        End Try
    End Function

    ''' <summary>
    ''' Clicks a button of Form1 as a user does: on its tab page, brought to the front first.
    ''' </summary>
    Friend Sub Press(ByVal button As Button)
        Dim parent As Control = button.Parent
        Do Until TypeOf parent Is TabPage
            parent = parent.Parent
        Loop
        CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
        button.PerformClick()
    End Sub

    Friend Sub SetLiveWord(ByVal address As Integer, ByVal value As Integer)
        IgnitionUnit.Live(address) = CByte(value And &HFF)
        IgnitionUnit.Live(address + 1) = CByte(value >> 8)
    End Sub
End Module
