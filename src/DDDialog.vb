''' <summary>
''' Lets the player choose a wager. The constructor sets the prompt text, the wager box's maximum
''' and its starting value from the score and multiplier. For combo states 4 and 5 it also drops the
''' dollar sign. Both buttons record a DialogResult and then close the form.
''' </summary>
Public Class DDDialog

    Public Sub New(ByVal Score As Integer, ByVal ComboState As Integer, ByVal Multiplier As Integer)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        If Score < Multiplier * 5 Then ' If score is less than required to wager
            Select Case ComboState
                Case 4, 5
                    Label2.Text = "You may wager up to " + (Multiplier * 5).ToString("#,##0") + ":" ' Produces no $ sign
                Case Else
                    Label2.Text = "You may wager up to " + (Multiplier * 5).ToString("$#,##0") + ":" ' Produces a $ sign
            End Select
            ' When the score is below five times the multiplier, that amount is both the cap and
            ' the default, even above the score. For example, Multiplier 3 and Score 10 give 15.
            WagerBox.Maximum = Multiplier * 5
            WagerBox.Value = Multiplier * 5
        Else
            Label2.Text = "Please enter your wager:"
            ' Here the whole score is both the cap and the default wager.
            WagerBox.Maximum = Score
            WagerBox.Value = Score
        End If

        Select Case ComboState
            Case 4, 5
                Label3.Text = Nothing
                ' Label3 is emptied, and both controls are placed on the same row for these
                ' states.
                WagerBox.Location = New Point(72, 64)
                Label3.Location = New Point(64, 64)
            Case Else
                Label3.Text = "$"
        End Select

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
