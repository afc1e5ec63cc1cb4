Imports System.Drawing.Text

''' <summary>
''' Holds the running score and the pending clue value for one player. Every displayed amount omits
''' "$" only for round indexes 4 and 5.
''' </summary>
Public Class MainForm
    Private ClueValue As Integer = 0
    Private Score As Integer = 0
    Private Charity As Boolean = True
    Private HouseMin As Integer = 1000  ' $1000 is the minimum house amount.
    Private Multiplier As Integer = 200 ' default Multiplier is 200, for Jeopardy (2001-present). It changes when the "Round" combo box index changes.
    Private FJWager As Boolean = False  ' Hold out until the end of the game to determine if FJ is met.

    ''' <summary>
    ''' The embedded family replaces the designer's fonts, so these assignments must follow
    ''' InitializeComponent. Sizes match the designer values.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' 05/10/2008 - Embedding fonts in the EXE is a must to make for good portability and easy maintenance for multiple platforms.
        Wager1.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wager2.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wager3.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wager4.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Wager5.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 17.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ClueBox.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ScoreBox.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        WrongButton.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RightButton.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DDButton.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        FJButton.Font = New System.Drawing.Font(FontSupport.EmbeddedFonts.Families(0), 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))

        ' This fires SelectedIndexChanged (from -1 to 0), which sets Multiplier and the wager
        ' button text. It must come after InitializeComponent.
        ComboBox1.SelectedIndex = 0     ' Initialize "Round" combo box to the first round.
    End Sub

    ''' <summary>
    ''' Clears the score, clue value and pending final wager, and turns the score box back to blue.
    ''' The round stays in the same era.
    ''' </summary>
    Private Sub GameReset() ' Resets the game back to initial state.
        Score = 0
        ClueValue = 0

        ClueBox.Text = Nothing
        FJWager = False
        ScoreBox.BackColor = Drawing.Color.Blue

        ' Setting SelectedIndex to a different round fires SelectedIndexChanged, which restores
        ' Multiplier and the wager labels. If the index is already the first of its pair, no event
        ' fires, but Multiplier already matches that round.
        Select Case ComboBox1.SelectedIndex ' Each era's round pair resets to its first round: 0, 2, 4 (Super), 6 & 8.
            Case Is = 0, 1
                ' "$#,##0" shows zero as "$0" and -1200 as "-$1,200".
                ScoreBox.Text = Score.ToString("$#,##0")
                ComboBox1.SelectedIndex = 0
            Case Is = 2, 3
                ScoreBox.Text = Score.ToString("$#,##0")
                ComboBox1.SelectedIndex = 2
            Case Is = 4, 5
                ScoreBox.Text = Score.ToString("#,##0")
                ComboBox1.SelectedIndex = 4
            Case Is = 6, 7
                ScoreBox.Text = Score.ToString("$#,##0")
                ComboBox1.SelectedIndex = 6
            Case Is = 8, 9
                ScoreBox.Text = Score.ToString("$#,##0")
                ComboBox1.SelectedIndex = 8
        End Select
    End Sub

    Private Sub Wager1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wager1.Click
        ' Example: in round index 1 (Multiplier 400), Wager1 is 400 and Wager3 is 1200. Picking a
        ' regular clue cancels a pending final wager.
        ClueValue = 1 * Multiplier
        FJWager = False
        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                ClueBox.Text = ClueValue.ToString("#")
            Case Else
                ' "$#" has no thousands separator, so 1000 shows as "$1000".
                ClueBox.Text = ClueValue.ToString("$#")
        End Select
    End Sub

    Private Sub Wager2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wager2.Click
        ClueValue = 2 * Multiplier
        FJWager = False
        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                ClueBox.Text = ClueValue.ToString("#")
            Case Else
                ClueBox.Text = ClueValue.ToString("$#")
        End Select
    End Sub

    Private Sub Wager3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wager3.Click
        ClueValue = 3 * Multiplier
        FJWager = False
        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                ClueBox.Text = ClueValue.ToString("#")
            Case Else
                ClueBox.Text = ClueValue.ToString("$#")
        End Select
    End Sub

    Private Sub Wager4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wager4.Click
        ClueValue = 4 * Multiplier
        FJWager = False
        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                ClueBox.Text = ClueValue.ToString("#")
            Case Else
                ClueBox.Text = ClueValue.ToString("$#")
        End Select
    End Sub

    Private Sub Wager5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wager5.Click
        ClueValue = 5 * Multiplier
        FJWager = False
        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                ClueBox.Text = ClueValue.ToString("#")
            Case Else
                ClueBox.Text = ClueValue.ToString("$#")
        End Select
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Determine what "Multiplier" to use first, based on "ComboBox1.SelectedIndex".
        Select Case ComboBox1.SelectedIndex ' there are 10 combinations.
            Case Is = 0, 3, 4   ' Single Jeopardy (2001-present) / Double Jeopardy (1984-2001) / Super Jeopardy (1990)
                Multiplier = 200
            Case Is = 1 ' Double Jeopardy (2001-present)
                Multiplier = 400
            Case Is = 2 ' Single Jeopardy (1984-2001)
                Multiplier = 100
            Case Is = 5 ' Super Double Jeopardy (1990)
                Multiplier = 500
            Case Is = 6 ' Single Jeopardy (1978-1979)
                Multiplier = 25
            Case Is = 7 ' Double Jeopardy (1978-1979)
                Multiplier = 50
            Case Is = 8 ' Single Jeopardy (1964-1975)
                Multiplier = 10
            Case Is = 9 ' Double Jeopardy (1964-1975)
                Multiplier = 20
        End Select

        ' Since we figured out what Multiplier to use, display the Wager Values accordingly.
        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                Wager1.Text = (1 * Multiplier).ToString("#")
                Wager2.Text = (2 * Multiplier).ToString("#")
                Wager3.Text = (3 * Multiplier).ToString("#")
                Wager4.Text = (4 * Multiplier).ToString("#")
                Wager5.Text = (5 * Multiplier).ToString("#")

                ScoreBox.Text = Score.ToString("#,##0")
            Case Else
                Wager1.Text = (1 * Multiplier).ToString("$#")
                Wager2.Text = (2 * Multiplier).ToString("$#")
                Wager3.Text = (3 * Multiplier).ToString("$#")
                Wager4.Text = (4 * Multiplier).ToString("$#")
                Wager5.Text = (5 * Multiplier).ToString("$#")

                ScoreBox.Text = Score.ToString("$#,##0")
        End Select

        ' When "Round" combo box changes, change ClueValue = 0 and ClueBox.Text = Nothing.
        ClueValue = 0
        ClueBox.Text = Nothing
    End Sub

    Private Sub RightButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RightButton.Click
        Score = Score + ClueValue

        ' A score of exactly zero stays blue.
        If Score < 0 Then                           ' ScoreBox.BackColor will turn Red from Blue when Score is < 0.
            ScoreBox.BackColor = Drawing.Color.Red
        Else
            ScoreBox.BackColor = Drawing.Color.Blue
        End If

        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                ScoreBox.Text = Score.ToString("#,##0")
            Case Else
                ScoreBox.Text = Score.ToString("$#,##0")
        End Select

        ' 02/26/2009 - FJWager. When the user clicks FJButton and has a positive score to have a FJWager clue value.
        '              Once the FJWager clue is answered, the user is asked to "Play Again?"
        If FJWager = True Then
            ' By this point the score text has changed and ClueValue is already 0, but FJWager is
            ' still True. The dialog therefore gets the final score.
            Dim GameOverBox As New GameOverDialog(Score, ComboBox1.SelectedIndex)

            ' Any result other than Yes or No leaves FJWager set. The next Right or Wrong then
            ' adds 0 and shows this dialog again.
            Select Case GameOverBox.ShowDialog()
                Case DialogResult.Yes
                    ' GameReset zeroes the score and returns the round list to the first round of
                    ' the current era.
                    GameReset() ' The user wants to Play Again.
                Case DialogResult.No
                    ' Closes this form; nothing is reset first.
                    Close()     ' The user doesn't want to Play Again.
            End Select
        End If
    End Sub

    Private Sub WrongButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WrongButton.Click
        Score = Score - ClueValue

        If Score < 0 Then                           ' ScoreBox.BackColor will turn Red from Blue when Score is < 0.
            ScoreBox.BackColor = Drawing.Color.Red
        Else
            ScoreBox.BackColor = Drawing.Color.Blue
        End If

        Select Case ComboBox1.SelectedIndex
            Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                ScoreBox.Text = Score.ToString("#,##0")
            Case Else
                ScoreBox.Text = Score.ToString("$#,##0")
        End Select

        ' 02/26/2009 - FJWager. When the user clicks FJButton and has a positive score to have a FJWager clue value.
        '              Once the FJWager clue is answered, the user is asked to "Play Again?"
        If FJWager = True Then
            ' Same end-of-game step as in RightButton_Click, using the score after the wrong
            ' answer is subtracted.
            Dim GameOverBox As New GameOverDialog(Score, ComboBox1.SelectedIndex)

            Select Case GameOverBox.ShowDialog()
                Case DialogResult.Yes
                    GameReset() ' The user wants to Play Again.
                Case DialogResult.No
                    Close()     ' The user doesn't want to Play Again.
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Any change to the score text zeroes the clue value, so a second Right or Wrong click scores
    ''' nothing until a new value is picked. The handler also fires from GameReset and round
    ''' changes. Setting the same text raises no event, so callers that must clear the value do it
    ''' themselves.
    ''' </summary>
    Private Sub ScoreBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ScoreBox.TextChanged
        ' When "Score" changes, change ClueValue = 0 and ClueBox.Text = Nothing.
        ClueValue = 0
        ClueBox.Text = Nothing
    End Sub

    ''' <summary>
    ''' The dialog receives the current score, round index and multiplier. Only an OK result changes
    ''' the clue value.
    ''' </summary>
    Private Sub DDButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DDButton.Click
        Dim DailyDoubleBox As New DDDialog(Score, ComboBox1.SelectedIndex, Multiplier)

        If DailyDoubleBox.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ClueValue = Convert.ToInt32(DailyDoubleBox.WagerBox.Value)
            Select Case ComboBox1.SelectedIndex
                Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                    ClueBox.Text = ClueValue.ToString("#")
                Case Else
                    ClueBox.Text = ClueValue.ToString("$#")
            End Select
            ' A Daily Double wager replaces any pending final wager, so answering it does not end
            ' the game.
            FJWager = False
        End If
    End Sub

    Private Sub FJButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FJButton.Click
        ' Only a positive score may place a final wager. Zero or negative goes straight to the
        ' end-of-game choice.
        If Score > 0 Then   ' if Score > 0 then proceed with FJDialog, else pop up NoFJDialog to "Play Again?" or "Game Over!"
            Dim FinalJeopardyBox As New FJDialog(Score, ComboBox1.SelectedIndex)

            If FinalJeopardyBox.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ClueValue = Convert.ToInt32(FinalJeopardyBox.WagerBox.Value)
                Select Case ComboBox1.SelectedIndex
                    Case Is = 4, 5  ' dealing with Super Jeopardy, need to exclude the "$".
                        ClueBox.Text = ClueValue.ToString("#")
                    Case Else
                        ClueBox.Text = ClueValue.ToString("$#")
                End Select
                ' Marks the next Right or Wrong as the last answer of the game.
                FJWager = True
            End If
        Else
            Dim GameOverBox As New NoFJDialog(Score, ComboBox1.SelectedIndex)

            Select Case GameOverBox.ShowDialog()
                Case DialogResult.Yes
                    GameReset() ' The user wants to Play Again.
                Case DialogResult.No
                    Close()     ' The user doesn't want to Play Again.
            End Select
        End If
    End Sub

    Private Sub AboutJeopardyChallengerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutJeopardyChallengerToolStripMenuItem.Click
        Dim AboutDialog As New HelpAboutDialog
        AboutDialog.ShowDialog()
    End Sub

    Private Sub NewGameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewGameToolStripMenuItem.Click
        If FileNewDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            GameReset()
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        If FileExitDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Close()
        End If
    End Sub

End Class
