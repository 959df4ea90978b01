Module Module1

    'имя игрока - пользователь, вошедший в систему
    Public Player As String = Environment.UserName

    'счетчик тиков Timer1
    Public TimerZn As Integer

End Module
