' The forms share one display and the program's data files, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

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

    ''' <summary>
    ''' Puts the three data files beside the program, one record a line as Visual Basic's Write writes them.
    ''' </summary>
    Public Sub WriteGameData(ByVal pstrPuzzles() As String, ByVal pstrClues() As String, ByVal pintLastPuzzle As Integer)
        IO.File.WriteAllLines(DataFile("HMPuzz.txt"), pstrPuzzles)
        IO.File.WriteAllLines(DataFile("HMClues.txt"), pstrClues)
        IO.File.WriteAllText(DataFile("LastPuzz.txt"), pintLastPuzzle & ",")
    End Sub

    Public Function DataFile(ByVal pstrName As String) As String
        Return IO.Path.Combine(WindowsApplication1.My.MyProject.Application.Info.DirectoryPath, pstrName)
    End Function

    ''' <summary>
    ''' Shows a new main window, which loads the data and lays out the first game.
    ''' </summary>
    Public Function OpenGame() As frmMain
        Dim frm As New frmMain
        frm.Show()
        Pump(Function() frm.Visible)
        Return frm
    End Function

    ''' <summary>
    ''' The twenty cells: a letter, "." for an empty cell in play, " " for an unused (hidden) one.
    ''' </summary>
    Public Function Board(ByVal frm As frmMain) As String
        Dim strCells As String = ""
        For i As Integer = 1 To 20
            Dim lbl As Control = frm.Controls("lblPuzzleLetter" & i)
            strCells &= If(Not lbl.Visible, " ", If(lbl.Text = "", ".", lbl.Text))
        Next
        Return strCells
    End Function

    Public Sub Guess(ByVal frm As frmMain, ByVal pstrLetters As String)
        For Each chrLetter As Char In pstrLetters
            frm.Controls.OfType(Of Button)().First(Function(btn) btn.Text = chrLetter).PerformClick()
        Next
    End Sub

    ''' <summary>
    ''' Answers the next dialogs with this title as a person would: types the text, if any, and presses the
    ''' button. Call it before the click that opens the first of them.
    ''' </summary>
    Public Sub Answer(ByVal pstrTitle As String, ByVal pstrButton As String, Optional ByVal pstrText As String = Nothing,
                      Optional ByVal pintTimes As Integer = 1)
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick,
            Sub()
                For Each frmDialog As Form In Application.OpenForms
                    If frmDialog.Text = pstrTitle Then
                        pintTimes -= 1
                        If pintTimes = 0 Then tmr.Dispose()
                        For Each ctl As Control In frmDialog.Controls
                            If TypeOf ctl Is TextBox AndAlso pstrText IsNot Nothing Then ctl.Text = pstrText
                        Next
                        For Each ctl As Control In frmDialog.Controls
                            If ctl.Text.Replace("&", "") = pstrButton Then CType(ctl, Button).PerformClick()
                        Next
                        Exit Sub
                    End If
                Next
            End Sub
        tmr.Start()
    End Sub

End Module
