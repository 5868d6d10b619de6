''' <summary>
''' Opens a web search or address built from the typed text. On click, keyword rules may first pick
''' a target site by checking one of the option buttons. The checked option then decides which
''' address is launched, with the text URL-encoded. One check box turns the keyword rules on, and
''' the other either closes the form after a search or keeps the text as the last search. A hidden
''' label holds that last query so a "last;" entry can recall it. On load the form sets its defaults
''' and warns if the network is down or Caps Lock is on.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        RadioButton1.Select()
        ' Both boxes start checked, so keyword detection runs and the form closes after its first
        ' search. If this changes CheckBox1's state, its CheckedChanged handler below hides
        ' Label1.
        CheckBox2.Checked = True
        CheckBox1.Checked = True
        Label1.Text = ""
        Label2.Text = ""
        ' Label2 stays hidden; it only stores the previous query for the "last;" recall.
        Label2.Hide()
        If My.Computer.Network.IsAvailable Then

        Else
            MsgBox("Internet is not connected")
        End If
        If My.Computer.Keyboard.CapsLock = True Then
            MsgBox("Your Caps lock is on")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Only a zero-length entry is rejected; text made only of spaces goes on to the search.
        If TextBox1.Text.Length = 0 Then
            MsgBox("Please enter text")
        Else
            ' The rules are tried in order and the first match wins, so "news video" selects the
            ' video option because that test comes before the news test. If no rule matches,
            ' whichever option was already checked is kept.
            If CheckBox2.Checked = True Then
                If TextBox1.Text.Contains("www.") And Not TextBox1.Text.Trim().Contains(" ") Then
                    RadioButton8.Checked = True
                ElseIf TextBox1.Text.Contains("video ") Or TextBox1.Text.Contains(" video") Or TextBox1.Text.Contains(" video ") Then
                    RadioButton3.Checked = True
                ElseIf TextBox1.Text.Contains(" wikipidea") Or TextBox1.Text.Contains("wikipidea ") Or TextBox1.Text.Contains(" wikipidea ") Then
                    RadioButton4.Checked = True
                ElseIf TextBox1.Text.Contains("last;") Then
                    ' This swaps in the stored query without checking any option, so it is
                    ' searched with the option already selected. Before any search Label2 is
                    ' empty, so the box becomes empty and that empty text is what gets sent.
                    TextBox1.Text = Label2.Text
                ElseIf TextBox1.Text.Contains(" song download ") Or TextBox1.Text.Contains(" song download") Then
                    RadioButton5.Checked = True
                ElseIf TextBox1.Text.Contains("images ") Or TextBox1.Text.Contains(" images ") Or TextBox1.Text.Contains(" image ") Or TextBox1.Text.Contains(" image") Or TextBox1.Text.Contains("image ") Then
                    RadioButton2.Checked = True
                ElseIf TextBox1.Text.Contains(" mp3 download ") Or TextBox1.Text.Contains(" mp3 download") Or TextBox1.Text.Contains("mp3 download") Or TextBox1.Text.Contains("mp3 download ") Then
                    RadioButton5.Checked = True
                ElseIf TextBox1.Text.Contains(" news ") Or TextBox1.Text.Contains(" news") Or TextBox1.Text.Contains("news") Then
                    RadioButton7.Checked = True
                ElseIf TextBox1.Text.Contains(" wiki ") Or TextBox1.Text.Contains(" wiki") Then
                    RadioButton4.Checked = True
                End If
            End If

            ' Each branch opens the site's address with the text encoded. Wikipedia and Times of
            ' India first swap spaces for their separator and swap back after, so the label shows
            ' readable text; a separator typed there also turns into a space.
            If RadioButton1.Checked = True Then
                Process.Start("https://www.google.co.in/search?hl=en&newwindow=1&tbo=d&site=&source=hp&q=" + Net.WebUtility.UrlEncode(TextBox1.Text))

            ElseIf RadioButton2.Checked = True Then
                Process.Start("http://www.google.co.in/search?hl=en&newwindow=1&site=imghp&tbm=isch&source=hp&biw=1366&bih=664&q=" + Net.WebUtility.UrlEncode(TextBox1.Text))

            ElseIf RadioButton3.Checked = True Then
                Process.Start("https://www.youtube.com/results?search_query=" + Net.WebUtility.UrlEncode(TextBox1.Text))

            ElseIf RadioButton4.Checked = True Then
                If TextBox1.Text.Contains(" ") Then
                    TextBox1.Text = TextBox1.Text.Replace(" ", "_")
                End If
                Process.Start("http://en.wikipedia.org/wiki/" + Net.WebUtility.UrlEncode(TextBox1.Text))
                If TextBox1.Text.Contains("_") Then
                    TextBox1.Text = TextBox1.Text.Replace("_", " ")
                End If

            ElseIf RadioButton5.Checked = True Then
                Process.Start("http://www.google.co.in/cse?cx=YOUR_CSE_ID&ie=UTF-8&q=" + Net.WebUtility.UrlEncode(TextBox1.Text))

            ElseIf RadioButton6.Checked = True Then
                Process.Start("http://www.answers.com/search?q=" + Net.WebUtility.UrlEncode(TextBox1.Text))

            ElseIf RadioButton7.Checked = True Then
                If TextBox1.Text.Contains(" ") Then
                    TextBox1.Text = TextBox1.Text.Replace(" ", "-")
                End If
                Process.Start("http://timesofindia.indiatimes.com/topic/" + Net.WebUtility.UrlEncode(TextBox1.Text))
                If TextBox1.Text.Contains("-") Then
                    TextBox1.Text = TextBox1.Text.Replace("-", " ")
                End If

            ElseIf RadioButton8.Checked = True Then
                If TextBox1.Text.Contains("www.") Or TextBox1.Text.Contains("://") Then
                    Process.Start(TextBox1.Text)
                Else
                    Process.Start("www." + TextBox1.Text)
                End If

            End If
            ' Because the separators were already swapped back above, the labels record the text
            ' with spaces. Clearing the box leaves it ready for the next entry.
            If CheckBox1.Checked = True Then
                Close()
            Else
                Label1.Text = "Last searched: " + TextBox1.Text
                Label2.Text = TextBox1.Text
                TextBox1.Text = ""
            End If
        End If
    End Sub


    Private Sub RadioButton8_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton8.CheckedChanged

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        ' This keeps the last-searched line visible only while close-after-search is off, since
        ' otherwise the form closes before it could be read.
        If CheckBox1.Checked = True Then
            Label1.Hide()
        Else
            Label1.Show()
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form2.Show()
    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

    End Sub
End Class
