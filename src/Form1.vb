''' <summary>
''' Plays a dice-guessing game on each Play click. It rolls a six- or twelve-sided die as many times
''' as chosen in cboNumGames and compares each roll with the guess. Each match adds one point, or
''' two when chkDoublePoints is checked. The score restarts at zero on every click, and all rolls
''' are listed in lblShowRolls at the end.
''' </summary>
Public Class Form1
    Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click


        Dim intNumberToPlay As Integer
        Dim intNumberOfSides As Integer
        Dim intdieRoll As Integer

        Dim intGuess As Integer
        Dim intScore As Integer = 0
        lblScore.Text = intScore

        Dim intCount As Integer
        intNumberToPlay = cboNumGames.SelectedItem
        Dim strRolls As String = ""
        ' The range check keeps the conversion on the next line from overflowing Integer.
        ' Non-numeric input skips all rolling and shows a message instead.
        If IsNumeric(txtGuess.Text) AndAlso Math.Abs(CDbl(txtGuess.Text)) <= Integer.MaxValue Then
            intGuess = txtGuess.Text
            For intCount = 1 To intNumberToPlay
                Randomize()

                If Me.rdoSixSided.Checked Then
                    intNumberOfSides = 6
                Else
                    intNumberOfSides = 12
                End If
                ' Rnd returns a value in [0, 1), so rolls run from 1 to the number of sides. For
                ' example, with 6 sides and Rnd 0.99, Int(5.94 + 1) gives 6.
                intdieRoll = Int(intNumberOfSides * Rnd() + 1)
                strRolls = strRolls & intdieRoll & vbNewLine
                If intGuess = intdieRoll Then
                    If chkDoublePoints.Checked = True Then
                        intScore = intScore + 2
                    Else
                        intScore = intScore + 1
                    End If
                    lblScore.Text = intScore
                End If
            Next

            lblShowRolls.Text = strRolls
        Else
            MsgBox("You have to guess a number!")
        End If
    End Sub
End Class
