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
    ' That controller, the document's from the start, scales each printed page to Mono's points.
    Private Sub AdaptToMono(ByVal form As VievEventLog)
        Dim picker As DateTimePicker = form.DateTimePicker1
        Dim calendar As Control = CType(GetType(DateTimePicker).GetField("month_calendar", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(picker), Control)
        Dim onCloseUp As MethodInfo = GetType(DateTimePicker).GetMethod("OnCloseUp", BindingFlags.NonPublic Or BindingFlags.Instance)
        AddHandler calendar.VisibleChanged, Sub() If Not calendar.Visible Then onCloseUp.Invoke(picker, {EventArgs.Empty})
        Dim resetPrintController As EventHandler = Sub() form.logPrintDoc.PrintController = New PointsPrintController()
        resetPrintController(form, EventArgs.Empty)
        AddHandler form.Print.Click, resetPrintController
        AddHandler form.PrintPreview.Click, resetPrintController
    End Sub

    ' Mono's printer Graphics gives the page in hundredths of an inch (PageUnit Display) but draws in points
    ' (1/72 inch), so what is placed below 841 falls off an A4 page, and it clips a string to its layout
    ' rectangle converted to points, which cuts the lower lines of a page. With PageUnit Point the clip is
    ' taken as drawn, and each printed page is scaled from hundredths of an inch to points, clip and text alike.
    Private Class PointsPrintController
        Inherits Printing.StandardPrintController

        Public Overrides Function OnStartPage(ByVal document As Printing.PrintDocument, ByVal e As Printing.PrintPageEventArgs) As Graphics
            Dim pageGraphics As Graphics = MyBase.OnStartPage(document, e)
            pageGraphics.PageUnit = GraphicsUnit.Point
            pageGraphics.Transform = New Drawing2D.Matrix(0.72F, 0, 0, 0.72F, 0, 0)
            Return pageGraphics
        End Function
    End Class

End Module
