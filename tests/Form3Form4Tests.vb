Imports System.Windows.Forms
Imports FlatOut2_client_Server
Imports Xunit

<Collection("Forms")>
Public Class Form3Form4Tests

    <Fact>
    Public Sub Start_ShowsTheWelcomePictureOverTheMainWindowUntilItClosesItself()
        NewGameFolder()
        StartForm1()
        ' Starting Form1 also shows the welcome Form3 on top of other windows.
        Dim welcome = Application.OpenForms.OfType(Of Form3)().Single()
        Assert.True(welcome.Visible AndAlso welcome.TopMost)

        ' Within 3.5 seconds it has closed itself.
        Pump(3500)
        Assert.True(welcome.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutButton_OpensTheAboutWindowAndItsButtonClosesIt()
        NewGameFolder()
        ' Button4 opens Form4 without blocking.
        StartForm1().Button4.PerformClick()
        Dim about = Application.OpenForms.OfType(Of Form4)().Single()
        ' The about text carries the program's name and version.
        Assert.Equal("FlatOut2_Manager_v2.0", about.Label1.Text)

        about.Button1.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

End Class
