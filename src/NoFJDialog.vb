Partial Public Class NoFJDialog
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Score is shown as passed in; a ComboState of 4 or 5 drops the dollar sign.
    ''' </summary>
    Public Sub New(ByVal Score As Integer, ByVal ComboState As Integer)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        ScoreBox.Font = New Font(FontSupport.EmbeddedFonts.Families(0), 24, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        ' Zero and positive scores keep the blue background set in the designer.
        If Score < 0 Then
            ScoreBox.BackColor = Color.Red
        End If
        ' Negative scores get a leading minus, so -1500 shows as "-$1,500" or "-1,500".
        Select Case ComboState
            Case 4, 5
                ScoreBox.Text = Score.ToString("#,##0")
            Case Else
                ScoreBox.Text = Score.ToString("$#,##0")
        End Select
    End Sub

    Private Sub YesButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YesButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub NoButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub CanButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CanButton.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
