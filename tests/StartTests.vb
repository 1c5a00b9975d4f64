''' <summary>
''' Runs the whole application from its start-up object and polls its open forms every 100 ms. While
''' the splash is open, the last seen state of its title label is kept, so the label must have shown
''' before the splash closed. Once the main window is visible, the board and clue are read, Yes is
''' arranged for the Exit dialog, and the window is closed so Run returns.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub TheSplashDrawsToTheEndThenTheMainWindowOpensWithTheFirstGame()
        WriteGameData({"""CAT"",1", """HELLO WORLD"",2"}, {"1,""ANIMAL""", "2,""GREETING"""}, 0)
        Dim app As New WindowsApplication1.My.MyApplication
        Dim blnTitleSeen As Boolean
        Dim strBoard As String = Nothing
        Dim tmr As New Timer With {.Interval = 100}
        AddHandler tmr.Tick,
            Sub()
                Dim frmSplash As frmSplash = Application.OpenForms.OfType(Of frmSplash)().FirstOrDefault()
                Dim frm As frmMain = Application.OpenForms.OfType(Of frmMain)().FirstOrDefault()
                If frmSplash IsNot Nothing Then
                    blnTitleSeen = frmSplash.lblCopyRight.Visible
                ElseIf frm IsNot Nothing AndAlso frm.Visible Then
                    tmr.Dispose()
                    strBoard = Board(frm) & frm.lblClue.Text
                    Answer("Exit", "Yes")
                    frm.Close()
                End If
            End Sub
        tmr.Start()
        app.Run(New String() {})
        Assert.True(blnTitleSeen)
        Assert.Equal(".....     .....     Clue: GREETING", strBoard)
    End Sub

End Class
