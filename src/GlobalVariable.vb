''' <summary>
''' Holds program-wide shared state: two integers and one boolean, starting at 0 and False.
''' </summary>
Module GlobalVariable

    Public StopWatchCount As Integer
    Public TimerCount As Integer
    Public ExitClick As Boolean

End Module
