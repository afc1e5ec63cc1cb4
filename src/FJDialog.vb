''' <summary>
''' The final wager: DDDialog's layout and "$" rule, from 0 up to the score. FJButton_Click opens
''' it only for a positive score, so a Multiplier of 0 makes DDDialog cap the wager at the score.
''' </summary>
Public Class FJDialog
    Inherits DDDialog

    Public Sub New(ByVal Score As Integer, ByVal ComboState As Integer)
        MyBase.New(Score, ComboState, 0)

        Text = "Final Jeopardy"
        Label1.Text = "It's Final Jeopardy!"
        Label2.Text = "Please enter your final wager:"
        WagerBox.Minimum = 0
    End Sub

End Class
