''' <summary>
''' Holds the seconds allowed per question, which tests lower to force timeouts.
''' </summary>
Module Module1
    '1問あたりの秒数
    Public time2 As Integer = 30
End Module
