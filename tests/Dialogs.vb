''' <summary>
''' Answers a modal dialog: ShowDialog blocks the click that opens it, so Reply runs from
''' Application.Idle, inside the dialog's own loop, once a dialog of type T is shown.
''' </summary>
Friend Module Dialogs
    Friend Sub Answer(Of T As Form)(ByVal Opener As Action, ByVal Reply As Action(Of T))
        Dim Answered As Boolean = False
        Dim Handler As EventHandler =
            Sub(sender, e)
                For Each Open As Form In Application.OpenForms
                    If TypeOf Open Is T AndAlso Open.Visible AndAlso Not Answered Then
                        Answered = True
                        Reply(CType(Open, T))
                        Exit For
                    End If
                Next
            End Sub
        AddHandler Application.Idle, Handler
        Try
            Opener()
        Finally
            RemoveHandler Application.Idle, Handler
        End Try
        Assert.True(Answered, GetType(T).Name + " was not shown")
    End Sub

    ''' <summary>The main window as the program opens it.</summary>
    Friend Function Started() As MainForm
        Dim Form As New MainForm
        Form.Show()
        Return Form
    End Function
End Module
