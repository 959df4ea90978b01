Public Class Form2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Form1_Load reads the server list up to the first line whose Val is 0, so such an entry
        ' could not be read back.
        If Val(TextBox1.Text) = 0 Then
            MessageBox.Show("Введи IP адрес сервера", "Ошибочка")
            Exit Sub
        End If

        'в список главного окна и в конец базы серверов
        My.Forms.Form1.ListBox1.Items.Add(TextBox1.Text)
        Dim tw As New IO.StreamWriter("FlatOut2_manager_baze.txt", True)
        tw.WriteLine(TextBox1.Text)
        tw.Close()

        Me.Close()

    End Sub

End Class
