''' <summary>
''' Launches a racing game with a command line assembled from the form's controls, and keeps the
''' user's choices between runs. On load it restores saved choices from a config file, a server list
''' from a text file and the checked mods from a "patch" file, and it lists the .bfs archives found
''' in the working directory. Timer1 rebuilds the command line into Label4 on every tick, and
''' Button3 runs that text through Shell. The save handlers write the three files back in the layout
''' that Form1_Load reads, so each reader must change together with its writer. The two Label2 mouse
''' handlers share x and y to drag the window, and the notify icon handlers toggle its visibility.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Hold the cursor's offset from the form's top-left corner. Label2_MouseDown sets them on
    ''' press, and Label2_MouseMove reads them while dragging.
    ''' </summary>
    Dim x, y As Int16 'переменные для перемещения за окном

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Under Mono the Web tab is placed only when it is added again once the form has its window.
        TabControl1.TabPages.Remove(TabPage3) : TabControl1.TabPages.Add(TabPage3)


        'игра поискать если не найдется хрен с ним
        If System.IO.File.Exists("FlatOut2.exe") Then
        Else : MessageBox.Show("Переместите файлы программы в папку с игрой FlatOut2", "Так надо")
            Application.Exit()
        End If

        'встречающая картинка
        Dim Welcome As New Form3
        ' The welcome form is shown modeless and Timer1 starts straight away, so Label4 is being
        ' rebuilt while that form is still open.
        Welcome.Show()
        Timer1.Enabled = True

        'конфигурационный файл
        Dim str(1) As String

        ' The config is read strictly by line position: role, network type, profile, stats export,
        ' password use and timeout, the order Button1_Click writes them. A missing line reads as
        ' Nothing, and the matching radio buttons then stay as they were.
        Dim ConfigFile = "FlatOut2_manager_config.cfg"

        If System.IO.File.Exists(ConfigFile) Then
            Dim zapis As System.IO.StreamReader = System.IO.File.OpenText(ConfigFile)
            str(1) = zapis.ReadLine()

            'выбор между серв-клиент
            If str(1) = "client" Then : RadioButton5.Checked = True
            ElseIf str(1) = "server" Then : RadioButton6.Checked = True
            End If

            'выбор: интернет или локалка
            str(1) = zapis.ReadLine()
            If str(1) = "lan" Then : RadioButton1.Checked = True
            ElseIf str(1) = "host" Then : RadioButton2.Checked = True
            End If

            'восстанавливаем номер профиля
            str(1) = zapis.ReadLine()
            ' The profile text is restored as it was saved, and Timer1_Tick places it after
            ' -profilenr=.
            ComboBox1.Text = str(1)

            'И нужен ли нам XML документ
            str(1) = zapis.ReadLine()
            If str(1) = "xmlYes" Then : RadioButton3.Checked = True
            ElseIf str(1) = "xmlNo" Then : RadioButton4.Checked = True
            End If

            'И нужен ли нам PASS
            str(1) = zapis.ReadLine()
            If str(1) = "passYes" Then : RadioButton14.Checked = True
            ElseIf str(1) = "passNo" Then : RadioButton13.Checked = True
            End If

            'таймаут
            str(1) = zapis.ReadLine()
            ' Restores the value Timer1_Tick uses for -join_timeout= in client mode.
            TextBox2.Text = str(1)

            zapis.Close()
        End If

        'пытаемся подгрузить базу серверов
        Dim str2(1) As String
        Dim ServersFile = "FlatOut2_manager_baze.txt"

        If System.IO.File.Exists(ServersFile) Then
            Dim zapis As System.IO.StreamReader = System.IO.File.OpenText(ServersFile)

            str2(1) = zapis.ReadLine()
            ' Val takes the leading number of each line, so loading stops at a blank line, at end
            ' of file, or at an entry whose leading number is zero, such as one starting with a
            ' letter. Entries after that point stay in the file but are not listed.
            Do While Val(str2(1)) <> 0
                ListBox1.Items.Add(str2(1))
                str2(1) = zapis.ReadLine()
            Loop

            zapis.Close()
        End If

        'задаем имя XML файлу
        TextBox1.Text = System.DateTime.Today.Year & "." & System.DateTime.Today.Month & "." & System.DateTime.Today.Day & "_" & System.Net.Dns.GetHostName

        'проверим что за моды уже установлены
        Dim path As String = FileIO.FileSystem.CurrentDirectory
        Dim dirinfo As New System.IO.DirectoryInfo(path)
        Dim files As System.IO.FileSystemInfo()
        Dim i As Int16
        ' Only .bfs archives in the working directory are listed, minus the four names tested
        ' next. Because of that, patch1.bfs, which Button18_Click always writes first to "patch",
        ' never matches a list item.
        files = dirinfo.GetFileSystemInfos("*.bfs")
        For i = 0 To files.GetUpperBound(0)
            If files(i).Name <> "patch1.bfs" And files(i).Name <> "fo2a.bfs" And files(i).Name <> "fo2b.bfs" And files(i).Name <> "fo2c.bfs" Then CheckedListBox1.Items.Add(files(i).Name)
        Next

        'UI модов - mod GUI
        Dim mody(1) As String
        Dim PatchFile = "patch"

        ' "patch" holds one archive name per line. Reading stops at the first empty line or at end
        ' of file, because Nothing compares equal to "" in VB, and each name checks every list
        ' item with the same text.
        If System.IO.File.Exists(PatchFile) Then
            Dim zapis2 As System.IO.StreamReader = System.IO.File.OpenText(PatchFile)
            mody(1) = zapis2.ReadLine()
            Dim j1 As Int16 = 0
            Do While mody(1) <> ""
                For j1 = 0 To CheckedListBox1.Items.Count - 1
                    If CheckedListBox1.GetItemText(CheckedListBox1.Items.Item(j1)) = mody(1) Then CheckedListBox1.SetItemChecked(j1, True)
                Next
                mody(1) = zapis2.ReadLine()
            Loop

            zapis2.Close()
        End If

        'настраиваем UI в зависимости от времени суток
        Dim TimeK As String = "Хай, "
        ' The branches are tested in ascending order, so each one covers the hours from the bound
        ' before it. For example, 17 falls under the third greeting.
        If TimeOfDay.Hour < 8 Then : TimeK = "Дай поспать программе, "
        ElseIf TimeOfDay.Hour < 16 Then : TimeK = "Работать надо, а не в игрушки играть, "
        ElseIf TimeOfDay.Hour < 19 Then : TimeK = "Чето хоцца погоняти, "
        ElseIf TimeOfDay.Hour < 22 Then : TimeK = "Пора бы кого-нибудь обогнать, "
        ElseIf TimeOfDay.Hour < 24 Then : TimeK = "Плохо ездить не запретишь, "
        End If

        Label1.Text = TimeK & Player & "!"

        'пасхальные пасхалки - easter eggs
        Dim TimeSec As Int16 = System.DateTime.Now.Second
        If TimeSec = 44 Then Button24.Visible = True
        If TimeSec = 32 Then GroupBox1.Visible = False
        If TimeSec = 49 Then Beep() : MessageBox.Show("Программа не хочет работать, пока " & Player & "!", "Ленивое окно") : Application.Exit()
        If TimeSec > 56 Then Beep() : MessageBox.Show("Программа обламывается работать, попробуй исчо " & Player & "!", "Обломное окно окно") : Application.Exit()

    End Sub


    Private Sub Label2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseDown

        ' Screen coordinates are used for both cursor and form, so the difference stays valid
        ' while the form moves.
        x = System.Windows.Forms.Control.MousePosition.X - Me.Location.X
        y = System.Windows.Forms.Control.MousePosition.Y - Me.Location.Y

    End Sub

    Private Sub Label2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label2.MouseMove

        If System.Windows.Forms.Control.MouseButtons = Windows.Forms.MouseButtons.Left Then

            ' The form keeps the cursor's offset, so it follows the cursor without jumping.
            Me.Left = System.Windows.Forms.Control.MousePosition.X - x
            Me.Top = System.Windows.Forms.Control.MousePosition.Y - y

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Создаем файл
        Dim Path As String = "FlatOut2_manager_config.cfg"
        ' FileMode.Create truncates an existing config, so the file holds only what this click
        ' writes.
        Dim MyFileStream As New IO.FileStream(Path, IO.FileMode.Create)
        ' Создаем потоковый объект
        Dim tw As New IO.StreamWriter(MyFileStream)
        Dim q As Object


        'можно запоминать монографию преыдущей игры
        If RadioButton5.Checked = True Then : q = "client" : tw.WriteLine(q, 1, 50)
        ElseIf RadioButton6.Checked = True Then : q = "server" : tw.WriteLine(q, 1, 50)
        End If

        If RadioButton1.Checked = True Then : q = "lan" : tw.WriteLine(q, 1, 50)
        ElseIf RadioButton2.Checked = True Then : q = "host" : tw.WriteLine(q, 1, 50)
        End If

        'и номер профиля
        q = ComboBox1.Text : tw.WriteLine(q, 1, 50)

        If RadioButton3.Checked = True Then : q = "xmlYes" : tw.WriteLine(q, 1, 50)
        ElseIf RadioButton4.Checked = True Then : q = "xmlNo" : tw.WriteLine(q, 1, 50)
        End If

        If RadioButton14.Checked = True Then : q = "passYes" : tw.WriteLine(q, 1, 50)
        ElseIf RadioButton13.Checked = True Then : q = "passNo" : tw.WriteLine(q, 1, 50)
        End If

        q = TextBox2.Text : tw.WriteLine(q, 1, 50)

        ' Закрываем потоковый объект
        tw.Close()
        ' Закрываем файл
        MyFileStream.Close()

        ' After saving, the program exits unless the current second is 11, 24 or 37. In those
        ' cases only a message is shown and the form stays open.
        Dim TimeSec As Int16 = DateTime.Now.Second
        If TimeSec = 24 Or TimeSec = 37 Or TimeSec = 11 Then _
        MessageBox.Show("Может лучше чуток погонять?, " & Player, "Окно убеждения") Else Application.Exit()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Hides rather than closes the form, so a click on NotifyIcon1 can show it again with its
        ' state intact.
        Me.Visible = False

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' Runs whatever Label4 holds. Timer1_Tick rewrites that text on each tick, so the command
        ' matches the controls as of the last tick.
        Shell(Label4.Text)

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' TimerZn grows by one per tick, and Button7_Click compares it with 750.
        TimerZn += 1

        'общий блок
        Dim StartS, Profile, Password, PasswordS As String
        ' The pieces are joined in a fixed order. A piece left unassigned, because neither button
        ' of its pair is checked, adds nothing, since & treats Nothing as empty. For example,
        ' profile 1, LAN, no password, no export, timeout 30 and selected server S give
        ' "FlatOut2.exe -profilenr=1 -lan -join_timeout=30 -join=S".
        StartS = "FlatOut2.exe -profilenr=" : Profile = ComboBox1.Text

        'пароль
        If RadioButton13.Checked = True Then
            TextBox3.Enabled = False
            PasswordS = ""
            Password = ""
        ElseIf RadioButton14.Checked = True Then
            TextBox3.Enabled = True
            PasswordS = " -password="
            Password = TextBox3.Text
        End If

        'блок xml
        Dim ExportS, ExportExt As String
        ' The export name is the TextBox1 text with ".xml" appended, so a name N gives "
        ' -exportstats=N.xml".
        If RadioButton3.Checked = True Then : ExportS = " -exportstats=" & TextBox1.Text : ExportExt = ".xml" : TextBox1.Enabled = True
        ElseIf RadioButton4.Checked = True Then : ExportS = "" : ExportExt = "" : TextBox1.Enabled = False
        End If

        'блок вид игры (зависит от выбранного)
        Dim VidIgri, Timeout, IP, TimeoutS, JoinS As String

        ' In client mode the server list is enabled and its selected item becomes the -join value.
        ' With nothing selected, -join= is left without a value.
        If RadioButton5.Checked = True Then 'игра клиенская
            GroupBox7.Enabled = True
            ListBox1.Enabled = True

            If RadioButton1.Checked = True Then : VidIgri = " -lan"
            ElseIf RadioButton2.Checked = True Then : VidIgri = " -host"
            End If

            TimeoutS = " -join_timeout=" : Timeout = TextBox2.Text
            JoinS = " -join=" : IP = ListBox1.SelectedItem()

            Label4.Text = StartS & Profile & VidIgri & PasswordS & Password & ExportS & ExportExt & TimeoutS & Timeout & JoinS & IP

        ElseIf RadioButton6.Checked = True Then  'игра серверская

            ' In server mode the server list is disabled and no join or timeout is added. Instead,
            ' -public_addr carries the address worked out below.
            GroupBox7.Enabled = False
            ListBox1.Enabled = False

            ' For a server, the LAN choice adds both -host and -lan, while the other choice gives
            ' -host alone.
            If RadioButton1.Checked = True Then : VidIgri = " -host -lan"
            ElseIf RadioButton2.Checked = True Then : VidIgri = " -host"
            End If

            If RadioButton3.Checked = True Then : TextBox1.Enabled = True
            ElseIf RadioButton4.Checked = True Then : TextBox1.Enabled = False
            End If

            Dim ips As String
            ' Takes the first IPv4 address the host name resolves to that is not link-local
            ' (169.254.x.x), else the first address. For the Player values listed below, a fixed
            ' address replaces it.
            Dim adrs = System.Net.Dns.GetHostEntry(System.Net.Dns.GetHostName()).AddressList
            ips = adrs(0).ToString
            For Each adr In adrs
                If adr.AddressFamily = System.Net.Sockets.AddressFamily.InterNetwork AndAlso Not adr.ToString.StartsWith("169.254.") Then ips = adr.ToString : Exit For
            Next

            Select Case Player
                Case "Racer01" : ips = "172.21.24.177"
                Case "Racer02" : ips = "172.21.131.133"
                Case "Racer03" : ips = "172.21.64.153"
                Case "Racer04" : ips = "10.204.45.37"
                Case "Racer05" : ips = "172.23.16.175"
                Case "Racer06" : ips = "172.22.17.66"
                Case "Racer07" : ips = "172.19.168.56"
                Case "Racer08" : ips = "172.20.19.29"
                Case "Racer09" : ips = "172.17.130.126"
                Case "Racer10" : ips = "172.24.64.245"
                Case "Racer11" : ips = "172.24.33.5"
                Case "Racer12" : ips = "172.23.8.18"
            End Select

            Dim PublicS = " -public_addr="
            Label4.Text = StartS & Profile & VidIgri & PasswordS & Password & ExportS & ExportExt & PublicS & ips

        End If
        

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        'удаляем из списка сервер
        If ListBox1.SelectedIndex >= 0 Then

            ' The entry is removed by index. The whole list is then rewritten to the base file,
            ' even when nothing was selected.
            Dim id = ListBox1.SelectedIndex
            ListBox1.Items.Remove(ListBox1.Items(id))

        End If

        'сохраняем в базу список серверов
        Dim Path2 As String = "FlatOut2_manager_baze.txt"

        ' FileMode.Create truncates the file, and each entry goes on its own line, the layout
        ' Form1_Load reads back.
        Dim MyFileStream2 As New IO.FileStream(Path2, IO.FileMode.Create)
        Dim tw2 As New IO.StreamWriter(MyFileStream2)
        Dim q2 As Object
        Dim i1 As Int16

        For i1 = 0 To ListBox1.Items.Count - 1
            q2 = ListBox1.Items.Item(i1)
            tw2.WriteLine(q2, 1, 50)
        Next

        tw2.Close()
        MyFileStream2.Close()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        'ссылка на IP серверы
        Dim AppIe As New SHDocVw.InternetExplorer
        ' Each link button starts a new Internet Explorer instance through SHDocVw and makes it
        ' visible before navigating.
        AppIe.Visible = True
        AppIe.Navigate("http://www.cn.ru/forum/showthread.php?t=150836")

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim AppIe As New SHDocVw.InternetExplorer
        AppIe.Visible = True
        AppIe.Navigate("http://stats-one.example/")

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim AppIe As New SHDocVw.InternetExplorer
        AppIe.Visible = True
        AppIe.Navigate("http://www.cn.ru/forum/forumdisplay.php?f=424")

    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click

        Dim AppIe As New SHDocVw.InternetExplorer
        AppIe.Visible = True
        AppIe.Navigate("http://www.cn.ru/forum/showthread.php?t=151819")

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        'добавляет новый сервер в базу данных
        Dim AddServer As New Form2
        ' Show is modeless, so this handler returns at once and the main form stays usable.
        AddServer.Show()

    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        ' Создаем файл
        Dim Path As String = "patch"
        Dim MyFileStream As New IO.FileStream(Path, IO.FileMode.Create)
        ' Создаем потоковый объект
        Dim tw As New IO.StreamWriter(MyFileStream)

        ' patch1.bfs is always written first, followed by a line break only when mod names follow.
        ' The last name is written with Write, so the file never ends in an empty line. For
        ' example, checked mods A and B give the lines "patch1.bfs", "A" and "B".
        If CheckedListBox1.CheckedItems.Count > 0 Then
            tw.WriteLine("patch1.bfs", 1, 50)
        ElseIf CheckedListBox1.CheckedItems.Count = 0 Then
            tw.Write("patch1.bfs", 1, 50)
        End If

        Dim moda As Object
        Dim i As Int16
        For i = 0 To CheckedListBox1.CheckedItems.Count - 1
            moda = CheckedListBox1.GetItemText(CheckedListBox1.CheckedItems.Item(i))
            If i < CheckedListBox1.CheckedItems.Count - 1 Then
                tw.WriteLine(moda, 1, 50)
            Else
                tw.Write(moda, 1, 50)
            End If
        Next

        ' Закрываем потоковый объект
        tw.Close()
        ' Закрываем файл
        MyFileStream.Close()

    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        'Обновлялка списка установленных модов
        Dim modyz = "patch"
        Dim i, z As Int16
        ' If "patch" is missing, the current checks are left untouched.
        If System.IO.File.Exists(modyz) Then
            Dim zapis As System.IO.StreamReader = System.IO.File.OpenText(modyz)
            Dim moda = zapis.ReadLine

            For i = 0 To CheckedListBox1.Items.Count - 1
                ' Every mod is unchecked first, so only the names in "patch" end up checked.
                CheckedListBox1.SetItemChecked(i, False)
            Next
            Do While moda <> ""
                For z = 0 To CheckedListBox1.Items.Count - 1
                    If CheckedListBox1.GetItemText(CheckedListBox1.Items.Item(z)) = moda Then
                        CheckedListBox1.SetItemChecked(z, True)
                    End If
                Next
                moda = zapis.ReadLine
            Loop

            zapis.Close()

        End If

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click


        ' Until TimerZn reaches 750, the click only shows a message. After that it disables the
        ' whole form.
        If TimerZn < 750 Then
            MessageBox.Show("Ненужная кнопка", "Ненужное окно")
        Else
            Me.Enabled = False
        End If

    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click

        ' Form1_Load makes Button24 visible only when loading happens at second 44.
        Beep()
        Beep()
        Beep()
        Beep()
        Beep()
        Beep()
        Beep()
        Beep()
        Beep()
        Beep()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        'вызов формы About
        Dim About As New Form4
        ' About is shown modeless, like the other secondary forms.
        About.Show()

    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click

        Dim AppIe As New SHDocVw.InternetExplorer
        AppIe.Visible = True
        AppIe.Navigate("http://stats-two.example/")

    End Sub

    Private Sub NotifyIcon1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseClick
        ' Toggles the window. Activate brings it to the front when it is shown again.
        If Visible = False Then
            Me.Visible = True
            Activate()
        Else : If Visible = True Then
                Me.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reached only after MouseClick has run, so this handler only needs to handle the hidden case.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        ' A double-click raises MouseClick first, which has toggled the window already, so the
        ' double-click only brings it back.
        If Visible = False Then
            Me.Visible = True
            Activate()
        End If
    End Sub
End Class
