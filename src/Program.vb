Imports System.Reflection

Module Program

    ' Opens the screen that the first argument names, Sheduler or VievEventLog; Sheduler when none is named.
    <STAThread()> _
    Sub Main(ByVal args() As String)
        Application.EnableVisualStyles()
        If args.Length > 0 AndAlso args(0) = "VievEventLog" Then
            Dim form As New VievEventLog()
            If Type.GetType("Mono.Runtime") IsNot Nothing Then AdaptToMono(form)
            Application.Run(form)
        Else
            Application.Run(New Sheduler())
        End If
    End Sub

    ' Mono's DateTimePicker hides its calendar without raising CloseUp, on which VievEventLog takes each
    ' picked date, so the calendar's hiding raises it. Mono's printing and print preview leave their print
    ' controller on the document, so that the next preview prints or the next print previews; once the
    ' Print or Print Preview menu item has done its work, the document gets a standard controller again.
    Private Sub AdaptToMono(ByVal form As VievEventLog)
        Dim picker As DateTimePicker = form.DateTimePicker1
        Dim calendar As Control = CType(GetType(DateTimePicker).GetField("month_calendar", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(picker), Control)
        Dim onCloseUp As MethodInfo = GetType(DateTimePicker).GetMethod("OnCloseUp", BindingFlags.NonPublic Or BindingFlags.Instance)
        AddHandler calendar.VisibleChanged, Sub() If Not calendar.Visible Then onCloseUp.Invoke(picker, {EventArgs.Empty})
        Dim resetPrintController As EventHandler = Sub() form.logPrintDoc.PrintController = New Printing.StandardPrintController()
        AddHandler form.Print.Click, resetPrintController
        AddHandler form.PrintPreview.Click, resetPrintController
    End Sub

End Module
