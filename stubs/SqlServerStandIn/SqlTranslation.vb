Imports System.Text
Imports System.Text.RegularExpressions

' Turns the program's T-SQL into statements that SQLite runs: the dbo schema prefix goes, SCOPE_IDENTITY()
' becomes last_insert_rowid(), and an INT IDENTITY key column becomes SQLite's INTEGER row id. The batch is
' split at the semicolons outside quotes, brackets and comments, so that each statement gets its own done token.
Module SqlTranslation

    Public Function Statements(ByVal sql As String) As List(Of String)
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
        Dim result As New List(Of String)
        Dim current As New StringBuilder()
        Dim closer As Char = Nothing
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If closer <> Nothing Then
                If c = closer Then closer = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closer = c
            ElseIf c = "["c Then
                closer = "]"c
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                End While
                Continue While
            ElseIf c = ";"c Then
                AddStatement(result, current)
                i += 1
                Continue While
            End If
            current.Append(c)
            i += 1
        End While
        AddStatement(result, current)
        Return result
    End Function

    Private Sub AddStatement(ByVal statements As List(Of String), ByVal current As StringBuilder)
        Dim statement As String = current.ToString().Trim()
        If statement.Length > 0 Then statements.Add(statement)
        current.Clear()
    End Sub

End Module
