''' <summary>
''' Checks the File and Help menu items, opening each dialog through its ToolStripMenuItem and
''' replying with Answer. New Game is tried with both Cancel and OK, and About is read for its text.
''' </summary>
Public Class MenuTests

    <Fact>
    Public Sub NewGameOkResetsToFirstRoundOfEraAndCancelKeepsGame()
        Using Form As MainForm = Started()
            Form.ComboBox1.SelectedIndex = 3
            Form.Wager5.PerformClick()
            Form.RightButton.PerformClick()
            Answer(Of FileNewDialog)(AddressOf Form.NewGameToolStripMenuItem.PerformClick, Sub(Dialog) Dialog.Cancel_Button.PerformClick())
            ' Round index 3 with Wager5 made the score 1000, and Cancel keeps it.
            Assert.Equal("$1,000", Form.ScoreBox.Text)

            Form.Wager1.PerformClick()
            Answer(Of FileNewDialog)(AddressOf Form.NewGameToolStripMenuItem.PerformClick, Sub(Dialog) Dialog.OK_Button.PerformClick())
            Assert.Equal("$0", Form.ScoreBox.Text)
            Assert.Equal("", Form.ClueBox.Text)
            ' From index 3, OK clears the score and clue and goes back to index 2, whose clue
            ' value is 100.
            Assert.Equal(2, Form.ComboBox1.SelectedIndex)
            Assert.Equal("$100", Form.Wager1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutNamesProgramAndVersionAndCloses()
        Using Form As MainForm = Started()
            Dim Shown As String = Nothing
            Answer(Of HelpAboutDialog)(AddressOf Form.AboutJeopardyChallengerToolStripMenuItem.PerformClick,
                                       Sub(Dialog)
                                           Shown = Dialog.Label1.Text
                                           Dialog.OK_Button.PerformClick()
                                       End Sub)
            Assert.Contains("Jeopardy Challenger", Shown)
            ' The dialog's version matches the assembly version of the EXE holding MainForm.
            Assert.Contains(GetType(MainForm).Assembly.GetName().Version.ToString(), Shown)
        End Using
    End Sub

End Class
