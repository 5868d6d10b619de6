Imports System.Windows.Forms
Imports WindowsApplication1
Imports Xunit

Public Class StartTests
    <Fact>
    Public Sub StartShowsGoogleWithSmartAppAndClosingOn_AndSmartAppButtonOpensItsExplanation()
        Using form As New Form1()
            form.Show()
            ' These checks run after Show, so they see the state the form sets up when it first
            ' loads.
            Assert.True(CType(form.Controls("RadioButton1"), RadioButton).Checked)
            Assert.True(CType(form.Controls("CheckBox1"), CheckBox).Checked)
            Assert.True(CType(form.Controls("CheckBox2"), CheckBox).Checked)
            ' Label1 stays hidden until a search is made with CheckBox1 off.
            Assert.False(form.Controls("Label1").Visible)

            CType(form.Controls("Button2"), Button).PerformClick()
            ' Application.OpenForms finds the shown explanation window by its name.
            Dim smartApp = Application.OpenForms("Form2")
            Assert.True(smartApp.Visible)
            Assert.StartsWith("Smart app will make this application smarter.", smartApp.Controls("Label1").Text)
            ' The Using block disposes only Form1, so Form2 is closed here.
            smartApp.Close()
        End Using
    End Sub
End Class
