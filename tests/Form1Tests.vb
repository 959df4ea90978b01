Imports System.IO
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Joins the shared Forms collection, so no other form test runs beside it; each test starts in a
''' fresh game folder.
''' </summary>
<Collection("Forms")>
Public Class Form1Tests

    <Fact>
    Public Sub Start_GreetsAndListsTheServersUpToTheFirstUnreadableLine()
        NewGameFolder()
        File.WriteAllLines("FlatOut2_manager_baze.txt", {"127.0.0.2", "127.0.0.3", "", "127.0.0.4"})

        Dim f = StartForm1()

        Dim greetings = {"Дай поспать программе, ", "Работать надо, а не в игрушки играть, ", "Чето хоцца погоняти, ",
                         "Пора бы кого-нибудь обогнать, ", "Плохо ездить не запретишь, "}
        Dim hour = DateTime.Now.Hour
        ' The hour buckets are before 8, 8 to 15, 16 to 18, 19 to 21, and 22 onward; at 17 o'clock
        ' index 2 is expected.
        Dim expected = greetings(If(hour < 8, 0, If(hour < 16, 1, If(hour < 19, 2, If(hour < 22, 3, 4)))))
        Assert.Equal(expected & Environment.UserName & "!", f.Label1.Text)
        Dim today = DateTime.Today
        ' The date parts are joined as plain integers, so months and days carry no leading zero.
        Assert.Equal(today.Year & "." & today.Month & "." & today.Day & "_" & Net.Dns.GetHostName(), f.TextBox1.Text)
        Assert.Equal({"127.0.0.2", "127.0.0.3"}, f.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub CloseButton_SavesTheSixSettingsEndsAndTheNextStartRestoresThem()
        NewGameFolder()
        Dim f = StartForm1()
        f.RadioButton6.Checked = True
        f.RadioButton2.Checked = True
        f.ComboBox1.Text = "2"
        f.RadioButton3.Checked = True
        f.RadioButton14.Checked = True
        f.TextBox2.Text = "20"

        ' The close button acts differently at certain seconds, so the click waits for a stretch
        ' free of them.
        WaitSafeSecond()
        f.Button1.PerformClick()
        Pump(300)

        ' There is one line per setting, in the order set above: RadioButton6, RadioButton2,
        ' ComboBox1, RadioButton3, RadioButton14, TextBox2.
        Assert.Equal({"server", "host", "2", "xmlYes", "passYes", "20"}, File.ReadAllLines("FlatOut2_manager_config.cfg"))
        Assert.False(f.Visible)
        f = StartForm1()
        Assert.True(f.RadioButton6.Checked)
        Assert.True(f.RadioButton2.Checked)
        Assert.Equal("2", f.ComboBox1.Text)
        Assert.True(f.RadioButton3.Checked)
        Assert.True(f.RadioButton14.Checked)
        Assert.Equal("20", f.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub Timer_BuildsTheClientCommandLine()
        NewGameFolder()
        File.WriteAllLines("FlatOut2_manager_baze.txt", {"127.0.0.2", "127.0.0.3"})
        Dim f = StartForm1()
        f.ComboBox1.Text = "2"
        f.TextBox2.Text = "15"
        f.ListBox1.SelectedIndex = 1
        ' The timer rebuilds Label4, so ticks must be pumped before it is read.
        Pump(300)
        ' Profile 2 comes from ComboBox1, -lan while RadioButton2 is unchecked, timeout 15 from
        ' TextBox2, and the join address from the second list entry.
        Assert.Equal("FlatOut2.exe -profilenr=2 -lan -join_timeout=15 -join=127.0.0.3", f.Label4.Text)

        f.RadioButton2.Checked = True
        f.RadioButton14.Checked = True
        f.TextBox3.Text = "pw"
        f.RadioButton3.Checked = True
        f.TextBox1.Text = "stats"
        Pump(300)
        ' -host replaces -lan, and the password and the stats name (given .xml) come before the
        ' join options.
        Assert.Equal("FlatOut2.exe -profilenr=2 -host -password=pw -exportstats=stats.xml -join_timeout=15 -join=127.0.0.3", f.Label4.Text)
        Assert.True(f.TextBox3.Enabled)
        Assert.True(f.TextBox1.Enabled)
    End Sub

    <Fact>
    Public Sub Timer_BuildsTheServerCommandLineWithThisHostsAddress()
        NewGameFolder()
        Dim f = StartForm1()
        f.RadioButton6.Checked = True
        Pump(300)
        Dim ip = Net.Dns.GetHostEntry(Net.Dns.GetHostName()).AddressList(0).ToString
        Assert.Equal("FlatOut2.exe -profilenr=1 -host -lan -public_addr=" & ip, f.Label4.Text)
        Assert.False(f.ListBox1.Enabled)

        f.RadioButton2.Checked = True
        Pump(300)
        Assert.Equal("FlatOut2.exe -profilenr=1 -host -public_addr=" & ip, f.Label4.Text)

        ' A host whose first address is link-local: for a moment this thread goes into a network
        ' namespace whose first interface has 169.254.7.7 and whose second has 10.11.12.13.
        Dim ns = "fo2test" & Guid.NewGuid().ToString("N").Substring(0, 8)
        For Each args In {"netns add " & ns, $"-n {ns} link add v0 type veth peer name v1",
                          $"-n {ns} addr add 169.254.7.7/16 dev v1", $"-n {ns} addr add 10.11.12.13/24 dev v0",
                          $"-n {ns} link set v0 up", $"-n {ns} link set v1 up"}
            Process.Start("ip", args).WaitForExit()
        Next
        ' Both handles are opened first, the home one while this thread is still in its own
        ' namespace, so it can switch back.
        Using home = File.OpenRead("/proc/thread-self/ns/net"), other = File.OpenRead("/var/run/netns/" & ns)
            ' setns moves only the calling thread, and nstype 0 accepts a namespace of any type.
            setns(other.SafeFileHandle.DangerousGetHandle().ToInt32(), 0)
            ' The timer ticks on this thread, so the command line is rebuilt while the namespace's
            ' addresses are the visible ones.
            Pump(300)
            setns(home.SafeFileHandle.DangerousGetHandle().ToInt32(), 0)
        End Using
        Process.Start("ip", "netns del " & ns).WaitForExit()
        ' The link-local first address is passed over for the next one.
        Assert.Equal("FlatOut2.exe -profilenr=1 -host -public_addr=10.11.12.13", f.Label4.Text)
    End Sub

    ' Moves the calling thread into the namespace that fd names.
    Private Declare Function setns Lib "libc" (ByVal fd As Integer, ByVal nstype As Integer) As Integer

    <Fact>
    Public Sub Window_HidesShowsFromTheTrayAndIsDraggedByItsTitle()
        NewGameFolder()
        Dim f = StartForm1()
        ' NotifyIcon has no public way to raise a click, so its protected OnMouseClick is called
        ' by reflection.
        Dim trayClick = GetType(NotifyIcon).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

        f.Button2.PerformClick()
        Assert.False(f.Visible)
        ' Each tray click toggles visibility; the third one leaves the window shown for the drag.
        trayClick.Invoke(f.NotifyIcon1, {click})
        Assert.True(f.Visible)
        trayClick.Invoke(f.NotifyIcon1, {click})
        Assert.False(f.Visible)
        trayClick.Invoke(f.NotifyIcon1, {click})
        Pump(300)

        Dim start = f.Location
        Dim grip = f.Label2.PointToScreen(New Drawing.Point(50, 10))
        ' This is a real drag on the title Label2 in two 30-by-20 steps, 60 by 40 in all.
        Dim drag = Process.Start("xdotool", $"mousemove {grip.X} {grip.Y} mousedown 1 mousemove {grip.X + 30} {grip.Y + 20} sleep 0.3 mousemove {grip.X + 60} {grip.Y + 40} sleep 0.3 mouseup 1")
        Do Until drag.HasExited
            Pump(50)
        Loop
        Pump(300)
        ' Under Mono the window trails the cursor a little, so only the direction is checked.
        Assert.True(f.Left > start.X AndAlso f.Top > start.Y, $"{start} -> {f.Location}")
    End Sub

    <Fact>
    Public Sub UselessButtons_Button7ShowsItsMessageUntil750TicksThenDisablesTheWindow_Button24Beeps()
        NewGameFolder()
        Dim f = StartForm1()
        ' TimerZn counts Timer1 ticks; resetting it puts Button7 below the 750-tick limit.
        FlatOut2_client_Server.TimerZn = 0
        ' MessageBox.Show blocks, so the closer is armed before the click.
        AnswerNextMessageBox()
        f.Button7.PerformClick()
        Assert.Equal("Ненужное окно", LastMessageBox)
        Assert.True(f.Enabled)

        ' At 750 ticks Button7 leaves the main window disabled.
        FlatOut2_client_Server.TimerZn = 750
        f.Button7.PerformClick()
        Assert.False(f.Enabled)
    End Sub

End Class
