Imports System.IO
Imports WindowsApplication1
Imports Xunit

' Each search's address is read from the file that the stand-in browser, stubs/xdg-open,
' appends it to.
Public Class SearchTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance for each test, so each test gets its own empty temp file, and
    ''' each opened address adds one line to it.
    ''' </summary>
    Private ReadOnly opened As String = Path.GetTempFileName()
    Private ReadOnly form As New Form1()

    Public Sub New()
        Environment.SetEnvironmentVariable("SUPER_SEARCH_OPENED", opened)
        ' Showing the form makes Button1 visible and selectable, and PerformClick raises Click
        ' only then.
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' In the close-after-search test the search has already disposed the form.
        form.Dispose()
        File.Delete(opened)
    End Sub

    Private Function Control(name As String) As Object
        ' A wrong name returns Nothing, so the test fails at the late-bound Text, Checked or
        ' PerformClick call.
        Return form.Controls(name)
    End Function

    Private Function Search(text As String) As String()
        Control("TextBox1").Text = text
        Control("Button1").PerformClick()
        ' This returns every address opened so far in the test, not only this search's address.
        Return File.ReadAllLines(opened)
    End Function

    <Theory>
    <InlineData("RadioButton1", "abc def", "https://www.google.co.in/search?hl=en&newwindow=1&tbo=d&site=&source=hp&q=abc+def")>
    <InlineData("RadioButton1", "c++ & c# tips", "https://www.google.co.in/search?hl=en&newwindow=1&tbo=d&site=&source=hp&q=c%2B%2B+%26+c%23+tips")>
    <InlineData("RadioButton2", "taj mahal", "http://www.google.co.in/search?hl=en&newwindow=1&site=imghp&tbm=isch&source=hp&biw=1366&bih=664&q=taj+mahal")>
    <InlineData("RadioButton3", "2002 riots", "https://www.youtube.com/results?search_query=2002+riots")>
    <InlineData("RadioButton4", "New Delhi", "http://en.wikipedia.org/wiki/New_Delhi")>
    <InlineData("RadioButton5", "abc song", "http://www.google.co.in/cse?cx=YOUR_CSE_ID&ie=UTF-8&q=abc+song")>
    <InlineData("RadioButton6", "why is the sky blue", "http://www.answers.com/search?q=why+is+the+sky+blue")>
    <InlineData("RadioButton7", "stock market", "http://timesofindia.indiatimes.com/topic/stock-market")>
    <InlineData("RadioButton8", "example.com", "www.example.com")>
    <InlineData("RadioButton8", "www.example.com", "www.example.com")>
    <InlineData("RadioButton8", "https://example.com", "https://example.com")>
    Public Sub SearchWithSmartAppOffOpensTheChosenSitesAddress(site As String, text As String, address As String)
        ' With Smart app off, the radio button alone picks the site, whatever keywords the text
        ' holds.
        Control("CheckBox2").Checked = False
        Control(site).Checked = True
        Assert.Equal({address}, Search(text))
    End Sub

    <Theory>
    <InlineData("2002 riots video", "https://www.youtube.com/results?search_query=2002+riots+video")>
    <InlineData("taj mahal images", "http://www.google.co.in/search?hl=en&newwindow=1&site=imghp&tbm=isch&source=hp&biw=1366&bih=664&q=taj+mahal+images")>
    <InlineData("new delhi wiki", "http://en.wikipedia.org/wiki/new_delhi_wiki")>
    <InlineData("abc song download", "http://www.google.co.in/cse?cx=YOUR_CSE_ID&ie=UTF-8&q=abc+song+download")>
    <InlineData("www.example.com", "www.example.com")>
    <InlineData("what is www.example.com", "https://www.google.co.in/search?hl=en&newwindow=1&tbo=d&site=&source=hp&q=what+is+www.example.com")>
    <InlineData("cricket news", "http://timesofindia.indiatimes.com/topic/cricket-news")>
    Public Sub SmartAppKeywordsPickTheSite(text As String, address As String)
        ' Smart app is on by default. A keyword like "video" or "images" picks the site but stays
        ' in the query. "wiki" gives new_delhi_wiki, with spaces turned to underscores and case
        ' kept. A bare address opens directly, but inside a sentence it falls back to Google.
        Assert.Equal({address}, Search(text))
    End Sub

    <Fact>
    Public Sub SearchWithCloseAfterSearchCheckedClosesTheWindow()
        Search("abc def")
        ' CheckBox1 starts checked, so the search alone disposes the form.
        Assert.True(form.IsDisposed)
    End Sub

    <Fact>
    Public Sub SearchWithCloseAfterSearchUncheckedKeepsTheWindowShowingTheLastSearch()
        Control("CheckBox1").Checked = False
        Search("abc def")
        Assert.True(form.Visible)
        Assert.True(Control("Label1").Visible)
        Assert.Equal("Last searched: abc def", Control("Label1").Text)
        ' The search empties the text box after recording it in Label1.
        Assert.Equal("", Control("TextBox1").Text)
    End Sub

    <Fact>
    Public Sub LastReplaysThePreviousSearch()
        Control("CheckBox1").Checked = False
        Search("abc def")
        Dim address = "https://www.google.co.in/search?hl=en&newwindow=1&tbo=d&site=&source=hp&q=abc+def"
        ' Both searches append, so the file holds the first address twice.
        Assert.Equal({address, address}, Search("last;"))
    End Sub
End Class
