Module Program

    ' Opens the screen that the first argument names, Sheduler or VievEventLog; Sheduler when none is named.
    <STAThread()> _
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        If args.Length > 0 AndAlso args(0) = "VievEventLog" Then Application.Run(New VievEventLog()) Else Application.Run(New Sheduler())
    End Sub

End Module
