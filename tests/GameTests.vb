' Windows Forms under Mono is not safe across threads: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives Form1 through its controls the way a user would and checks the rolls and score it shows.
''' Play fills in the game count, die type and guess, clicks play, and reads the rolls back one per
''' line from the label. When a call blocks the test thread inside a message loop, such as
''' Application.Run or a message box, AfterTick queues the closing or inspecting work to run from
''' within that loop.
''' </summary>
Public Class GameTests
    ' Runs the action from the message loop of this thread, once a modal loop or Run has started.
    Private Shared Sub AfterTick(action As Action)
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   ' Stops first, so the action runs once even if it starts its
                                   ' own message loop.
                                   timer.Stop()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    Private Shared Function Play(form As Form1, games As Integer, twelveSides As Boolean, guess As String) As String()
        ' SelectedIndex is zero-based: three games selects index 2.
        form.cboNumGames.SelectedIndex = games - 1
        form.rdoTwelveSided.Checked = twelveSides
        form.rdoSixSided.Checked = Not twelveSides
        form.txtGuess.Text = guess
        form.cmdPlay.PerformClick()
        ' RemoveEmptyEntries keeps an empty or trailing line from counting as a roll.
        Return form.lblShowRolls.Text.Split(New String() {vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    <Fact>
    Public Sub StartShowsForm1AndClosingItEndsTheRun()
        Dim mainWindow As Form = Nothing
        AfterTick(Sub()
                      ' Form 0 is the startup form that Run showed; closing it lets Run return.
                      mainWindow = DiceRolling.My.MyProject.Application.OpenForms(0)
                      mainWindow.Close()
                  End Sub)
        DiceRolling.My.MyProject.Application.Run(New String() {})
        Assert.IsType(Of Form1)(mainWindow)
        Assert.True(mainWindow.IsDisposed)
    End Sub

    <Fact>
    Public Sub PlayListsEachRollAndScoresTheMatches()
        Using form As New Form1
            form.Show()
            Dim aboveSix As Boolean = False
            For round As Integer = 1 To 200
                ' Even rounds use double points: rolls 2, 5, 2 with a guess of 2 score 2 × 2 = 4.
                Dim doublePoints As Boolean = round Mod 2 = 0
                form.chkDoublePoints.Checked = doublePoints
                Dim rolls As String() = Play(form, 3, True, "2")
                Assert.Equal(3, rolls.Length)
                Assert.All(rolls, Sub(roll) Assert.InRange(CInt(roll), 1, 12))
                ' Over 200 rounds of three twelve-sided rolls, the chance that no roll exceeds six
                ' is 0.5^600.
                aboveSix = aboveSix OrElse rolls.Any(Function(roll) CInt(roll) > 6)
                Dim matches As Integer = rolls.Count(Function(roll) roll = "2")
                Assert.Equal(If(doublePoints, 2, 1) * matches, CInt(form.lblScore.Text))
                Assert.All(Play(form, 2, False, "2"), Sub(roll) Assert.InRange(CInt(roll), 1, 6))
            Next
            Assert.True(aboveSix)
        End Using
    End Sub

    <Fact>
    Public Sub GuessThatIsNotANumberShowsTheMessageAndKeepsTheRolls()
        Using form As New Form1
            form.Show()
            Play(form, 1, False, "3")
            Dim rolls As String = form.lblShowRolls.Text
            ' The last guess is too large for an Integer.
            For Each guess As String In {"abc", "", "99999999999"}
                Dim message As Object = Nothing
                AfterTick(Sub()
                              ' Mono's message box is a form of its own that keeps its text in a private field.
                              Dim dialog As Form = Application.OpenForms(Application.OpenForms.Count - 1)
                              message = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(dialog)
                              dialog.Close()
                          End Sub)
                ' Blocks inside the message box's loop until the timer closes it.
                Play(form, 2, False, guess)
                Assert.Equal("You have to guess a number!", message)
                Assert.Equal(rolls, form.lblShowRolls.Text)
            Next
        End Using
    End Sub
End Class
