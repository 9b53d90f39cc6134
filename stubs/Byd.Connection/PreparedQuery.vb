' Stand-in for Byd.Connection's prepared query (see DataAccess.vb): binds :name placeholders, and
' binds NULL to each placeholder that the caller leaves unset.
Imports System.Text.RegularExpressions
Imports Npgsql

Public Class PreparedQuery
    Implements IDisposable

    Private ReadOnly m_Command As NpgsqlCommand

    Friend Sub New(ByVal command As NpgsqlCommand)
        m_Command = command
    End Sub

    Public Sub SetString(ByVal name As String, ByVal value As String)
        m_Command.Parameters.AddWithValue(name, If(value Is Nothing, CObj(DBNull.Value), value))
    End Sub

    Public Function GetFirstRow() As DataRow
        Dim table As New DataTable
        Fill(table)
        If table.Rows.Count = 0 Then
            Return Nothing
        End If
        Return table.Rows(0)
    End Function

    Public Sub Fill(ByVal table As DataTable)
        BindUnsetPlaceholders()
        Using reader As NpgsqlDataReader = m_Command.ExecuteReader()
            table.Load(reader)
        End Using
    End Sub

    Public Function ExecuteNoQuery() As Integer
        BindUnsetPlaceholders()
        Return m_Command.ExecuteNonQuery()
    End Function

    Private Sub BindUnsetPlaceholders()
        For Each placeholder As Match In Regex.Matches(m_Command.CommandText, "(?<!:):([A-Za-z_]\w*)")
            Dim name As String = placeholder.Groups(1).Value
            If Not m_Command.Parameters.Contains(name) Then
                m_Command.Parameters.AddWithValue(name, DBNull.Value)
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        m_Command.Dispose()
    End Sub

End Class
