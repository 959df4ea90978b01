Imports System.IO
Imports System.Windows.Forms
Imports FlatOut2_client_Server
Imports Xunit

<Collection("Forms")>
Public Class Form2Tests

    ''' <summary>
    ''' Button5 shows Form2 without blocking, so the dialog can be found open; Single fails unless
    ''' exactly one is open.
    ''' </summary>
    Private Shared Function OpenAddDialog(ByVal main As Form1) As Form2
        main.Button5.PerformClick()
        Return Application.OpenForms.OfType(Of Form2)().Single()
    End Function

    <Fact>
    Public Sub Add_PutsEachServerInTheListAndTheFileAndTheNextStartListsThem()
        NewGameFolder()
        Dim f = StartForm1()
        For Each ip In {"127.0.0.2", "127.0.0.3"}
            Dim dialog = OpenAddDialog(f)
            dialog.TextBox1.Text = ip
            dialog.Button1.PerformClick()
            ' A valid entry closes the dialog.
            Assert.True(dialog.IsDisposed)
        Next

        Assert.Equal({"127.0.0.2", "127.0.0.3"}, f.ListBox1.Items.Cast(Of String)())
        ' Each entry is appended to the server file.
        Assert.Equal({"127.0.0.2", "127.0.0.3"}, File.ReadAllLines("FlatOut2_manager_baze.txt"))
        ' A fresh start reads both entries back from the file.
        Assert.Equal({"127.0.0.2", "127.0.0.3"}, StartForm1().ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub Add_RefusesAnEntryThatCouldNotBeReadBack()
        NewGameFolder()
        File.WriteAllLines("FlatOut2_manager_baze.txt", {"127.0.0.2"})
        Dim f = StartForm1()
        Dim dialog = OpenAddDialog(f)

        ' TextBox1 is left empty, which has Val 0, so the entry is refused with a message
        ' captioned Ошибочка.
        AnswerNextMessageBox()
        dialog.Button1.PerformClick()

        Assert.Equal("Ошибочка", LastMessageBox)
        ' A refused entry leaves the dialog open and changes neither the list nor the file.
        Assert.True(dialog.Visible)
        Assert.Equal({"127.0.0.2"}, f.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"127.0.0.2"}, File.ReadAllLines("FlatOut2_manager_baze.txt"))
    End Sub

    <Fact>
    Public Sub Delete_RemovesTheSelectedServerFromTheListAndTheFile()
        NewGameFolder()
        File.WriteAllLines("FlatOut2_manager_baze.txt", {"127.0.0.2", "127.0.0.3", "127.0.0.4"})
        Dim f = StartForm1()

        f.ListBox1.SelectedIndex = 1
        ' Removing index 1 rewrites the file without 127.0.0.3.
        f.Button6.PerformClick()
        Assert.Equal({"127.0.0.2", "127.0.0.4"}, f.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"127.0.0.2", "127.0.0.4"}, File.ReadAllLines("FlatOut2_manager_baze.txt"))

        f.ListBox1.SelectedIndex = -1
        ' With nothing selected, Button6 changes neither the list nor the file.
        f.Button6.PerformClick()
        Assert.Equal({"127.0.0.2", "127.0.0.4"}, f.ListBox1.Items.Cast(Of String)())
        Assert.Equal({"127.0.0.2", "127.0.0.4"}, File.ReadAllLines("FlatOut2_manager_baze.txt"))
    End Sub

End Class
