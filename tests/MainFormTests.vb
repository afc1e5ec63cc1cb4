''' <summary>
''' Checks MainForm's board. The round chosen in ComboBox1 sets the five wager buttons as multiples
''' of one clue value, and a wager button puts its value in ClueBox. Right or Wrong then moves the
''' score by that value and clears it. Started shows the form, and Answer replies to the Daily
''' Double and exit dialogs while their openers block.
''' </summary>
Public Class MainFormTests

    <Fact>
    Public Sub StartShowsFirstRoundInEmbeddedFont()
        Using Form As MainForm = Started()
            ' The five buttons hold 1 to 5 times 200 in the first round, written without thousands
            ' separators.
            Assert.Equal({"$200", "$400", "$600", "$800", "$1000"}, {Form.Wager1.Text, Form.Wager2.Text, Form.Wager3.Text, Form.Wager4.Text, Form.Wager5.Text})
            Assert.Equal("$0", Form.ScoreBox.Text)
            Assert.Equal(Color.Blue, Form.ScoreBox.BackColor)
            ' The name is that of the family FontSupport loads from the EXE.
            Assert.Equal("Liberation Sans Narrow", Form.Wager1.Font.Name)
            Assert.NotNull(Form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub WagerPutsMultipleOfRoundInClueBox()
        Using Form As MainForm = Started()
            Form.ComboBox1.SelectedIndex = 1
            ' Index 1 makes the clue value 400, so the third button is 3 × 400 = 1200.
            Form.Wager3.PerformClick()
            Assert.Equal("$1200", Form.ClueBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub RightAndWrongScoreAndClearTheClue()
        Using Form As MainForm = Started()
            Form.Wager2.PerformClick()
            Form.RightButton.PerformClick()
            Assert.Equal("$400", Form.ScoreBox.Text)
            Assert.Equal("", Form.ClueBox.Text)

            Form.Wager5.PerformClick()
            Form.WrongButton.PerformClick()
            ' 400 - 1000 = -600: a negative score puts the minus before the dollar sign and turns
            ' red.
            Assert.Equal("-$600", Form.ScoreBox.Text)
            Assert.Equal(Color.Red, Form.ScoreBox.BackColor)

            ' The clue value was cleared, so a second answer scores nothing.
            Form.WrongButton.PerformClick()
            Assert.Equal("-$600", Form.ScoreBox.Text)

            ' Zero is blue.
            Form.Wager3.PerformClick()
            ' -600 + 600 = 0.
            Form.RightButton.PerformClick()
            Assert.Equal("$0", Form.ScoreBox.Text)
            Assert.Equal(Color.Blue, Form.ScoreBox.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub RoundSetsWagersReformatsScoreAndClearsClue()
        Using Form As MainForm = Started()
            Assert.Equal(10, Form.ComboBox1.Items.Count)
            Form.Wager5.PerformClick()
            Form.RightButton.PerformClick()
            Form.Wager1.PerformClick()

            Form.ComboBox1.SelectedIndex = 5
            ' Index 5 makes the clue value 500 and drops the dollar sign from the buttons and the
            ' score.
            Assert.Equal({"500", "1000", "1500", "2000", "2500"}, {Form.Wager1.Text, Form.Wager2.Text, Form.Wager3.Text, Form.Wager4.Text, Form.Wager5.Text})
            Assert.Equal("1,000", Form.ScoreBox.Text)
            Assert.Equal("", Form.ClueBox.Text)
            ' ClueBox was cleared by the round change, so this answer leaves the score at 1000.
            Form.RightButton.PerformClick()
            Assert.Equal("1,000", Form.ScoreBox.Text)
        End Using
    End Sub

    <Theory>
    <InlineData(3, "$1000", "$1,000")>
    <InlineData(4, "1000", "1,000")>
    Public Sub OnlySuperRoundsDropTheDollarSign(ByVal Round As Integer, ByVal Clue As String, ByVal Score As String)
        Using Form As MainForm = Started()
            ' Indexes 3 and 4 share the clue value 200, so Wager5 is 1000 in both; only index 4
            ' drops the dollar sign.
            Form.ComboBox1.SelectedIndex = Round
            Form.Wager5.PerformClick()
            Assert.Equal(Clue, Form.ClueBox.Text)
            Form.RightButton.PerformClick()
            Assert.Equal(Score, Form.ScoreBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DailyDoubleOkPutsWagerInClueBox()
        Using Form As MainForm = Started()
            Answer(Of DDDialog)(AddressOf Form.DDButton.PerformClick,
                                Sub(Dialog)
                                    Dialog.WagerBox.Value = 700
                                    Dialog.OK_Button.PerformClick()
                                End Sub)
            ' OK makes the chosen wager the clue value, which RightButton then scores.
            Assert.Equal("$700", Form.ClueBox.Text)
            Form.RightButton.PerformClick()
            Assert.Equal("$700", Form.ScoreBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DailyDoubleCapsAtScoreOrFiveTimesMultiplier()
        ' A score below five clues' worth may still wager that much.
        Dim Low As New DDDialog(300, 0, 200)
        ' A score of 300 is below 5 × 200 = 1000, so the cap is 1000.
        Assert.Equal(1000D, Low.WagerBox.Maximum)
        ' Above it, the score is the cap.
        Dim High As New DDDialog(3000, 0, 200)
        ' 3000 is above 1000, so the cap is the score itself.
        Assert.Equal(3000D, High.WagerBox.Maximum)
    End Sub

    <Fact>
    Public Sub DailyDoubleCancelChangesNothing()
        Using Form As MainForm = Started()
            Form.Wager2.PerformClick()
            Answer(Of DDDialog)(AddressOf Form.DDButton.PerformClick, Sub(Dialog) Dialog.Cancel_Button.PerformClick())
            ' Cancel leaves the $400 clue value from Wager2 in place.
            Assert.Equal("$400", Form.ClueBox.Text)
            Form.RightButton.PerformClick()
            Assert.Equal("$400", Form.ScoreBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitOkClosesAndCancelKeepsOpen()
        Using Form As MainForm = Started()
            Answer(Of FileExitDialog)(AddressOf Form.ExitToolStripMenuItem.PerformClick, Sub(Dialog) Dialog.Cancel_Button.PerformClick())
            Assert.False(Form.IsDisposed)
            ' Cancel leaves the main window open; OK closes and disposes it.
            Answer(Of FileExitDialog)(AddressOf Form.ExitToolStripMenuItem.PerformClick, Sub(Dialog) Dialog.OK_Button.PerformClick())
            Assert.True(Form.IsDisposed)
        End Using
    End Sub

End Class
