''' <summary>
''' Welcome picture window that closes itself on Timer1's first tick.
''' </summary>
Public Class Form3

    'встречающая картинка закрывается сама
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        Timer1.Enabled = False
        Me.Close()

    End Sub

End Class
