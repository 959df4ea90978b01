' Stand-in for SHDocVw.InternetExplorer, Internet Explorer's COM class: Internet Explorer is a
' host program that is not here, and there is no COM. It holds only the members the program
' calls; Navigate writes the address it was asked to open to standard output as one line.
Public Class InternetExplorer

    Public Property Visible As Boolean

    Public Sub Navigate(ByVal URL As String)
        Console.WriteLine("InternetExplorer: " & URL)
    End Sub

End Class
