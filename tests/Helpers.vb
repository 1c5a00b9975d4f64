Module Pumping

    ''' <summary>
    ''' Runs the message loop, as the program's own would, until the condition holds or the seconds run out.
    ''' </summary>
    Public Sub Pump(ByVal pfnDone As Func(Of Boolean), Optional ByVal pintSeconds As Integer = 10)
        Dim dteEnd As Date = Now.AddSeconds(pintSeconds)
        Do Until pfnDone()
            If Now > dteEnd Then Exit Sub
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

End Module
