Option Strict Off
Option Explicit On

Namespace Qualatia_DataBaseDataSetTableAdapters

    '''<summary>
    '''Saves the changed rows of a Qualatia_DataBaseDataSet through the table adapters that are set,
    '''in one transaction on their shared connection.
    '''</summary>
    Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property ButtonCodesTableAdapter() As ButtonCodesTableAdapter

        Public Property EventLogTableAdapter() As EventLogTableAdapter

        Public Property SheduleTableAdapter() As SheduleTableAdapter

        Public Property SystemSetTableAdapter() As SystemSetTableAdapter

        '''<summary>
        '''Inserts, updates and deletes the changed rows in the order UpdateOrder names; rolls all of them
        '''back and rethrows when one fails. Returns the number of rows saved.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As Qualatia_DataBaseDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            Dim connection As Global.System.Data.SqlClient.SqlConnection = Nothing
            If (Not (Me.SystemSetTableAdapter) Is Nothing) Then connection = Me.SystemSetTableAdapter.Connection
            If (Not (Me.SheduleTableAdapter) Is Nothing) Then connection = Me.SheduleTableAdapter.Connection
            If (Not (Me.EventLogTableAdapter) Is Nothing) Then connection = Me.EventLogTableAdapter.Connection
            If (connection Is Nothing) Then
                Throw New Global.System.ArgumentException("TableAdapterManager contains no connection information. Set a TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim order() As DataViewRowState = {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
            If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                order = {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted}
            End If
            Dim backupDataSet As DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then backupDataSet = dataSet.Copy()
            Dim savedRows As New Global.System.Collections.Generic.List(Of DataRow)()
            Dim addedRows As New Global.System.Collections.Generic.List(Of DataRow)()
            For Each table As DataTable In dataSet.Tables
                addedRows.AddRange(table.Select(Nothing, Nothing, DataViewRowState.Added))
            Next
            Dim result As Integer = 0
            Dim wasClosed As Boolean = (connection.State = ConnectionState.Closed)
            If wasClosed Then connection.Open()
            Dim transaction As Global.System.Data.SqlClient.SqlTransaction = connection.BeginTransaction()
            Try
                Me.Enlist(connection, transaction)
                For Each state As DataViewRowState In order
                    result += SaveRows(Me.EventLogTableAdapter?.Adapter, dataSet.Tables("EventLog"), state, savedRows)
                    result += SaveRows(Me.SheduleTableAdapter?.Adapter, dataSet.Tables("Shedule"), state, savedRows)
                    result += SaveRows(Me.SystemSetTableAdapter?.Adapter, dataSet.Tables("SystemSet"), state, savedRows)
                Next
                transaction.Commit()
                For Each row As DataRow In savedRows
                    row.AcceptChanges()
                Next
                Return result
            Catch
                transaction.Rollback()
                If (Not (backupDataSet) Is Nothing) Then
                    dataSet.Clear()
                    dataSet.Merge(backupDataSet)
                Else
                    ' Rows whose insert was rolled back are new again, so that the next save inserts them.
                    For Each row As DataRow In addedRows
                        row.AcceptChanges()
                        row.SetAdded()
                    Next
                End If
                Throw
            Finally
                Me.Enlist(connection, Nothing)
                If wasClosed Then connection.Close()
            End Try
        End Function

        Private Shared Function SaveRows(ByVal adapter As Global.System.Data.SqlClient.SqlDataAdapter, ByVal table As DataTable, ByVal state As DataViewRowState, ByVal savedRows As Global.System.Collections.Generic.List(Of DataRow)) As Integer
            If (adapter Is Nothing) Then Return 0
            ' A row inserted earlier in this save counts as modified once the insert has refreshed it.
            Dim rows() As DataRow = table.Select(Nothing, Nothing, state).Except(savedRows).ToArray()
            savedRows.AddRange(rows)
            Return adapter.Update(rows)
        End Function

        ' Puts the adapters that are set on one connection and transaction. Their rows are accepted only
        ' once the transaction commits, so a failed save leaves every change in place to retry.
        Private Sub Enlist(ByVal connection As Global.System.Data.SqlClient.SqlConnection, ByVal transaction As Global.System.Data.SqlClient.SqlTransaction)
            If (Not (Me.EventLogTableAdapter) Is Nothing) Then
                Me.EventLogTableAdapter.Connection = connection
                Me.EventLogTableAdapter.Transaction = transaction
                Me.EventLogTableAdapter.Adapter.AcceptChangesDuringUpdate = (transaction Is Nothing)
            End If
            If (Not (Me.SheduleTableAdapter) Is Nothing) Then
                Me.SheduleTableAdapter.Connection = connection
                Me.SheduleTableAdapter.Transaction = transaction
                Me.SheduleTableAdapter.Adapter.AcceptChangesDuringUpdate = (transaction Is Nothing)
            End If
            If (Not (Me.SystemSetTableAdapter) Is Nothing) Then
                Me.SystemSetTableAdapter.Connection = connection
                Me.SystemSetTableAdapter.Transaction = transaction
                Me.SystemSetTableAdapter.Adapter.AcceptChangesDuringUpdate = (transaction Is Nothing)
            End If
        End Sub
    End Class

    '''<summary>
    '''The adapter of the ButtonCodes table, which none of these screens uses; it is only what the
    '''TableAdapterManager's ButtonCodesTableAdapter property is typed as.
    '''</summary>
    Public Class ButtonCodesTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

End Namespace
