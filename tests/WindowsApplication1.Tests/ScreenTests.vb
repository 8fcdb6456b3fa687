Imports System.Reflection

' The start and the two screens, run as the program runs them, against the SQL Server stand-in under Xvfb.
Public Class ScreenTests

    Private Shared ReadOnly FirstDay As New Date(2031, 3, 10)
    Private Shared ReadOnly ReportDay As New Date(2031, 4, 1)

    ' Events around the two listed days, and a day of many events for a report of several pages.
    <OneTimeSetUp>
    Public Sub InsertEvents()
        Dim adapter As New EventLogTableAdapter()
        Dim table As Qualatia_DataBaseDataSet.EventLogDataTable = adapter.GetData()
        ' Deleting every event of the test year first lets reruns start from the same rows; the
        ' deletions reach the database only through the Update call that follows.
        For Each row As DataRow In table.Select("EventTime >= #2031-01-01# AND EventTime < #2032-01-01#")
            row.Delete()
        Next
        adapter.Update(table)
        ' These five events bracket a two-day pick. The one an hour before FirstDay and the one
        ' exactly two days after it fall outside. The ones at the start, at midday and one second
        ' before the end fall inside, so both bounds are checked.
        adapter.Insert(FirstDay.AddHours(-1), "Before", 3)
        adapter.Insert(FirstDay, "Start of day", 1)
        adapter.Insert(FirstDay.AddHours(12), "Alarm", 2)
        adapter.Insert(FirstDay.AddDays(2).AddSeconds(-1), "End of day", 3)
        adapter.Insert(FirstDay.AddDays(2), "After", 1)
        ' These are a hundred events a minute apart on ReportDay. The code 1 + i Mod 2 alternates:
        ' i = 1 gives 2 and i = 2 gives 1, so half of the lines carry code 2.
        For i As Integer = 1 To 100
            adapter.Insert(ReportDay.AddMinutes(i), "Report line " & i, CShort(1 + i Mod 2))
        Next
    End Sub

    ' Runs action while a timer closes, from inside the message loop that the action starts, each screen
    ' or modal dialog that it opens, a dialog with the given answer; returns the names of the forms closed.
    Private Shared Function FormsOpenedBy(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.Cancel) As String()
        ' This snapshot lets the tick handle only forms that the action itself created.
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form)().ToList()
        Dim opened As New List(Of String)
        Using timer As New Timer With {.Interval = 300}
            ' A Windows Forms timer ticks through window messages, so the handler runs only inside
            ' a message loop that the action starts. An action that starts no loop returns with
            ' nothing recorded, which is what the empty preview check relies on.
            AddHandler timer.Tick, Sub()
                                       For Each form As Form In Application.OpenForms.Cast(Of Form)().Except(before).ToList()
                                           ' Non-modal forms from other assemblies are skipped.
                                           ' Modal forms are answered whatever their assembly,
                                           ' such as the library's PrintPreviewDialog.
                                           If Not form.Modal AndAlso form.GetType().Assembly IsNot GetType(Sheduler).Assembly Then Continue For
                                           opened.Add(form.GetType().Name)
                                           ' Setting DialogResult ends that form's ShowDialog with
                                           ' the given answer. Closing a non-modal screen ends the
                                           ' loop running it, which lets the action return.
                                           If form.Modal Then form.DialogResult = answer Else form.Close()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return opened.ToArray()
    End Function

    Private Shared Function ShedulerCell(ByVal form As Sheduler, ByVal column As String) As DataGridViewCell
        ' The cell is found by its bound column, whatever the column order or header. Single
        ' throws if no column, or more than one, binds that name.
        Return form.SheduleDataGridView.Rows(0).Cells.Cast(Of DataGridViewCell)().Single(Function(c) c.OwningColumn.DataPropertyName = column)
    End Function

    ' Picks a date as the user does: the DateTimePicker's value, then its calendar closing.
    Private Shared Sub Pick(ByVal form As VievEventLog, ByVal day As Date)
        form.DateTimePicker1.Value = day
        ' Setting Value alone does not raise CloseUp. Invoking the protected OnCloseUp raises it
        ' as closing the drop-down calendar does, and each such pick moves the form between asking
        ' for a start and an end date.
        GetType(DateTimePicker).GetMethod("OnCloseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.DateTimePicker1, {EventArgs.Empty})
    End Sub

    Private Shared Function Items(ByVal form As VievEventLog) As String()
        Return form.ListBox1.Items.Cast(Of String)().ToArray()
    End Function

    ' The colours of the pixels that the list box's DrawItem paints for one item.
    Private Shared Function DrawnColours(ByVal form As VievEventLog, ByVal index As Integer) As HashSet(Of Integer)
        Using bitmap As New Bitmap(400, 20), graphics As Graphics = Graphics.FromImage(bitmap)
            ' Giving White as the back colour means pixels left unpainted read as white, as the
            ' empty-list check expects.
            Dim args As New DrawItemEventArgs(graphics, form.ListBox1.Font, New Rectangle(0, 0, 400, 20), index, DrawItemState.None, Color.Black, Color.White)
            ' Invoking the protected OnDrawItem raises DrawItem with these arguments, so the
            ' form's owner-draw handler paints into the bitmap instead of onto the screen.
            GetType(ListBox).GetMethod("OnDrawItem", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ListBox1, {args})
            Dim colours As New HashSet(Of Integer)
            For x As Integer = 0 To bitmap.Width - 1
                For y As Integer = 0 To bitmap.Height - 1
                    ' Only which colours appear is kept, not where they are.
                    colours.Add(bitmap.GetPixel(x, y).ToArgb())
                Next
            Next
            Return colours
        End Using
    End Function

    Private Shared Function ReportOf(ByVal form As VievEventLog) As String
        ' ReportString is a non-public field read through reflection. Before any report is built,
        ' it reads back as Nothing.
        Return CStr(GetType(VievEventLog).GetField("ReportString", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
    End Function

    Private Shared Function PreviewPages(ByVal form As VievEventLog) As Integer
        ' The preview controller renders pages in memory rather than on a printer.
        ' GetPreviewPageInfo then has one entry for each page the document printed.
        Dim controller As New Printing.PreviewPrintController()
        form.logPrintDoc.PrintController = controller
        form.logPrintDoc.Print()
        Return controller.GetPreviewPageInfo().Length
    End Function

    <Test>
    Public Sub MainOpensTheNamedScreen()
        ' Main with a screen name opens that screen, and with no arguments it opens Sheduler. The
        ' closing timer is what lets each Main call return.
        Assert.AreEqual({"VievEventLog"}, FormsOpenedBy(Sub() Program.Main({"VievEventLog"})))
        Assert.AreEqual({"Sheduler"}, FormsOpenedBy(Sub() Program.Main({})))
    End Sub

    <Test>
    Public Sub ShedulerShowsTheScheduleRow()
        ' The expected row comes from a separate adapter, so the grid is checked against the
        ' database rather than against its own data.
        Dim expected As DataRow = New SheduleTableAdapter().GetData().Rows(0)
        Using form As New Sheduler()
            form.Show()
            Assert.AreEqual(1, form.SheduleDataGridView.Rows.Count)
            For Each column As String In {"Mon_Start", "Fri_Stop", "Sun_Stop"}
                Assert.AreEqual(expected(column), ShedulerCell(form, column).Value)
            Next
        End Using
    End Sub

    <Test>
    Public Sub ShedulerSavesAnEditedTime()
        Using form As New Sheduler()
            form.Show()
            Dim edited As New TimeSpan(6, 0, 0)
            ' If the cell already holds 6:00, 6:30 is used instead, so the save always changes the
            ' stored value and the check cannot pass unchanged.
            If edited.Equals(ShedulerCell(form, "Mon_Start").Value) Then edited = New TimeSpan(6, 30, 0)
            ' Typed into the cell, and saved while the cell is still being edited.
            form.SheduleDataGridView.CurrentCell = ShedulerCell(form, "Mon_Start")
            form.SheduleDataGridView.BeginEdit(True)
            form.SheduleDataGridView.EditingControl.Text = edited.ToString()
            ' The editing control still holds the typed text here, so this checks that saving
            ' commits the pending edit before writing.
            form.SheduleBindingNavigatorSaveItem.PerformClick()
            Assert.AreEqual(edited, New SheduleTableAdapter().GetData().Rows(0)("Mon_Start"))
        End Using
    End Sub

    <Test>
    Public Sub ShedulerSaveFailsWhenTheRowChangedMeanwhile()
        Using form As New Sheduler()
            form.Show()
            Dim other As New SheduleTableAdapter()
            Dim table As Qualatia_DataBaseDataSet.SheduleDataTable = other.GetData()
            ' Toggling Sat_Start between null and 9:00 changes the row whatever it held. The
            ' form's copy of the row is now out of date.
            table.Rows(0)("Sat_Start") = If(table.Rows(0).IsNull("Sat_Start"), New TimeSpan(9, 0, 0), DBNull.Value)
            Assert.AreEqual(1, other.Update(table))
            ' The form's update sends Mon_Stop's old values as originals, and they no longer match
            ' the stored row. It changes no row and raises DBConcurrencyException.
            ShedulerCell(form, "Mon_Stop").Value = CType(table.Rows(0)("Mon_Stop"), TimeSpan).Add(TimeSpan.FromMinutes(1))
            Assert.Throws(Of DBConcurrencyException)(Sub() form.SheduleBindingNavigatorSaveItem.PerformClick())
            Assert.AreEqual(table.Rows(0)("Mon_Stop"), other.GetData().Rows(0)("Mon_Stop"))
        End Using
    End Sub

    <Test>
    Public Sub EventLogListsAndColoursTheEventsOfThePickedDays()
        Using form As New VievEventLog()
            form.Show()
            ' The empty list, before any pick, is drawn with index -1: its background alone.
            Assert.AreEqual({Color.White.ToArgb()}, DrawnColours(form, -1).ToArray())
            ' The later list includes the event at midnight of FirstDay, so a start picked at
            ' 15:00 still counts from the day's beginning.
            Pick(form, FirstDay.AddHours(15))
            Assert.AreEqual("Select end date", form.Label2.Text)
            Pick(form, FirstDay.AddDays(1))
            ' Each item joins the time text, the content and the code with no separator.
            Dim all() As String = {FirstDay.ToString() & "Start of day1", FirstDay.AddHours(12).ToString() & "Alarm2", FirstDay.AddDays(2).AddSeconds(-1).ToString() & "End of day3"}
            Assert.AreEqual(all, Items(form))
            ' Codes 1, 2 and 3 are expected to be drawn in blue, orange and red.
            Assert.IsTrue(DrawnColours(form, 0).Contains(Color.Blue.ToArgb()))
            Assert.IsTrue(DrawnColours(form, 1).Contains(Color.Orange.ToArgb()))
            Assert.IsTrue(DrawnColours(form, 2).Contains(Color.Red.ToArgb()))

            form.ComboBox1.SelectedItem = "Alarm events"
            Pick(form, FirstDay)
            Pick(form, FirstDay.AddDays(1))
            ' The alarm filter drops the code 1 row, leaving Alarm2 and End of day3.
            Assert.AreEqual(all.Skip(1).ToArray(), Items(form))

            ' An end date before the start leaves the list, and the next pick sets the start date again.
            form.ComboBox1.SelectedItem = "All events"
            Pick(form, FirstDay.AddDays(1))
            Pick(form, FirstDay)
            Assert.AreEqual(all.Skip(1).ToArray(), Items(form))
            Assert.AreEqual("Select start date", form.Label2.Text)
        End Using
    End Sub

    <Test>
    Public Sub EventLogReportTagsAlarmsAndPrintsEveryPage()
        Using form As New VievEventLog()
            form.Show()
            ' With no days picked, PrintPreview opens no dialog and builds no report.
            Assert.AreEqual(New String() {}, FormsOpenedBy(Sub() form.PrintPreview.PerformClick()))
            Assert.IsNull(ReportOf(form))

            Pick(form, FirstDay)
            Pick(form, FirstDay)
            Assert.AreEqual({"PrintPreviewDialog"}, FormsOpenedBy(Sub() form.PrintPreview.PerformClick()))
            ' Picking one day twice gives a one-day range of two events. Each report line ends
            ' with vbNewLine, and the code 2 line alone is prefixed with $HDG.
            Assert.AreEqual(FirstDay.ToString() & "Start of day" & vbNewLine & "$HDG" & FirstDay.AddHours(12).ToString() & "Alarm" & vbNewLine, ReportOf(form))
            Assert.AreEqual(1, PreviewPages(form))

            Pick(form, ReportDay)
            Pick(form, ReportDay)
            FormsOpenedBy(Sub() form.PrintPreview.PerformClick())
            Dim pages As Integer = PreviewPages(form)
            Assert.Greater(pages, 1)
            ' A second preview must give the same page count, which catches paging state left over
            ' from the previous run.
            Assert.AreEqual(pages, PreviewPages(form))
        End Using
    End Sub

    ' The text of the next PDF that CUPS-PDF writes into ~/PDF after since, one line for each printed line.
    Private Shared Function PrintedLines(ByVal since As Date) As String()
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' This polls once a second for up to a minute.
        For wait As Integer = 1 To 60
            Threading.Thread.Sleep(1000)
            If Not IO.Directory.Exists(folder) Then Continue For
            Dim pdf As IO.FileInfo = New IO.DirectoryInfo(folder).GetFiles("*.pdf").Where(Function(f) f.LastWriteTime >= since).OrderBy(Function(f) f.LastWriteTime).FirstOrDefault()
            ' A file written in the last two seconds may still be in progress, so it waits for the
            ' next round.
            If pdf Is Nothing OrElse Date.Now - pdf.LastWriteTime < TimeSpan.FromSeconds(2) Then Continue For
            ' With "-" as its output, pdftotext writes the text to standard output. The path is
            ' quoted in case it holds spaces.
            Using pdftotext As Process = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                ' Splitting on line feeds and form feeds, with empty entries dropped, runs all
                ' pages together as one line per entry.
                Return pdftotext.StandardOutput.ReadToEnd().Split({vbLf, vbFormFeed}, StringSplitOptions.RemoveEmptyEntries)
            End Using
        Next
        ' Returning an empty array when time runs out makes the comparison fail instead of waiting
        ' forever.
        Return {}
    End Function

    ' Print, answered OK, prints every line of a report of several pages to the system's printer, as the
    ' program starts the screen.
    <Test>
    Public Sub EventLogPrintsEveryLineOfTheReport()
        Using form As New VievEventLog()
            ' Under Mono, the program's non-public AdaptToMono is applied to the form before it is
            ' shown.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then GetType(Program).GetMethod("AdaptToMono", BindingFlags.NonPublic Or BindingFlags.Static).Invoke(Nothing, {form})
            form.Show()
            Pick(form, ReportDay)
            Pick(form, ReportDay)
            ' Going back one second lets a PDF whose write time is rounded down still count.
            Dim since As Date = Date.Now.AddSeconds(-1)
            Assert.AreEqual(1, FormsOpenedBy(Sub() form.Print.PerformClick(), DialogResult.OK).Length)
            ' The expected printed lines are the report's lines with the $HDG tags stripped.
            Assert.AreEqual(ReportOf(form).Replace("$HDG", "").Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries), PrintedLines(since))
        End Using
    End Sub

    <Test>
    Public Sub EventLogExitClosesTheScreen()
        Using form As New VievEventLog()
            form.Show()
            form.ExitToolStripMenuItem.PerformClick()
            ' A shown non-modal form is disposed when it is closed, so this checks that Exit
            ' closes the screen rather than hiding it.
            Assert.IsTrue(form.IsDisposed)
        End Using
    End Sub

End Class
