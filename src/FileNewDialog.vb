''' <summary>
''' FileExitDialog's OK / Cancel choice, asking whether to start a new game. OK returns
''' DialogResult.OK from ShowDialog; Cancel or closing the window returns Cancel.
''' </summary>
Public Class FileNewDialog
    Inherits FileExitDialog

    Public Sub New()
        MyBase.New()

        Text = "New Game"
        Label1.Text = "Are you sure you want to start a new game?"
    End Sub

End Class
