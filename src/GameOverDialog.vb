''' <summary>
''' The end-of-game choice after the final answer: NoFJDialog's final score, "$" rule and
''' Yes / No / Cancel, without its no-money line.
''' </summary>
Public Class GameOverDialog
    Inherits NoFJDialog

    Public Sub New(ByVal Score As Integer, ByVal ComboState As Integer)
        MyBase.New(Score, ComboState)

        Text = "Game Over!"
        ' The lines below the no-money line move up into its place.
        Label1.Visible = False
        Dim Shift As Integer = Label2.Top - Label1.Top
        For Each Item As Control In New Control() {Label2, ScoreBox, Label3, YesButton, NoButton, CanButton}
            Item.Top -= Shift
        Next
        ClientSize = New Size(ClientSize.Width, ClientSize.Height - Shift)
    End Sub

End Class
