''' <summary>
''' Names the program as its menus do, with the version of this EXE. OK closes it.
''' </summary>
Public Class HelpAboutDialog

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        Label1.Text = "Jeopardy Challenger" + vbCrLf + "Version " + My.Application.Info.Version.ToString()
    End Sub

End Class
