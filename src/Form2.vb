''' <summary>
''' Shows help text about the search shortcuts: loading fills a description label, and the button
''' walks the user through an example.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "Smart app will make this application smarter. For example If you write video in the search bar it will directly redirect you to youtube"
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' MsgBox blocks until it is dismissed, so these messages appear one at a time in this
        ' order; the last three form one sentence split across boxes, so keep them together.
        MsgBox("Write last; and it will redirect you to what you searched the last time")
        MsgBox("Application will try to understand what do you want and try to make your work easier")
        MsgBox("For example if you write video in the search box")
        MsgBox("Like 2002 riots video")
        MsgBox("Then it will redirect you to youtube as it contains video")
    End Sub
End Class
