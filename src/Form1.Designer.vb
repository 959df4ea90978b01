<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.GroupBox17 = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.CheckedListBox2 = New System.Windows.Forms.CheckedListBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.WebBrowser5 = New System.Windows.Forms.WebBrowser()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.WebBrowser6 = New System.Windows.Forms.WebBrowser()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.WebBrowser7 = New System.Windows.Forms.WebBrowser()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.WebBrowser8 = New System.Windows.Forms.WebBrowser()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TabControl1.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.GroupBox6.SuspendLayout
        Me.GroupBox7.SuspendLayout
        Me.GroupBox5.SuspendLayout
        Me.GroupBox4.SuspendLayout
        Me.GroupBox2.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.GroupBox3.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.GroupBox8.SuspendLayout
        Me.TabPage3.SuspendLayout
        Me.GroupBox17.SuspendLayout
        Me.Panel1.SuspendLayout
        Me.TabPage4.SuspendLayout
        Me.GroupBox9.SuspendLayout
        Me.GroupBox10.SuspendLayout
        Me.GroupBox11.SuspendLayout
        Me.GroupBox12.SuspendLayout
        Me.GroupBox13.SuspendLayout
        Me.GroupBox14.SuspendLayout
        Me.GroupBox15.SuspendLayout
        Me.TabPage5.SuspendLayout
        Me.GroupBox16.SuspendLayout
        Me.TabPage6.SuspendLayout
        Me.GroupBox18.SuspendLayout
        Me.Panel2.SuspendLayout
        Me.SuspendLayout
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(337, 20)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Привет!!!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label1, "Тебя узнали? Значит повезло...")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 38)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(400, 325)
        Me.TabControl1.TabIndex = 2
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Black
        Me.TabPage1.Controls.Add(Me.Button24)
        Me.TabPage1.Controls.Add(Me.GroupBox6)
        Me.TabPage1.Controls.Add(Me.GroupBox7)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(392, 299)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Игра"
        Me.TabPage1.ToolTipText = "Все для запуска сетевой игры"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(184, 238)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(132, 23)
        Me.Button24.TabIndex = 24
        Me.Button24.Text = "Би-Би!!!"
        Me.ToolTip1.SetToolTip(Me.Button24, "Погнали!!!!")
        Me.Button24.UseVisualStyleBackColor = true
        Me.Button24.Visible = false
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.TextBox3)
        Me.GroupBox6.Controls.Add(Me.RadioButton13)
        Me.GroupBox6.Controls.Add(Me.RadioButton14)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.ForeColor = System.Drawing.Color.White
        Me.GroupBox6.Location = New System.Drawing.Point(184, 173)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(204, 61)
        Me.GroupBox6.TabIndex = 23
        Me.GroupBox6.TabStop = false
        Me.GroupBox6.Text = "Пароль"
        Me.ToolTip1.SetToolTip(Me.GroupBox6, "Задать пароль")
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.DimGray
        Me.TextBox3.Enabled = false
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(69, 36)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(107, 20)
        Me.TextBox3.TabIndex = 15
        Me.TextBox3.Text = "PASSWORD"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox3, "Вводи пароль")
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = true
        Me.RadioButton13.Checked = true
        Me.RadioButton13.Location = New System.Drawing.Point(49, 15)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(42, 17)
        Me.RadioButton13.TabIndex = 14
        Me.RadioButton13.TabStop = true
        Me.RadioButton13.Text = "нет"
        Me.ToolTip1.SetToolTip(Me.RadioButton13, "Ф топку пароль")
        Me.RadioButton13.UseVisualStyleBackColor = true
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = true
        Me.RadioButton14.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton14.TabIndex = 13
        Me.RadioButton14.Text = "да"
        Me.ToolTip1.SetToolTip(Me.RadioButton14, "Ну куды ж мы без пароля")
        Me.RadioButton14.UseVisualStyleBackColor = true
        '
        'Label20
        '
        Me.Label20.AutoSize = true
        Me.Label20.Location = New System.Drawing.Point(22, 39)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(48, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Пароль:"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TextBox2)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(307, 62)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(81, 42)
        Me.GroupBox7.TabIndex = 16
        Me.GroupBox7.TabStop = false
        Me.GroupBox7.Text = "Таймаут"
        Me.ToolTip1.SetToolTip(Me.GroupBox7, "Определяет время в течении которого будет производиться попытка подключения к сер"& _
        "веру игры")
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.DimGray
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(8, 17)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(45, 20)
        Me.TextBox2.TabIndex = 17
        Me.TextBox2.Text = "30"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox2, "По умолчанию 30 сек. Но можно задать и поменьше")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox1)
        Me.GroupBox5.ForeColor = System.Drawing.Color.White
        Me.GroupBox5.Location = New System.Drawing.Point(184, 62)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(119, 42)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = false
        Me.GroupBox5.Text = "Номер профиля"
        Me.ToolTip1.SetToolTip(Me.GroupBox5, "Вобор номера профиля")
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.DimGray
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = true
        Me.ComboBox1.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 16)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(45, 21)
        Me.ComboBox1.TabIndex = 9
        Me.ComboBox1.Text = "1"
        Me.ToolTip1.SetToolTip(Me.ComboBox1, "Номер профиля в игре")
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DimGray
        Me.Button3.Location = New System.Drawing.Point(320, 238)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(69, 23)
        Me.Button3.TabIndex = 18
        Me.Button3.Text = "GO!!!"
        Me.ToolTip1.SetToolTip(Me.Button3, "Погнали!!!!")
        Me.Button3.UseVisualStyleBackColor = false
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(184, 4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(120, 54)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = false
        Me.GroupBox4.Text = "Вид игры"
        Me.ToolTip1.SetToolTip(Me.GroupBox4, "Выбери: быть сервером или подключиться")
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = true
        Me.RadioButton6.ForeColor = System.Drawing.Color.White
        Me.RadioButton6.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton6.TabIndex = 4
        Me.RadioButton6.Text = "сервер"
        Me.ToolTip1.SetToolTip(Me.RadioButton6, "Быть сервером")
        Me.RadioButton6.UseVisualStyleBackColor = true
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = true
        Me.RadioButton5.Checked = true
        Me.RadioButton5.ForeColor = System.Drawing.Color.White
        Me.RadioButton5.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton5.TabIndex = 3
        Me.RadioButton5.TabStop = true
        Me.RadioButton5.Text = "подключение"
        Me.ToolTip1.SetToolTip(Me.RadioButton5, "Подключиться к серверу")
        Me.RadioButton5.UseVisualStyleBackColor = true
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(184, 108)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(204, 61)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = false
        Me.GroupBox2.Text = "Экспорт в XML"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Экспорт результатов заездов в файл XML")
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.DimGray
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(69, 36)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(107, 20)
        Me.TextBox1.TabIndex = 15
        Me.TextBox1.Text = "kakashka"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Имя экспортируемого XML файла")
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = true
        Me.RadioButton4.Checked = true
        Me.RadioButton4.Location = New System.Drawing.Point(49, 15)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(42, 17)
        Me.RadioButton4.TabIndex = 14
        Me.RadioButton4.TabStop = true
        Me.RadioButton4.Text = "нет"
        Me.ToolTip1.SetToolTip(Me.RadioButton4, "Ф топку XML")
        Me.RadioButton4.UseVisualStyleBackColor = true
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = true
        Me.RadioButton3.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton3.TabIndex = 13
        Me.RadioButton3.Text = "да"
        Me.ToolTip1.SetToolTip(Me.RadioButton3, "Надо делать XML")
        Me.RadioButton3.UseVisualStyleBackColor = true
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Location = New System.Drawing.Point(3, 39)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Имя файла:"
        '
        'Label3
        '
        Me.Label3.AutoSize = true
        Me.Label3.Location = New System.Drawing.Point(176, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 13)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = ".xml"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(80, 54)
        Me.GroupBox1.TabIndex = 5
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "Сеть"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Вид сети: локальная или интернет")
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = true
        Me.RadioButton1.Checked = true
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton1.TabIndex = 6
        Me.RadioButton1.TabStop = true
        Me.RadioButton1.Text = "lan"
        Me.ToolTip1.SetToolTip(Me.RadioButton1, "Играть по локальной сети")
        Me.RadioButton1.UseVisualStyleBackColor = true
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = true
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.Text = "internet"
        Me.ToolTip1.SetToolTip(Me.RadioButton2, "Играть в интернет. Могут и бкржуи подключиться")
        Me.RadioButton2.UseVisualStyleBackColor = true
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ListBox1)
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(176, 257)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Список серверов"
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "к серверов")
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.DimGray
        Me.ListBox1.ForeColor = System.Drawing.Color.White
        Me.ListBox1.Location = New System.Drawing.Point(4, 15)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(168, 212)
        Me.ListBox1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.ListBox1, "Это список IP серверов. Можешь добавить/удалить.")
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.DimGray
        Me.Button7.Location = New System.Drawing.Point(147, 231)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(26, 23)
        Me.Button7.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.Button7, "Не нажимай на эту кнопку")
        Me.Button7.UseVisualStyleBackColor = false
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DimGray
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(3, 231)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(68, 23)
        Me.Button5.TabIndex = 19
        Me.Button5.Text = "Добавить"
        Me.ToolTip1.SetToolTip(Me.Button5, "Добавить IP в список")
        Me.Button5.UseVisualStyleBackColor = false
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DimGray
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(75, 231)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(68, 23)
        Me.Button6.TabIndex = 20
        Me.Button6.Text = "Удалить"
        Me.ToolTip1.SetToolTip(Me.Button6, "Удалить IP из списка")
        Me.Button6.UseVisualStyleBackColor = false
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Location = New System.Drawing.Point(4, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(384, 30)
        Me.Label4.TabIndex = 22
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.Black
        Me.TabPage2.Controls.Add(Me.Button19)
        Me.TabPage2.Controls.Add(Me.Button18)
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(392, 299)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "Моды"
        Me.TabPage2.ToolTipText = "Мод менеджер"
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.DimGray
        Me.Button19.ForeColor = System.Drawing.Color.White
        Me.Button19.Location = New System.Drawing.Point(259, 36)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(131, 23)
        Me.Button19.TabIndex = 3
        Me.Button19.Text = "Обновить"
        Me.ToolTip1.SetToolTip(Me.Button19, "Обновить список установленных модов")
        Me.Button19.UseVisualStyleBackColor = false
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.DimGray
        Me.Button18.ForeColor = System.Drawing.Color.White
        Me.Button18.Location = New System.Drawing.Point(259, 9)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(131, 23)
        Me.Button18.TabIndex = 2
        Me.Button18.Text = "Установить/ Удалить"
        Me.ToolTip1.SetToolTip(Me.Button18, "Установить моды помеченные галкой и удалить не помеченные")
        Me.Button18.UseVisualStyleBackColor = false
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.CheckedListBox1)
        Me.GroupBox8.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(251, 290)
        Me.GroupBox8.TabIndex = 1
        Me.GroupBox8.TabStop = false
        Me.GroupBox8.Text = "Список модов"
        Me.ToolTip1.SetToolTip(Me.GroupBox8, "Список модов")
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.BackColor = System.Drawing.Color.DimGray
        Me.CheckedListBox1.CheckOnClick = true
        Me.CheckedListBox1.ForeColor = System.Drawing.Color.White
        Me.CheckedListBox1.FormattingEnabled = true
        Me.CheckedListBox1.Location = New System.Drawing.Point(4, 19)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(243, 259)
        Me.CheckedListBox1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.CheckedListBox1, "Список всех модов, находящихся в папке с игрой. Установленные помечены галкой")
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Black
        Me.TabPage3.Controls.Add(Me.Button29)
        Me.TabPage3.Controls.Add(Me.GroupBox17)
        Me.TabPage3.Controls.Add(Me.Button23)
        Me.TabPage3.Controls.Add(Me.Button8)
        Me.TabPage3.Controls.Add(Me.Button10)
        Me.TabPage3.Controls.Add(Me.Button9)
        Me.TabPage3.Controls.Add(Me.Label17)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.WebBrowser2)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(392, 299)
        Me.TabPage3.TabIndex = 3
        Me.TabPage3.Text = "Web"
        Me.TabPage3.ToolTipText = "Что нового в сети?"
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.DimGray
        Me.Button29.Location = New System.Drawing.Point(239, 151)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(151, 23)
        Me.Button29.TabIndex = 10
        Me.Button29.Text = "Статистика Racer02"
        Me.ToolTip1.SetToolTip(Me.Button29, "Статистика фром Racer02")
        Me.Button29.UseVisualStyleBackColor = false
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Panel1)
        Me.GroupBox17.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(231, 290)
        Me.GroupBox17.TabIndex = 7
        Me.GroupBox17.TabStop = false
        Me.GroupBox17.Text = "Рейтинг кармы"
        Me.ToolTip1.SetToolTip(Me.GroupBox17, "Рейтинг кармы - это круто!")
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.WebBrowser1)
        Me.Panel1.Location = New System.Drawing.Point(4, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(223, 271)
        Me.Panel1.TabIndex = 0
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = false
        Me.WebBrowser1.AllowWebBrowserDrop = false
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = false
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(440, 267)
        Me.WebBrowser1.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.WebBrowser1, "Рейтинг кармы - особого показателя")
        Me.WebBrowser1.Url = New System.Uri("http://karma-rating.example/karma.htm", System.UriKind.Absolute)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = false
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.DimGray
        Me.Button23.Location = New System.Drawing.Point(239, 43)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(151, 23)
        Me.Button23.TabIndex = 6
        Me.Button23.Text = "О рейтинге кармы"
        Me.ToolTip1.SetToolTip(Me.Button23, "Смотреть WEB страничку про карму")
        Me.Button23.UseVisualStyleBackColor = false
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.DimGray
        Me.Button8.Location = New System.Drawing.Point(239, 70)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(151, 23)
        Me.Button8.TabIndex = 0
        Me.Button8.Text = "Заявленные сервера"
        Me.ToolTip1.SetToolTip(Me.Button8, "Смотреть на заявленные сервера")
        Me.Button8.UseVisualStyleBackColor = false
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DimGray
        Me.Button10.Location = New System.Drawing.Point(239, 97)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(151, 23)
        Me.Button10.TabIndex = 5
        Me.Button10.Text = "Форум FlatOut2"
        Me.ToolTip1.SetToolTip(Me.Button10, "Болтать сюда!!!!")
        Me.Button10.UseVisualStyleBackColor = false
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.DimGray
        Me.Button9.Location = New System.Drawing.Point(239, 124)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(151, 23)
        Me.Button9.TabIndex = 1
        Me.Button9.Text = "Статистика Racer08"
        Me.ToolTip1.SetToolTip(Me.Button9, "Статистика от Racer13 и других ему помогающих лиц")
        Me.Button9.UseVisualStyleBackColor = false
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(237, 35)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(155, 20)
        Me.Label17.TabIndex = 9
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(240, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 20)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "   Рейтинг"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(245, 8)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = false
        Me.WebBrowser2.Size = New System.Drawing.Size(459, 45)
        Me.WebBrowser2.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.WebBrowser2, "Дата, однако!")
        Me.WebBrowser2.Url = New System.Uri("http://karma-rating.example/date.htm", System.UriKind.Absolute)
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Black
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(383, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(13, 13)
        Me.Button1.TabIndex = 24
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Button1, "Вырубить")
        Me.Button1.UseVisualStyleBackColor = false
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.DimGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(368, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(13, 13)
        Me.Button2.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.Button2, "Свернуть")
        Me.Button2.UseVisualStyleBackColor = false
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.DimGray
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(400, 20)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "   FlatOut2_Manager_v2.0"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label2, "Ну а тут чего непонятного?")
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(2, 370)
        Me.Label11.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label12.Location = New System.Drawing.Point(398, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(2, 370)
        Me.Label12.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label13.Location = New System.Drawing.Point(0, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(400, 2)
        Me.Label13.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label14.Location = New System.Drawing.Point(0, 361)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(400, 2)
        Me.Label14.TabIndex = 10
        '
        'Timer1
        '
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.Controls.Add(Me.Button11)
        Me.TabPage4.Controls.Add(Me.Button12)
        Me.TabPage4.Controls.Add(Me.Button13)
        Me.TabPage4.Controls.Add(Me.GroupBox9)
        Me.TabPage4.Controls.Add(Me.GroupBox10)
        Me.TabPage4.Controls.Add(Me.GroupBox11)
        Me.TabPage4.Controls.Add(Me.Button14)
        Me.TabPage4.Controls.Add(Me.GroupBox12)
        Me.TabPage4.Controls.Add(Me.GroupBox13)
        Me.TabPage4.Controls.Add(Me.GroupBox14)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Controls.Add(Me.Label9)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(392, 308)
        Me.TabPage4.TabIndex = 0
        Me.TabPage4.Text = "Игра"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(148, 235)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(32, 23)
        Me.Button11.TabIndex = 19
        Me.Button11.UseVisualStyleBackColor = true
        '
        'Button12
        '
        Me.Button12.Enabled = false
        Me.Button12.Location = New System.Drawing.Point(76, 235)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(68, 23)
        Me.Button12.TabIndex = 18
        Me.Button12.Text = "Удалить"
        Me.Button12.UseVisualStyleBackColor = true
        '
        'Button13
        '
        Me.Button13.Enabled = false
        Me.Button13.Location = New System.Drawing.Point(4, 235)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 23)
        Me.Button13.TabIndex = 17
        Me.Button13.Text = "Добавить"
        Me.Button13.UseVisualStyleBackColor = true
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TextBox4)
        Me.GroupBox9.Location = New System.Drawing.Point(184, 212)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(134, 42)
        Me.GroupBox9.TabIndex = 16
        Me.GroupBox9.TabStop = false
        Me.GroupBox9.Text = "Таймаут подключения"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(8, 14)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(90, 20)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = "30"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.TextBox5)
        Me.GroupBox10.Controls.Add(Me.CheckBox2)
        Me.GroupBox10.Location = New System.Drawing.Point(184, 108)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(202, 42)
        Me.GroupBox10.TabIndex = 15
        Me.GroupBox10.TabStop = false
        Me.GroupBox10.Text = "Ручной ввод IP"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(106, 14)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(90, 20)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "172.21.24.177"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = true
        Me.CheckBox2.Location = New System.Drawing.Point(6, 18)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(80, 17)
        Me.CheckBox2.TabIndex = 4
        Me.CheckBox2.Text = "IP вручную"
        Me.CheckBox2.UseVisualStyleBackColor = true
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ComboBox2)
        Me.GroupBox11.Controls.Add(Me.Label6)
        Me.GroupBox11.Location = New System.Drawing.Point(184, 62)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(202, 42)
        Me.GroupBox11.TabIndex = 14
        Me.GroupBox11.TabStop = false
        Me.GroupBox11.Text = "Выбор профиля"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = true
        Me.ComboBox2.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8"})
        Me.ComboBox2.Location = New System.Drawing.Point(124, 14)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(72, 21)
        Me.ComboBox2.TabIndex = 15
        Me.ComboBox2.Text = "1"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(6, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 20)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Номер профиля:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(321, 217)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(66, 38)
        Me.Button14.TabIndex = 5
        Me.Button14.Text = "GO!!!"
        Me.Button14.UseVisualStyleBackColor = true
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RadioButton7)
        Me.GroupBox12.Controls.Add(Me.RadioButton8)
        Me.GroupBox12.Location = New System.Drawing.Point(184, 4)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(120, 54)
        Me.GroupBox12.TabIndex = 13
        Me.GroupBox12.TabStop = false
        Me.GroupBox12.Text = "Вид игры"
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = true
        Me.RadioButton7.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(61, 17)
        Me.RadioButton7.TabIndex = 1
        Me.RadioButton7.Text = "сервер"
        Me.RadioButton7.UseVisualStyleBackColor = true
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = true
        Me.RadioButton8.Checked = true
        Me.RadioButton8.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(92, 17)
        Me.RadioButton8.TabIndex = 0
        Me.RadioButton8.TabStop = true
        Me.RadioButton8.Text = "подключение"
        Me.RadioButton8.UseVisualStyleBackColor = true
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Label8)
        Me.GroupBox13.Controls.Add(Me.TextBox6)
        Me.GroupBox13.Controls.Add(Me.RadioButton9)
        Me.GroupBox13.Controls.Add(Me.RadioButton10)
        Me.GroupBox13.Enabled = false
        Me.GroupBox13.Location = New System.Drawing.Point(184, 154)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(202, 54)
        Me.GroupBox13.TabIndex = 12
        Me.GroupBox13.TabStop = false
        Me.GroupBox13.Text = "Экспорт в XML"
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Location = New System.Drawing.Point(92, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Имя файла:"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(106, 30)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(90, 20)
        Me.TextBox6.TabIndex = 2
        Me.TextBox6.Text = "kakashka.xml"
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = true
        Me.RadioButton9.Checked = true
        Me.RadioButton9.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(42, 17)
        Me.RadioButton9.TabIndex = 1
        Me.RadioButton9.TabStop = true
        Me.RadioButton9.Text = "нет"
        Me.RadioButton9.UseVisualStyleBackColor = true
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = true
        Me.RadioButton10.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(37, 17)
        Me.RadioButton10.TabIndex = 0
        Me.RadioButton10.Text = "да"
        Me.RadioButton10.UseVisualStyleBackColor = true
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RadioButton11)
        Me.GroupBox14.Controls.Add(Me.RadioButton12)
        Me.GroupBox14.Location = New System.Drawing.Point(308, 4)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(78, 54)
        Me.GroupBox14.TabIndex = 9
        Me.GroupBox14.TabStop = false
        Me.GroupBox14.Text = "Сеть"
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = true
        Me.RadioButton11.Checked = true
        Me.RadioButton11.Location = New System.Drawing.Point(6, 15)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton11.TabIndex = 0
        Me.RadioButton11.TabStop = true
        Me.RadioButton11.Text = "lan"
        Me.RadioButton11.UseVisualStyleBackColor = true
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = true
        Me.RadioButton12.Location = New System.Drawing.Point(6, 33)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton12.TabIndex = 1
        Me.RadioButton12.Text = "internet"
        Me.RadioButton12.UseVisualStyleBackColor = true
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ListBox2)
        Me.GroupBox15.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(176, 225)
        Me.GroupBox15.TabIndex = 8
        Me.GroupBox15.TabStop = false
        Me.GroupBox15.Text = "Список серверов"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = true
        Me.ListBox2.Location = New System.Drawing.Point(4, 16)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(168, 199)
        Me.ListBox2.TabIndex = 2
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Location = New System.Drawing.Point(4, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(382, 40)
        Me.Label9.TabIndex = 6
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(392, 308)
        Me.TabPage5.TabIndex = 2
        Me.TabPage5.Text = "Мод менеджер"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.CheckedListBox2)
        Me.GroupBox16.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(240, 300)
        Me.GroupBox16.TabIndex = 1
        Me.GroupBox16.TabStop = false
        Me.GroupBox16.Text = "Список модов"
        '
        'CheckedListBox2
        '
        Me.CheckedListBox2.FormattingEnabled = true
        Me.CheckedListBox2.Location = New System.Drawing.Point(4, 16)
        Me.CheckedListBox2.Name = "CheckedListBox2"
        Me.CheckedListBox2.Size = New System.Drawing.Size(232, 274)
        Me.CheckedListBox2.TabIndex = 0
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.Button15)
        Me.TabPage6.Controls.Add(Me.WebBrowser3)
        Me.TabPage6.Controls.Add(Me.Label10)
        Me.TabPage6.Controls.Add(Me.WebBrowser4)
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button17)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(392, 308)
        Me.TabPage6.TabIndex = 3
        Me.TabPage6.Text = "Web"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(250, 48)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(140, 23)
        Me.Button15.TabIndex = 5
        Me.Button15.Text = "Форум FlatOut2"
        Me.Button15.UseVisualStyleBackColor = true
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(4, 21)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(240, 282)
        Me.WebBrowser3.TabIndex = 2
        Me.WebBrowser3.Url = New System.Uri("http://karma-rating.example/karma.htm", System.UriKind.Absolute)
        '
        'Label10
        '
        Me.Label10.AutoSize = true
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 5)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Рейтинг кармы"
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(85, -11)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScrollBarsEnabled = false
        Me.WebBrowser4.Size = New System.Drawing.Size(160, 45)
        Me.WebBrowser4.TabIndex = 4
        Me.WebBrowser4.Url = New System.Uri("http://karma-rating.example/date.htm", System.UriKind.Absolute)
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(250, 75)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(140, 23)
        Me.Button16.TabIndex = 1
        Me.Button16.Text = "Статистика"
        Me.Button16.UseVisualStyleBackColor = true
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(250, 21)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(140, 23)
        Me.Button17.TabIndex = 0
        Me.Button17.Text = "Заявленные сервера"
        Me.Button17.UseVisualStyleBackColor = true
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(250, 48)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(140, 23)
        Me.Button20.TabIndex = 0
        Me.Button20.Text = "Заявленные сервера"
        Me.Button20.UseVisualStyleBackColor = true
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(250, 75)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(140, 23)
        Me.Button21.TabIndex = 5
        Me.Button21.Text = "Форум FlatOut2"
        Me.Button21.UseVisualStyleBackColor = true
        '
        'WebBrowser5
        '
        Me.WebBrowser5.AllowNavigation = false
        Me.WebBrowser5.AllowWebBrowserDrop = false
        Me.WebBrowser5.Location = New System.Drawing.Point(4, 21)
        Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.Size = New System.Drawing.Size(240, 282)
        Me.WebBrowser5.TabIndex = 2
        Me.WebBrowser5.Url = New System.Uri("http://karma-rating.example/karma.htm", System.UriKind.Absolute)
        Me.WebBrowser5.WebBrowserShortcutsEnabled = false
        '
        'Label15
        '
        Me.Label15.AutoSize = true
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204,Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Рейтинг кармы"
        '
        'WebBrowser6
        '
        Me.WebBrowser6.Location = New System.Drawing.Point(93, -11)
        Me.WebBrowser6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser6.Name = "WebBrowser6"
        Me.WebBrowser6.ScrollBarsEnabled = false
        Me.WebBrowser6.Size = New System.Drawing.Size(160, 45)
        Me.WebBrowser6.TabIndex = 4
        Me.WebBrowser6.Url = New System.Uri("http://karma-rating.example/date.htm", System.UriKind.Absolute)
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(250, 102)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(140, 23)
        Me.Button22.TabIndex = 1
        Me.Button22.Text = "Статистика"
        Me.Button22.UseVisualStyleBackColor = true
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 1000
        Me.ToolTip1.ReshowDelay = 300
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(351, 23)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 23)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "About"
        Me.ToolTip1.SetToolTip(Me.Button4, "Жми суды, посмотришь получше")
        Me.Button4.UseVisualStyleBackColor = true
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Panel2)
        Me.GroupBox18.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(231, 290)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = false
        Me.GroupBox18.Text = "Рейтинг кармы"
        Me.ToolTip1.SetToolTip(Me.GroupBox18, "Рейтинг кармы - это круто!")
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.WebBrowser7)
        Me.Panel2.Location = New System.Drawing.Point(4, 15)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(223, 271)
        Me.Panel2.TabIndex = 0
        '
        'WebBrowser7
        '
        Me.WebBrowser7.AllowNavigation = false
        Me.WebBrowser7.AllowWebBrowserDrop = false
        Me.WebBrowser7.IsWebBrowserContextMenuEnabled = false
        Me.WebBrowser7.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser7.Name = "WebBrowser7"
        Me.WebBrowser7.Size = New System.Drawing.Size(440, 267)
        Me.WebBrowser7.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.WebBrowser7, "Рейтинг кармы - особого показателя")
        Me.WebBrowser7.Url = New System.Uri("http://karma-rating.example/karma.htm", System.UriKind.Absolute)
        Me.WebBrowser7.WebBrowserShortcutsEnabled = false
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(259, 43)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(131, 23)
        Me.Button25.TabIndex = 6
        Me.Button25.Text = "О рейтинге кармы"
        Me.ToolTip1.SetToolTip(Me.Button25, "Смотреть WEB страничку про карму")
        Me.Button25.UseVisualStyleBackColor = true
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(259, 70)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(131, 23)
        Me.Button26.TabIndex = 0
        Me.Button26.Text = "Заявленные сервера"
        Me.ToolTip1.SetToolTip(Me.Button26, "Смотреть на заявленные сервера")
        Me.Button26.UseVisualStyleBackColor = true
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(259, 97)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(131, 23)
        Me.Button27.TabIndex = 5
        Me.Button27.Text = "Форум FlatOut2"
        Me.ToolTip1.SetToolTip(Me.Button27, "Болтать сюда!!!!")
        Me.Button27.UseVisualStyleBackColor = true
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(259, 124)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(131, 23)
        Me.Button28.TabIndex = 1
        Me.Button28.Text = "Статистика Racer08"
        Me.ToolTip1.SetToolTip(Me.Button28, "Статистика от Racer13 и других ему помогающих лиц")
        Me.Button28.UseVisualStyleBackColor = true
        '
        'WebBrowser8
        '
        Me.WebBrowser8.Location = New System.Drawing.Point(245, 8)
        Me.WebBrowser8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser8.Name = "WebBrowser8"
        Me.WebBrowser8.ScrollBarsEnabled = false
        Me.WebBrowser8.Size = New System.Drawing.Size(459, 45)
        Me.WebBrowser8.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.WebBrowser8, "Дата, однако!")
        Me.WebBrowser8.Url = New System.Uri("http://karma-rating.example/date.htm", System.UriKind.Absolute)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(237, 35)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(155, 20)
        Me.Label16.TabIndex = 9
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(240, 2)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(153, 20)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "   Рейтинг"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"),System.Drawing.Icon)
        Me.NotifyIcon1.Text = "FlatOut2_Manager"
        Me.NotifyIcon1.Visible = true
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(400, 363)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Form1"
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FlatOut2_Manager_v2.0"
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.GroupBox6.ResumeLayout(false)
        Me.GroupBox6.PerformLayout
        Me.GroupBox7.ResumeLayout(false)
        Me.GroupBox7.PerformLayout
        Me.GroupBox5.ResumeLayout(false)
        Me.GroupBox4.ResumeLayout(false)
        Me.GroupBox4.PerformLayout
        Me.GroupBox2.ResumeLayout(false)
        Me.GroupBox2.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.GroupBox3.ResumeLayout(false)
        Me.TabPage2.ResumeLayout(false)
        Me.GroupBox8.ResumeLayout(false)
        Me.TabPage3.ResumeLayout(false)
        Me.GroupBox17.ResumeLayout(false)
        Me.Panel1.ResumeLayout(false)
        Me.TabPage4.ResumeLayout(false)
        Me.GroupBox9.ResumeLayout(false)
        Me.GroupBox9.PerformLayout
        Me.GroupBox10.ResumeLayout(false)
        Me.GroupBox10.PerformLayout
        Me.GroupBox11.ResumeLayout(false)
        Me.GroupBox12.ResumeLayout(false)
        Me.GroupBox12.PerformLayout
        Me.GroupBox13.ResumeLayout(false)
        Me.GroupBox13.PerformLayout
        Me.GroupBox14.ResumeLayout(false)
        Me.GroupBox14.PerformLayout
        Me.GroupBox15.ResumeLayout(false)
        Me.TabPage5.ResumeLayout(false)
        Me.GroupBox16.ResumeLayout(false)
        Me.TabPage6.ResumeLayout(false)
        Me.TabPage6.PerformLayout
        Me.GroupBox18.ResumeLayout(false)
        Me.Panel2.ResumeLayout(false)
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckedListBox2 As System.Windows.Forms.CheckedListBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser5 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser6 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser7 As System.Windows.Forms.WebBrowser
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser8 As System.Windows.Forms.WebBrowser
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
End Class
