Imports System.IO
Imports Xunit

<Collection("Forms")>
Public Class WebAndGameTests

    <Fact>
    Public Sub WebButtons_AskTheBrowserForTheirAddresses_Button8ByAClickOnTheWebTab()
        NewGameFolder()
        Dim f = StartForm1()
        Pump(3500) ' the welcome picture stands over the middle of the window until then
        Dim output As New StringWriter()
        Dim console0 = Console.Out
        ' The InternetExplorer class writes each address it navigates to on standard output, so
        ' that output is captured.
        Console.SetOut(output)
        Try
            ' Button8 is reached by real clicks: first on the centre of the third tab, then on the
            ' button itself.
            Dim tab = f.TabControl1.GetTabRect(2)
            Dim tabPoint = f.TabControl1.PointToScreen(New Drawing.Point(tab.X + tab.Width \ 2, tab.Y + tab.Height \ 2))
            Process.Start("xdotool", $"mousemove {tabPoint.X} {tabPoint.Y} click 1").WaitForExit()
            Pump(500)
            Dim button = f.Button8.PointToScreen(New Drawing.Point(20, 10))
            Process.Start("xdotool", $"mousemove {button.X} {button.Y} click 1").WaitForExit()
            Pump(500)
            f.Button9.PerformClick()
            f.Button10.PerformClick()
            f.Button23.PerformClick()
            f.Button29.PerformClick()
        Finally
            ' The console is restored in Finally so that a failing click cannot leave it
            ' redirected.
            Console.SetOut(console0)
        End Try

        Assert.Equal({"InternetExplorer: http://www.cn.ru/forum/showthread.php?t=150836",
                      "InternetExplorer: http://stats-one.example/",
                      "InternetExplorer: http://www.cn.ru/forum/forumdisplay.php?f=424",
                      "InternetExplorer: http://www.cn.ru/forum/showthread.php?t=151819",
                      "InternetExplorer: http://stats-two.example/"},
                     output.ToString().Split({Environment.NewLine}, 0).Where(Function(l) l.StartsWith("InternetExplorer: ")))
    End Sub

    <Fact>
    Public Sub Go_StartsTheGameWithTheCommandLineShownInLabel4()
        NewGameFolder()
        ' The FlatOut2.exe program built beside the tests replaces the empty placeholder and is
        ' made executable.
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FlatOut2.exe"), "FlatOut2.exe", True)
        Process.Start("chmod", "+x FlatOut2.exe").WaitForExit()
        File.WriteAllLines("FlatOut2_manager_baze.txt", {"127.0.0.2"})
        Dim f = StartForm1()
        f.ComboBox1.Text = "2"
        f.ListBox1.SelectedIndex = 0
        Pump(300)

        f.Button3.PerformClick()
        Dim sw = Stopwatch.StartNew()
        ' The game writes FlatOut2.log when it runs; the wait gives up after 15 seconds.
        Do Until File.Exists("FlatOut2.log") OrElse sw.ElapsedMilliseconds > 15000
            Pump(100)
        Loop
        Pump(300)

        ' TextBox2 is left untouched, so the default join timeout of 30 appears.
        Assert.Equal("FlatOut2.exe -profilenr=2 -lan -join_timeout=30 -join=127.0.0.2", f.Label4.Text)
        ' The log holds exactly the command line the game received.
        Assert.Equal({f.Label4.Text}, File.ReadAllLines("FlatOut2.log"))
    End Sub

    Private Shared Function StartWithMods(ByVal patch As String) As FlatOut2_client_Server.Form1
        NewGameFolder()
        ' fo2a.bfs and patch1.bfs sit beside two extra archives, and patch gets the given text.
        For Each name In {"fo2a.bfs", "patch1.bfs", "a.bfs", "b.bfs"}
            File.WriteAllText(name, "")
        Next
        File.WriteAllText("patch", patch)
        Dim f = StartForm1()
        f.TabControl1.SelectedTab = f.TabPage2
        Return f
    End Function

    Private Shared Function Names(ByVal items As IEnumerable) As String()
        ' The names are sorted, so the order in which the form lists archives doesn't matter.
        Return items.Cast(Of String)().OrderBy(Function(n) n).ToArray()
    End Function

    <Fact>
    Public Sub Mods_AtStartTheExtraArchivesAreListedAndThoseInPatchChecked()
        Dim f = StartWithMods("patch1.bfs" & vbLf & "b.bfs")
        ' Only the extra archives are listed; fo2a.bfs and patch1.bfs are not.
        Assert.Equal({"a.bfs", "b.bfs"}, Names(f.CheckedListBox1.Items))
        ' An archive is checked when patch names it.
        Assert.Equal({"b.bfs"}, Names(f.CheckedListBox1.CheckedItems))
    End Sub

    <Fact>
    Public Sub Mods_InstallWritesTheCheckedArchivesAfterPatch1IntoPatch()
        Dim f = StartWithMods("")
        f.CheckedListBox1.SetItemChecked(0, True)
        f.CheckedListBox1.SetItemChecked(1, True)
        f.Button18.PerformClick()
        ' patch holds patch1.bfs first, then every checked archive.
        Assert.Equal({"a.bfs", "b.bfs", "patch1.bfs"}, File.ReadAllLines("patch").OrderBy(Function(n) n))
        Assert.Equal("patch1.bfs", File.ReadAllLines("patch")(0))

        f.CheckedListBox1.SetItemChecked(0, False)
        f.CheckedListBox1.SetItemChecked(1, False)
        f.Button18.PerformClick()
        ' With nothing checked, patch holds patch1.bfs alone, with no line break after it.
        Assert.Equal("patch1.bfs", File.ReadAllText("patch"))
    End Sub

    <Fact>
    Public Sub Mods_RefreshChecksExactlyTheArchivesThatPatchNames()
        Dim f = StartWithMods("patch1.bfs" & vbLf & "b.bfs")
        ' patch changes on disk without the form knowing.
        File.WriteAllText("patch", "patch1.bfs" & vbLf & "a.bfs")
        ' Button19 rereads patch, unchecking b.bfs and checking a.bfs.
        f.Button19.PerformClick()
        Assert.Equal({"a.bfs"}, Names(f.CheckedListBox1.CheckedItems))
    End Sub

End Class
