Imports System.IO
Imports System.Threading
Imports System.Windows.Forms
Imports FlatOut2_client_Server
Imports Xunit

' Windows Forms under Mono wants one thread: one collection, no parallel run.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    Public LastMessageBox As String

    ' A new game folder holding FlatOut2.exe becomes the current folder.
    Sub NewGameFolder()
        Dim dir = Path.Combine(Path.GetTempPath(), "fo2test_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        File.WriteAllText(Path.Combine(dir, "FlatOut2.exe"), "")
        Environment.CurrentDirectory = dir
    End Sub

    ' Waits until the next few seconds hold none at which Form1_Load or Button1_Click acts
    ' differently.
    Sub WaitSafeSecond()
        Dim special = {11, 24, 32, 37, 44, 49, 57, 58, 59}
        Do While Enumerable.Range(DateTime.Now.Second, 4).Any(Function(s) special.Contains(s Mod 60))
            Thread.Sleep(100)
        Loop
    End Sub

    Sub Pump(ByVal ms As Integer)
        Dim sw = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < ms
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ' Starts a fresh main window as the program does: the default instance My.Forms.Form1.
    Function StartForm1() As Form1
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
        Next
        FlatOut2_client_Server.My.MyProject.Forms.Form1 = Nothing
        WaitSafeSecond()
        Dim main = FlatOut2_client_Server.My.MyProject.Forms.Form1
        main.Show()
        Pump(400)
        Return main
    End Function

    ' The next message box is closed as soon as it shows; its caption goes to LastMessageBox.
    Sub AnswerNextMessageBox()
        LastMessageBox = Nothing
        Dim t As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms
                    If f.GetType().Name = "MessageBoxForm" Then
                        LastMessageBox = f.Text
                        t.Stop()
                        f.Close()
                        Exit For
                    End If
                Next
            End Sub
        t.Start()
    End Sub

End Module
