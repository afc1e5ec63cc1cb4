''' <summary>
''' Plays Final Jeopardy and the end of a game through MainForm's buttons, with Answer replying to
''' each FJDialog, GameOverDialog or NoFJDialog while its opener blocks. Each test builds a score
''' with a clue and an answer. It then checks which dialog FJButton opens, how the final wager moves
''' the score, and what Yes, No and Cancel leave behind.
''' </summary>
Public Class FinalTests

    <Fact>
    Public Sub FinalWagerAndAnswerEndTheGame()
        Using Form As MainForm = Started()
            Form.Wager5.PerformClick()
            Form.RightButton.PerformClick()
            ' Wager5 is $1000 in the first round, so the score is 1000 and the final wager may run
            ' from 0 up to it.
            Answer(Of FJDialog)(AddressOf Form.FJButton.PerformClick,
                                Sub(Dialog)
                                    Assert.Equal({0D, 1000D}, {Dialog.WagerBox.Minimum, Dialog.WagerBox.Maximum})
                                    Dialog.WagerBox.Value = 600
                                    Dialog.OK_Button.PerformClick()
                                End Sub)
            ' The wager of 600 becomes the clue value, so the RightButton below adds it: 1000 +
            ' 600 = 1600.
            Assert.Equal("$600", Form.ClueBox.Text)
            Dim Shown As String = Nothing
            Answer(Of GameOverDialog)(AddressOf Form.RightButton.PerformClick,
                                      Sub(Dialog)
                                          Shown = Dialog.ScoreBox.Text
                                          Dialog.YesButton.PerformClick()
                                      End Sub)
            ' Yes starts the next game: the dialog showed the final score before the main score
            ' went back to $0.
            Assert.Equal("$1,600", Shown)
            Assert.Equal("$0", Form.ScoreBox.Text)

            ' The next game is lost on an all-in final wager and not played again.
            Form.Wager5.PerformClick()
            Form.RightButton.PerformClick()
            Answer(Of FJDialog)(AddressOf Form.FJButton.PerformClick, Sub(Dialog) Dialog.OK_Button.PerformClick())
            Answer(Of GameOverDialog)(AddressOf Form.WrongButton.PerformClick,
                                      Sub(Dialog)
                                          Shown = Dialog.ScoreBox.Text
                                          Dialog.NoButton.PerformClick()
                                      End Sub)
            ' Left untouched, the wager is the whole 1000, so the wrong answer leaves 1000 - 1000
            ' = 0.
            Assert.Equal("$0", Shown)
            Assert.True(Form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub FinalCancelKeepsTheClueValue()
        Using Form As MainForm = Started()
            Form.Wager5.PerformClick()
            Form.RightButton.PerformClick()
            Form.Wager2.PerformClick()
            Answer(Of FJDialog)(AddressOf Form.FJButton.PerformClick, Sub(Dialog) Dialog.Cancel_Button.PerformClick())
            ' Cancel leaves the $400 from Wager2 as the clue value instead of a final wager.
            Assert.Equal("$400", Form.ClueBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub GameOverCancelAsksAgainAtTheNextAnswer()
        Using Form As MainForm = Started()
            Form.Wager1.PerformClick()
            Form.RightButton.PerformClick()
            Answer(Of FJDialog)(AddressOf Form.FJButton.PerformClick, Sub(Dialog) Dialog.OK_Button.PerformClick())
            Answer(Of GameOverDialog)(AddressOf Form.RightButton.PerformClick, Sub(Dialog) Dialog.CanButton.PerformClick())
            ' Wager1 gives 200, the untouched final wager doubles it to 400, and Cancel keeps that
            ' score and the game, so the next answer asks again.
            Assert.Equal("$400", Form.ScoreBox.Text)
            Answer(Of GameOverDialog)(AddressOf Form.WrongButton.PerformClick, Sub(Dialog) Dialog.YesButton.PerformClick())
            Assert.Equal("$0", Form.ScoreBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NoMoneyShowsFinalScoreThenPlaysAgainOrCloses()
        Using Form As MainForm = Started()
            Form.Wager1.PerformClick()
            Form.WrongButton.PerformClick()
            Dim Shown As TextBox = Nothing
            ' At -200 FJButton opens NoFJDialog, which shows the score red with the minus before
            ' the dollar sign.
            Answer(Of NoFJDialog)(AddressOf Form.FJButton.PerformClick,
                                  Sub(Dialog)
                                      Shown = Dialog.ScoreBox
                                      Dialog.YesButton.PerformClick()
                                  End Sub)
            Assert.Equal("-$200", Shown.Text)
            Assert.Equal(Color.Red, Shown.BackColor)
            Assert.Equal("$0", Form.ScoreBox.Text)

            ' Yes left the score at 0, which is still not positive, so NoFJDialog opens again; No
            ' closes the main window.
            Answer(Of NoFJDialog)(AddressOf Form.FJButton.PerformClick, Sub(Dialog) Dialog.NoButton.PerformClick())
            Assert.True(Form.IsDisposed)
        End Using
    End Sub

    <Theory>
    <InlineData(3, "-$1,500")>
    <InlineData(5, "-1,500")>
    Public Sub FinalScoreDropsDollarSignOnlyInSuperRounds(ByVal Round As Integer, ByVal Expected As String)
        ' Round index 3 keeps the dollar sign and index 5 drops it; both keep the thousands
        ' separator.
        Using Dialog As New NoFJDialog(-1500, Round)
            Assert.Equal(Expected, Dialog.ScoreBox.Text)
        End Using
    End Sub

End Class
