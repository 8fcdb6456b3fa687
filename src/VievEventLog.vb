' Lets the user pick a date range and an event filter, then fills an owner-drawn list box with
' matching event log rows and prints or previews them as a report. Two closings of the date picker
' set t1 and then t2, and an end date on or after the start date reloads the list. Each list entry
' ends with its event code, which DrawItem reads to pick a colour and GenerateReport reads to mark
' heading lines. PrintPage works through ReportString a page at a time, with LPos carrying the
' next line index between pages.
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Public Class VievEventLog

    Dim t1 As DateTime
    Dim t2 As DateTime
    ''' <summary>
    ''' Lowest event code shown: 1 lets every code through the EventCode &gt;= MyCode filter, and 2
    ''' drops code-1 rows.
    ''' </summary>
    Dim MyCode As Int16 = 1
    Dim ReportString As String
    ''' <summary>
    ''' Index of the first report line for the next page; it persists across PrintPage calls and
    ''' returns to 0 once the report finishes.
    ''' </summary>
    Dim LPos As Int16

    Private Sub VievEventLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Select start date"
        ListBox1.DrawMode = DrawMode.OwnerDrawFixed
        Me.Controls.Add(ListBox1)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        If ComboBox1.SelectedItem = "All events" Then MyCode = 1
        If ComboBox1.SelectedItem = "Alarm events" Then MyCode = 2
    End Sub

    Private Sub DateTimePicker1_CloseUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.CloseUp
        ' The label text is the state that decides whether this pick sets the start date or the
        ' end date, alternating on each close.
        If Label2.Text = "Select start date" Then
            t1 = DateTimePicker1.Value
            t1 = t1.Date
            Label2.Text = "Select end date"
        Else
            t2 = DateTimePicker1.Value
            t2 = t2.Date
            Label2.Text = "Select start date"
            ' If the end date is before the start date, the list is left as it was and the next
            ' pick sets the start date again.
            If t2 >= t1 Then
                ListBox1.Items.Clear()
                LoadListBox()
            End If
        End If
    End Sub

    Private Sub LoadListBox()
        Dim MyEventLogTable As Qualatia_DataBaseDataSet.EventLogDataTable
        Dim MyEventLogTableAdapter As New Qualatia_DataBaseDataSetTableAdapters.EventLogTableAdapter
        MyEventLogTable = New Qualatia_DataBaseDataSet.EventLogDataTable
        Dim MyRow As Qualatia_DataBaseDataSet.EventLogRow

        ' The whole table is loaded, and the date and code filter is applied row by row below.
        MyEventLogTableAdapter.Fill(MyEventLogTable)

        For Each MyRow In MyEventLogTable.Rows
            ' Only the date parts are compared, so picking the same day twice shows every event of
            ' that day.
            If MyRow.EventTime.Date >= t1 And MyRow.EventTime.Date <= t2 And MyRow.EventCode >= MyCode Then
                ' Parts are joined with no separator, so the entry's last character is the last
                ' digit of EventCode.
                ListBox1.Items.Add(MyRow.EventTime.ToString + MyRow.EventContent.ToString + MyRow.EventCode.ToString)
            End If
        Next
    End Sub

    Private Sub listBox1_DrawItem(ByVal sender As Object, ByVal e As DrawItemEventArgs) Handles ListBox1.DrawItem
        Dim br As System.Drawing.Brush
        Dim ColIndex As Double

        ListBox1.DrawMode = DrawMode.OwnerDrawFixed
        e.DrawBackground()
        ' An empty list is drawn with index -1, which names no item to read.
        If e.Index < 0 Then Exit Sub
        br = Brushes.Black
        ' Reversing puts the code's digits first for Val to read, so an entry ending in 3 gives 3
        ' and is drawn red, while 1 is blue, 2 orange and any other value black.
        ColIndex = Val(StrReverse(ListBox1.Items(e.Index)))
        If ColIndex = 1 Then br = Brushes.Blue Else If ColIndex = 2 Then br = Brushes.Orange Else If ColIndex = 3 Then br = Brushes.Red
        e.Graphics.DrawString(ListBox1.Items(e.Index), e.Font, br, New RectangleF(e.Bounds.X, e.Bounds.Y, e.Bounds.Width, e.Bounds.Height))
        e.DrawFocusRectangle()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print.Click

        ReportString = GenerateReport()   ' An function to generate the String
        ' With an empty list the report is Nothing, so no dialog opens.
        If ReportString <> Nothing Then
            With prnDialog
                .Document = logPrintDoc
                If .ShowDialog() = Windows.Forms.DialogResult.OK Then
                    Try
                        logPrintDoc.Print()
                    Catch ex As Exception
                        MessageBox.Show("Print ERROR!")
                    End Try
                End If
            End With
        End If
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreview.Click
        ' An event handler function.
        ReportString = GenerateReport()   ' An function to generate the String

        If ReportString <> Nothing Then
            With prnprvDialog
                .Document = logPrintDoc
                .ShowDialog()
            End With
        End If
    End Sub

    Private Function GenerateReport() As String
        ' An function to generate report String.
        Dim row As Object
        ' Reset so repeated prints do not accumulate text.
        ReportString = Nothing
        For Each row In ListBox1.Items
            ' Asc of the reversed text is the last character's code; 49 is "1", so any entry
            ' ending in a character above "1" gets the $HDG tag and prints bold.
            If Asc(StrReverse(row)) > 49 Then ReportString &= "$HDG"
            ' Drops the trailing code character before the line joins the report.
            ReportString &= Mid(row, 1, Len(row) - 1).Trim & vbNewLine

        Next
        Return ReportString
    End Function

    Private Sub logPrintDoc_PrintPage(ByVal sender As Object, _
                              ByVal e As System.Drawing.Printing.PrintPageEventArgs) _
                              Handles logPrintDoc.PrintPage
        Dim PrintFont As Font
        Dim PrintHeight, PrintWidth, MarginLeft, MarginTop As Int16
        Dim PR As System.Drawing.RectangleF
        Dim r As Int16
        Dim SF As New StringFormat(StringFormatFlags.LineLimit)
        Dim ReportLines() As String
        Dim LinesPrinted, chFitted, linesFilled As Int16
        With logPrintDoc.DefaultPageSettings
            ' Printable area is the paper size less the margins, in hundredths of an inch.
            PrintHeight = .PaperSize.Height - .Margins.Top - .Margins.Bottom
            PrintWidth = .PaperSize.Width - .Margins.Left - .Margins.Right
            MarginLeft = .Margins.Left
            MarginTop = .Margins.Top
        End With
        PR = New RectangleF(MarginLeft, MarginTop, PrintWidth, PrintHeight)
        ReportLines = Split(ReportString, vbNewLine)
        For r = LPos To ReportLines.GetUpperBound(0)
            'Determine Font based upon Heading Tag.
            If ReportLines(r).Length > 4 AndAlso ReportLines(r).Substring(0, 4) = "$HDG" Then
                ReportLines(r) = ReportLines(r).Substring(4)
                PrintFont = New Font("Times New Roman", 12, FontStyle.Bold)
            Else : PrintFont = New Font("Times New Roman", 12)
            End If
            'Fit a line to chars it will fill in the Bounding Rectangle
            Dim sz As New SizeF(PrintWidth, PrintHeight)
            sz = e.Graphics.MeasureString(ReportLines(r), PrintFont, sz, SF, chFitted, linesFilled)
            ' A line is drawn only if it fits the remaining height; otherwise the loop stops and
            ' that line starts the next page.
            If PrintHeight - sz.Height > 0 Then
                e.Graphics.DrawString(ReportLines(r), PrintFont, Brushes.Black, PR, SF)
                PrintFont.Dispose()
                PrintHeight -= CShort(sz.Height)
                ' Moves the drawing rectangle down by the measured line height and shrinks it by
                ' the same amount.
                MarginTop += CShort(sz.Height)
                PR = New RectangleF(MarginLeft, MarginTop, PrintWidth, PrintHeight)
                LinesPrinted += 1
            Else : PrintFont.Dispose() : Exit For
            End If
        Next
        LPos += LinesPrinted
        ' ReportString ends with vbNewLine, so Split yields a trailing empty element, and the
        ' upper bound is that empty line's index.
        If LPos < ReportLines.GetUpperBound(0) Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            LPos = 0
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Dispose()
        Me.Close()
    End Sub

End Class
