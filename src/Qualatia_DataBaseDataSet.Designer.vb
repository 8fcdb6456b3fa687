Option Strict Off
Option Explicit On

'''<summary>
'''The typed DataSet of the Qualatia_DataBase tables that the table adapters fill and save:
'''EventLog, Shedule and SystemSet, each keyed by its auto-increment ID.
'''</summary>
Partial Public Class Qualatia_DataBaseDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "Qualatia_DataBaseDataSet"
        Me.Tables.Add(New EventLogDataTable())
        Me.Tables.Add(New SheduleDataTable())
        Me.Tables.Add(New SystemSetDataTable())
    End Sub

    Public ReadOnly Property Shedule() As SheduleDataTable
        Get
            Return CType(Me.Tables("Shedule"), SheduleDataTable)
        End Get
    End Property

    Private Shared Sub AddColumns(ByVal table As Global.System.Data.DataTable, ByVal type As Global.System.Type, ByVal allowDBNull As Boolean, ByVal ParamArray names() As String)
        For Each name As String In names
            table.Columns.Add(name, type).AllowDBNull = allowDBNull
        Next
    End Sub

    Private Shared Sub AddIdColumn(ByVal table As Global.System.Data.DataTable)
        Dim id As Global.System.Data.DataColumn = table.Columns.Add("ID", GetType(Integer))
        id.AutoIncrement = True
        id.AutoIncrementSeed = -1
        id.AutoIncrementStep = -1
        table.PrimaryKey = New Global.System.Data.DataColumn() {id}
    End Sub

    Public Class EventLogDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("EventLog")
            AddIdColumn(Me)
            AddColumns(Me, GetType(Date), False, "EventTime")
            AddColumns(Me, GetType(String), False, "EventContent")
            AddColumns(Me, GetType(Short), False, "EventCode")
        End Sub

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(EventLogRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New EventLogRow(builder)
        End Function
    End Class

    Public Class SheduleDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Shedule")
            AddIdColumn(Me)
            AddColumns(Me, GetType(Global.System.TimeSpan), True, "Mon_Start", "Mon_Stop", "Tue_Start", "Tue_Stop", "Wed_Start", "Wed_Stop", "Thu_Start", _
                       "Thu_Stop", "Fri_Start", "Fri_Stop", "Sat_Start", "Sat_Stop", "Sun_Start", "Sun_Stop")
        End Sub
    End Class

    Public Class SystemSetDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("SystemSet")
            AddIdColumn(Me)
            AddColumns(Me, GetType(Integer), False, "WalkTime", "ButtToButtTime", "NomberReceivers")
            AddColumns(Me, GetType(String), False, "Password")
            AddColumns(Me, GetType(String), True, "ComName")
        End Sub
    End Class

    Public Class EventLogRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public ReadOnly Property EventTime() As Date
            Get
                Return CType(Me("EventTime"), Date)
            End Get
        End Property

        Public ReadOnly Property EventContent() As String
            Get
                Return CType(Me("EventContent"), String)
            End Get
        End Property

        Public ReadOnly Property EventCode() As Short
            Get
                Return CType(Me("EventCode"), Short)
            End Get
        End Property
    End Class
End Class
