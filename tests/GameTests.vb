''' <summary>
''' Drives the main game window through whole games: it writes the puzzle, clue and last-position
''' files, opens a window, clicks its buttons and answers its dialogs, then reads the twenty board
''' cells and the labels. Each puzzle record pairs an answer with a clue number. The last-position
''' value names the record before the first one dealt, so with 0 play starts at the second record.
''' The board is two rows of ten cells, and a word moves to the next row only when it would not fit
''' in the rest of the current one.
''' </summary>
Public Class GameTests

    Private Shared ReadOnly Clues() As String = {"1,""ANIMAL""", "2,""GREETING"""}

    <Fact>
    Public Sub LoadLaysOutTheNextPuzzleWithItsClue()
        ' Position 0 deals HELLO WORLD with clue 2. HELLO fills cells 1-5, and WORLD cannot follow
        ' on the same row of ten, so it starts at cell 11.
        WriteGameData({"""CAT"",1", """HELLO WORLD"",2"}, Clues, 0)
        Using frm As frmMain = OpenGame()
            Assert.Equal(".....     .....     ", Board(frm))
            Assert.Equal("Clue: GREETING", frm.lblClue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GuessingFillsTheCellsToAWinOrDrawsTheManToALoss()
        WriteGameData({"""SKIP"",1", """COCOA TEA"",1", """DOG"",1"}, Clues, 0)
        Using frm As frmMain = OpenGame()
            ' C fills cells 1 and 3 of COCOA. X is a miss, which shows only the head.
            Guess(frm, "CX")
            Assert.Equal("C.C.. ...           ", Board(frm))
            Assert.True(frm.shpHead.Visible)
            Assert.False(frm.linTorso.Visible)
            Guess(frm, "OATE")
            Assert.Equal("YOU WIN!", frm.lblWinLose.Text)
            Assert.Equal({"1", "1"}, {frm.lblGamesPlayed.Text, frm.lblGamesWon.Text})
            AssertGameOver(frm)

            ' The next game is DOG, with the misses counted afresh. A, B, C, E and F are five
            ' misses and Solve stays open, so the sixth miss, H, loses and reveals the answer.
            frm.btnNewGame.PerformClick()
            Guess(frm, "ABCEF")
            Assert.True(frm.btnSolve.Enabled)
            Guess(frm, "H")
            Assert.Equal("YOU LOSE!", frm.lblWinLose.Text)
            Assert.True(frm.linLeg2.Visible)
            Assert.Equal("DOG                 ", Board(frm))
            Assert.Equal({"2", "1"}, {frm.lblGamesPlayed.Text, frm.lblGamesWon.Text})
            AssertGameOver(frm)
        End Using
    End Sub

    <Fact>
    Public Sub SolveWinsInAnyCaseLosesWhenWrongAndGoesOnWhenEmpty()
        WriteGameData({"""SKIP"",1", """CAT"",1", """DOG"",1"}, Clues, 0)
        Using frm As frmMain = OpenGame()
            Answer("Solve Puzzle", "OK", "")
            frm.btnSolve.PerformClick()
            Assert.True(frm.btnSolve.Enabled)
            Assert.Equal("0", frm.lblGamesPlayed.Text)

            ' The answer is matched without regard to case.
            Answer("Solve Puzzle", "OK", "cat")
            frm.btnSolve.PerformClick()
            Assert.Equal("YOU WIN!", frm.lblWinLose.Text)
            Assert.Equal("CAT                 ", Board(frm))
            Assert.Equal({"1", "1"}, {frm.lblGamesPlayed.Text, frm.lblGamesWon.Text})
            AssertGameOver(frm)

            frm.btnNewGame.PerformClick()
            ' A wrong answer loses at once, however few misses came before, and draws the whole
            ' man.
            Answer("Solve Puzzle", "OK", "COW")
            frm.btnSolve.PerformClick()
            Assert.Equal("YOU LOSE!", frm.lblWinLose.Text)
            Assert.All({frm.shpHead.Visible, frm.linTorso.Visible, frm.linArm1.Visible, frm.linArm2.Visible,
                        frm.linLeg1.Visible, frm.linLeg2.Visible}, AddressOf Assert.True)
            Assert.Equal("DOG                 ", Board(frm))
            Assert.Equal({"2", "1"}, {frm.lblGamesPlayed.Text, frm.lblGamesWon.Text})
            AssertGameOver(frm)
        End Using
    End Sub

    <Fact>
    Public Sub NewGameDealsTheNextPuzzleOnAFreshBoardAndSkipsABadOneOnYes()
        ' After CAT with one miss (Q), New Game deals HELLO WORLD with the man cleared and every
        ' button enabled. R2D2 is then refused, and Yes skips it to MOUSE.
        WriteGameData({"""SKIP"",1", """CAT"",1", """HELLO WORLD"",2", """R2D2"",1", """MOUSE"",1"}, Clues, 0)
        Using frm As frmMain = OpenGame()
            Guess(frm, "CQ")
            frm.btnNewGame.PerformClick()
            Assert.Equal(".....     .....     ", Board(frm))
            Assert.Equal("Clue: GREETING", frm.lblClue.Text)
            Assert.False(frm.shpHead.Visible)
            Assert.True(frm.Controls.OfType(Of Button)().All(Function(btn) btn.Enabled))

            Answer("Bad Puzzle", "Yes")
            frm.btnNewGame.PerformClick()
            Assert.Equal(".....               ", Board(frm))
            Assert.Equal("Clue: ANIMAL", frm.lblClue.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ABadPuzzleAnsweredNoSavesThePositionAndCloses()
        WriteGameData({"""SKIP"",1", """CAT"",1", """R2D2"",1", """HELLO WORLD"",2"}, Clues, 0)
        Dim frm As frmMain = OpenGame()
        ' No on the Bad Puzzle dialog closes the window, and the next start deals HELLO WORLD,
        ' past R2D2.
        Answer("Bad Puzzle", "No")
        frm.btnNewGame.PerformClick()
        AssertClosedAndTheNextStartGoesOnWithGreeting(frm)
    End Sub

    <Fact>
    Public Sub ExitAsksThenSavesThePositionForTheNextStart()
        WriteGameData({"""SKIP"",1", """CAT"",1", """HELLO WORLD"",2"}, Clues, 0)
        Dim frm As frmMain = OpenGame()
        ' No keeps the window open. Yes closes it and saves CAT's position, so the next start
        ' deals HELLO WORLD.
        Answer("Exit", "No")
        frm.btnExit.PerformClick()
        Assert.True(frm.Visible)

        Answer("Exit", "Yes")
        frm.btnExit.PerformClick()
        AssertClosedAndTheNextStartGoesOnWithGreeting(frm)
    End Sub

    <Fact>
    Public Sub AWordEndingAtCellTenNeedsNoGapAndPuzzlesThatDoNotFitAreRefused()
        ' ABCD takes cells 1-4, cell 5 is the gap, EFGHI fills 6-10 and XYZ starts row two at 11.
        ' The eleven-letter word and the three six-letter words each raise Bad Puzzle, answered
        ' Yes twice, before MOUSE.
        WriteGameData({"""SKIP"",1", """ABCD EFGHI XYZ"",1", """ABCDEFGHIJK"",1", """ABCDEF ABCDEF ABCDEF"",1", """MOUSE"",1"}, Clues, 0)
        Using frm As frmMain = OpenGame()
            Assert.Equal(".... ........       ", Board(frm))
            Answer("Bad Puzzle", "Yes", pintTimes:=2)
            frm.btnNewGame.PerformClick()
            Assert.Equal(".....               ", Board(frm))
        End Using
    End Sub

    <Fact>
    Public Sub NewGameCyclesThroughEveryPuzzleInFileOrderEachWithItsOwnClue()
        ' Position 2 is the last record, so play wraps to the first, and the fourth game repeats
        ' it.
        WriteGameData({"""HELLO WORLD"",1", """GOOD MORNING"",1", """CAT"",2"}, {"1,""Greeting""", "2,""Animal"""}, 2)
        Using frm As frmMain = OpenGame()
            Dim lstGames As New List(Of String)
            For intGame As Integer = 1 To 4
                lstGames.Add(Board(frm) & frm.lblClue.Text)
                frm.btnNewGame.PerformClick()
            Next
            Assert.Equal({".....     .....     Clue: Greeting", "....      .......   Clue: Greeting",
                          "...                 Clue: Animal", ".....     .....     Clue: Greeting"}, lstGames)
        End Using
    End Sub

    Private Shared Sub AssertClosedAndTheNextStartGoesOnWithGreeting(ByVal frm As frmMain)
        ' Closing the shown window disposes it, and a new window shows that the position was
        ' written.
        Assert.True(frm.IsDisposed)
        Using frmNext As frmMain = OpenGame()
            Assert.Equal("Clue: GREETING", frmNext.lblClue.Text)
        End Using
    End Sub

    Private Shared Sub AssertGameOver(ByVal frm As frmMain)
        Assert.True(frm.Controls.OfType(Of Button)().Where(Function(btn) btn.Name.StartsWith("btnLetter")).All(Function(btn) Not btn.Enabled))
        Assert.False(frm.btnSolve.Enabled)
        Dim blnShown As Boolean = frm.lblWinLose.Visible
        ' The win or lose label must change its visibility within two seconds, so it keeps
        ' flashing after the game ends.
        Pump(Function() frm.lblWinLose.Visible <> blnShown, 2)
        Assert.NotEqual(blnShown, frm.lblWinLose.Visible)
    End Sub

End Class
