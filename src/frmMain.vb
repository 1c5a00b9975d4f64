''' <summary>
''' Runs a hangman game on one form. At load it reads puzzles, clue descriptions and the index of
''' the last puzzle shown from three text files beside the executable, then starts a new game at
''' once. Each new game advances the shared index, lays the puzzle's letters into twenty label slots
''' in two rows of ten, and hides the unused slots. Letter guesses or the solve box end a game with
''' a win or a loss, which updates the counters, reveals every letter, locks the board and starts a
''' blinking result label. The index is written back on exit, or when the player declines an
''' unusable puzzle, so the next run continues with the following puzzle.
''' </summary>
Public Class frmMain

    Private Structure HangmanPuzzleRecord
        Dim Puzzle As String
        Dim Clue As Integer
    End Structure

    Private Structure ClueCodeRecord
        Dim ClueCode As Integer
        Dim ClueDescription As String
    End Structure

    ''' <summary>
    ''' Letter for each board slot, indexed 1 to 20 with element 0 unused; slots 1 to 10 form the
    ''' first row and 11 to 20 the second, and a single space marks an empty slot.
    ''' </summary>
    Private mstrLabelLetter(20) As String
    ''' <summary>
    ''' Current puzzle text, with one trailing space appended by GetNextPuzzle.
    ''' </summary>
    Private mstrPuzzle As String
    ''' <summary>
    ''' Wrong letter guesses in the current game; misses 1 through 6 each show one more body part,
    ''' and the sixth loses.
    ''' </summary>
    Private mintErrorCount As Integer
    Private mintGamesPlayed As Integer
    Private mintGamesWon As Integer
    Private mintNbrOfPuzzles As Integer = 0
    Private mintNbrOfClues As Integer = 0
    ''' <summary>
    ''' Zero-based index into maudtPuzzleRec of the puzzle most recently shown; GetNextPuzzle
    ''' advances it before use, and LastPuzz.txt keeps it between runs.
    ''' </summary>
    Private mintLastPuzzle As Integer

    Private maudtPuzzleRec() As HangmanPuzzleRecord
    Private maudtClueRec() As ClueCodeRecord

    ''' <summary>
    ''' Scratch references reused by the handlers while walking the numbered buttons and labels;
    ''' they carry no state from one call to the next.
    ''' </summary>
    Private btnLetter As Button
    Private lblPuzzleLetter As Label

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Data must be loaded before the click, because starting a game reads the puzzle and clue
        ' arrays.
        LoadGameData()
        btnNewGame.PerformClick()
    End Sub

    Private Sub frmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Answering No cancels the close; otherwise the current index is saved so the next run
        ' starts at the following puzzle.
        If MsgBox("Are you sure you want to exit?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Exit") = MsgBoxResult.No Then
            e.Cancel = True
        Else
            SaveLastPuzzleNumber()
        End If
    End Sub

    Private Sub btnLetter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLetter26.Click, btnLetter25.Click, btnLetter24.Click, btnLetter23.Click, btnLetter22.Click, btnLetter21.Click, btnLetter20.Click, btnLetter19.Click, btnLetter18.Click, btnLetter17.Click, btnLetter16.Click, btnLetter15.Click, btnLetter14.Click, btnLetter13.Click, btnLetter12.Click, btnLetter11.Click, btnLetter10.Click, btnLetter9.Click, btnLetter8.Click, btnLetter7.Click, btnLetter6.Click, btnLetter5.Click, btnLetter4.Click, btnLetter3.Click, btnLetter2.Click, btnLetter1.Click
        Dim i As Integer
        Dim blnFound As Boolean
        Dim blnWinOrNot As Boolean
        Dim blnWin As Boolean

        btnLetter = CType(sender, Button)
        ' Disabling the clicked button means each letter can be guessed only once per game.
        btnLetter.Enabled = False

        ' Every slot holding the letter is revealed, so repeated letters all show at once.
        For i = 1 To 20
            If mstrLabelLetter(i) = btnLetter.Text Then
                lblPuzzleLetter = CType(GetControlByName(Me, "lblPuzzleLetter" & i), Label)
                lblPuzzleLetter.Text = btnLetter.Text
                blnFound = True
            End If
        Next
        ' The game is won once every visible slot has text; hidden slots are word gaps or unused
        ' positions.
        If blnFound = True Then
            blnWin = True
            For i = 1 To 20
                lblPuzzleLetter = CType(GetControlByName(Me, "lblPuzzleLetter" & i), Label)
                If lblPuzzleLetter.Visible = True Then
                    If lblPuzzleLetter.Text = "" Then
                        blnWin = False
                        Exit For
                    End If
                End If
            Next
            If blnWin = True Then
                lblWinLose.Text = "YOU WIN!"
                mintGamesWon = mintGamesWon + 1
                blnWinOrNot = True
            End If
        Else
            ' A miss draws the next part of the figure; the sixth miss completes it and ends the
            ' game.
            mintErrorCount = mintErrorCount + 1
            Select Case mintErrorCount
                Case 1
                    shpHead.Visible = True
                Case 2
                    linTorso.Visible = True
                Case 3
                    linArm1.Visible = True
                Case 4
                    linArm2.Visible = True
                Case 5
                    linLeg1.Visible = True
                Case 6
                    linLeg2.Visible = True
                    lblWinLose.Text = "YOU LOSE!"
                    blnWinOrNot = True
            End Select

        End If

        ' Either result ends the game: the counters update, the timer makes the result label
        ' blink, and the board is locked with the full answer shown.
        If blnWinOrNot = True Then
            mintGamesPlayed = mintGamesPlayed + 1
            lblGamesPlayed.Text = mintGamesPlayed
            lblGamesWon.Text = Format(mintGamesWon)

            lblWinLose.Visible = True
            tmrWinLose.Enabled = True

            For i = 1 To 26
                btnLetter = CType(GetControlByName(Me, "btnLetter" & i), Button)
                btnLetter.Enabled = False
            Next
            For i = 1 To 20
                lblPuzzleLetter = CType(GetControlByName(Me, "lblPuzzleLetter" & i), Label)
                If mstrLabelLetter(i) <> " " Then
                    lblPuzzleLetter.Text = mstrLabelLetter(i)
                End If
                lblPuzzleLetter.Enabled = False
            Next
            lblClue.Enabled = False
            lblPick.Enabled = False
            btnSolve.Enabled = False

        End If
    End Sub

    Private Sub btnNewGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewGame.Click
        Dim blnLoaded As Boolean
        Dim i As Integer

        ' The error count is reset once, before any retries past unusable puzzles.
        mintErrorCount = 0
        ' Each pass moves to the next puzzle. The loop ends at the first puzzle that fits and
        ' holds only letters, or the form is disposed if the player declines to continue.
        Do
            SetUpFormForNewGame()
            GetNextPuzzle()
            blnLoaded = LoadPuzzleIntoInterface()
            If blnLoaded = False Then
                If MsgBox("Puzzle '" & Trim(mstrPuzzle) & "' does not fit on the gameboard and/or contains a non-alphabetic character. Try the next available puzzle?", MsgBoxStyle.YesNo, "Bad Puzzle") = MsgBoxResult.No Then
                    ' The bad puzzle's index is saved, so the next run starts with the puzzle
                    ' after it.
                    SaveLastPuzzleNumber()
                    Me.Dispose()
                    Exit Sub
                End If
            End If
        Loop Until blnLoaded
        ' Slots still holding a space are hidden, which also leaves them out of the win check in
        ' btnLetter_Click.
        For i = 1 To 20
            lblPuzzleLetter = CType(GetControlByName(Me, "lblPuzzleLetter" & i), Label)
            lblPuzzleLetter.Visible = IIf(mstrLabelLetter(i) = " ", False, True)
        Next

    End Sub

    Private Sub btnSolve_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSolve.Click
        Dim i As Integer
        Dim strInput As String = InputBox("Type in your solution for the puzzle and click OK", "Solve Puzzle")

        ' An empty result, as when the box is cancelled, leaves the game running.
        If strInput = "" Then
            'Do nothing, user wants to continue.

        Else
            ' Trimming removes the space added in GetNextPuzzle. Only the guess is uppercased, so
            ' the stored puzzle must be in capitals to match.
            If UCase(Trim(strInput)) = Trim(mstrPuzzle) Then
                lblWinLose.Text = "YOU WIN!"
                mintGamesWon = mintGamesWon + 1
            Else
                ' A wrong solution loses at once by drawing the whole figure.
                shpHead.Visible = True
                linTorso.Visible = True
                linArm1.Visible = True
                linArm2.Visible = True
                linLeg1.Visible = True
                linLeg2.Visible = True
                lblWinLose.Text = "YOU LOSE!"
            End If
            mintGamesPlayed = mintGamesPlayed + 1
            lblGamesPlayed.Text = mintGamesPlayed
            lblGamesWon.Text = mintGamesWon
            lblWinLose.Visible = True
            tmrWinLose.Enabled = True

            ' These are the same lock-and-reveal steps as at the end of btnLetter_Click.
            For i = 1 To 26
                btnLetter = CType(GetControlByName(Me, "btnLetter" & i), Button)
                btnLetter.Enabled = False
            Next
            For i = 1 To 20
                lblPuzzleLetter = CType(GetControlByName(Me, "lblPuzzleLetter" & i), Label)
                If mstrLabelLetter(i) <> " " Then
                    lblPuzzleLetter.Text = mstrLabelLetter(i)
                End If
                lblPuzzleLetter.Enabled = False
            Next
            lblClue.Enabled = False
            lblPick.Enabled = False
            btnSolve.Enabled = False
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub tmrWinLose_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrWinLose.Tick
        ' Toggling on each tick makes the result label blink until SetUpFormForNewGame turns the
        ' timer off.
        lblWinLose.Visible = Not (lblWinLose.Visible)
    End Sub


    Private Function GetControlByName(ByVal pobjParent As Control, ByVal pstrCtlName As String) As Control
        ' Only the direct children of the given parent are searched, not controls inside nested
        ' containers, and Nothing is returned when no name matches.
        For Each objCont As Control In pobjParent.Controls
            If objCont.Name = pstrCtlName Then
                Return objCont
            End If
        Next
        Return Nothing
    End Function

    Private Sub LoadGameData()
        Dim intFn As Integer
        Dim strFileName As String

        ' HMPuzz.txt holds pairs of puzzle text and clue code, read with Input as delimited
        ' fields; the array grows by one record per pair.
        strFileName = My.Application.Info.DirectoryPath & "\HMPuzz.txt"
        intFn = FreeFile()
        FileOpen(intFn, strFileName, OpenMode.Input)
        Do Until EOF(intFn)
            mintNbrOfPuzzles = mintNbrOfPuzzles + 1
            ReDim Preserve maudtPuzzleRec(0 To mintNbrOfPuzzles - 1)
            With maudtPuzzleRec(mintNbrOfPuzzles - 1)
                'Field to hold puzzle to do
                Input(intFn, .Puzzle)
                'Field to hold clue to which puzzle corresponds
                Input(intFn, .Clue)
            End With
        Loop
        FileClose(intFn)

        ' HMClues.txt pairs each clue code with its description.
        strFileName = My.Application.Info.DirectoryPath & "\HMClues.txt"
        intFn = FreeFile()
        FileOpen(intFn, strFileName, OpenMode.Input)
        Do Until EOF(intFn)
            mintNbrOfClues = mintNbrOfClues + 1
            ReDim Preserve maudtClueRec(0 To mintNbrOfClues - 1)
            With maudtClueRec(mintNbrOfClues - 1)
                'Code for clues
                Input(intFn, .ClueCode)
                'Clue description
                Input(intFn, .ClueDescription)
            End With
        Loop
        FileClose(intFn)

        ' LastPuzz.txt holds a single integer, the index written by SaveLastPuzzleNumber.
        strFileName = My.Application.Info.DirectoryPath & "\LastPuzz.txt"
        intFn = FreeFile()
        FileOpen(intFn, strFileName, OpenMode.Input)
        Input(intFn, mintLastPuzzle)
        FileClose(intFn)
    End Sub

    Private Sub SetUpFormForNewGame()
        Dim i As Integer
        shpHead.Visible = False
        linArm1.Visible = False
        linArm2.Visible = False
        linTorso.Visible = False
        linLeg1.Visible = False
        linLeg2.Visible = False

        For i = 1 To 20
            ' Every slot is reset to a space, so LoadPuzzleIntoInterface starts from empty slots
            ' and no letters remain from the previous puzzle.
            mstrLabelLetter(i) = " "
            lblPuzzleLetter = CType(GetControlByName(Me, "lblPuzzleLetter" & i), Label)
            lblPuzzleLetter.Text = ""
            lblPuzzleLetter.Enabled = True
        Next
        lblClue.Enabled = True
        lblPick.Enabled = True

        For i = 1 To 26
            btnLetter = CType(GetControlByName(Me, "btnLetter" & i), Button)
            btnLetter.Enabled = True
        Next
        btnSolve.Enabled = True
        tmrWinLose.Enabled = False
        lblWinLose.Visible = False
    End Sub


    Private Sub GetNextPuzzle()
        Dim i As Integer

        ' The index wraps after the last record. With five puzzles (UBound 4), an index of 4
        ' becomes 0; any other index increases by one.
        If mintLastPuzzle = UBound(maudtPuzzleRec) Then
            mintLastPuzzle = 0
        Else
            mintLastPuzzle = mintLastPuzzle + 1
        End If
        ' The trailing space makes every word, including the last, end at a space for the InStr
        ' search in LoadPuzzleIntoInterface.
        mstrPuzzle = maudtPuzzleRec(mintLastPuzzle).Puzzle & " "
        ' The first clue whose code matches sets the label; if none matches, the previous clue
        ' text stays.
        For i = 0 To UBound(maudtClueRec)
            If maudtClueRec(i).ClueCode = maudtPuzzleRec(mintLastPuzzle).Clue Then
                lblClue.Text = "Clue: " & maudtClueRec(i).ClueDescription
                Exit Sub
            End If
        Next
    End Sub

    Private Function LoadPuzzleIntoInterface() As Boolean
        Dim i As Integer
        Dim intStart As Integer
        Dim intEnd As Integer
        Dim intWordLen As Integer
        Dim strWord As String
        Dim j As Integer

        ' Twenty slots plus the appended space give the 21-character limit.
        If Len(mstrPuzzle) > 21 Then
            Return False
        End If
        intStart = 1
        i = 1
        ' Words are placed left to right from slot i. A word that would run past slot 10 in the
        ' first row jumps to slot 11, the start of the second. For "HELLO WORLD ": HELLO fills
        ' slots 1 to 5 and i skips to 7; WORLD would end at slot 11, so it moves to slots 11 to
        ' 15.
        While intStart <= Len(mstrPuzzle)
            intEnd = InStr(intStart, mstrPuzzle, " ")
            strWord = Mid(mstrPuzzle, intStart, intEnd - intStart)
            intWordLen = Len(strWord)
            ' A word longer than one row, or one that would end past slot 20, cannot be placed.
            If intWordLen > 10 Then
                Return False
            ElseIf i + intWordLen > 21 Then
                Return False
            ElseIf i <= 10 Then
                If i + intWordLen > 11 Then
                    i = 11
                End If
            End If
            ' Each character must be a letter in either case. It is stored as written, so a letter
            ' button matches it only if the two texts are equal.
            For j = intStart To intStart + intWordLen - 1
                'Validation
                If Not (UCase(Mid(mstrPuzzle, j, 1)) Like "[A-Z]") Then
                    Return False
                End If
                mstrLabelLetter(i) = Mid(mstrPuzzle, j, 1)
                i += 1
            Next
            ' No gap is left after a word that ends exactly at slot 10, so the second row starts
            ' at slot 11.
            If i <> 11 Then
                'Account for blank space between words
                i += 1
            End If
            intStart = intEnd + 1
        End While
        Return True
    End Function

    Private Sub SaveLastPuzzleNumber()
        Dim intFn As Integer
        Dim strFileName As String

        strFileName = My.Application.Info.DirectoryPath & "\LastPuzz.txt"
        intFn = FreeFile()
        ' Output mode replaces the file's contents, and Write stores the integer in a form that
        ' Input reads back at load.
        FileOpen(intFn, strFileName, OpenMode.Output)
        Write(intFn, mintLastPuzzle)
        FileClose(intFn)
    End Sub
End Class
