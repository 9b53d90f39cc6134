' Stand-in for the data-access library Byd.Connection, which no package registry serves: the calls
' that this program makes, handed on to Npgsql and PostgreSQL. One shared connection, its string
' taken from the program's config (connection string "Byd.Connection"); queries created while a
' transaction is open run in it. The connection opens when the instance is first asked for.
Imports System.Configuration
Imports Npgsql

Public Class DataAccess

    Private Shared s_Instance As DataAccess

    Private ReadOnly m_Connection As NpgsqlConnection
    Private m_Transaction As NpgsqlTransaction

    Private Sub New()
        m_Connection = New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Byd.Connection").ConnectionString)
        m_Connection.Open()
    End Sub

    Public Shared Function GetInstance() As DataAccess
        If s_Instance Is Nothing Then
            s_Instance = New DataAccess()
        End If
        Return s_Instance
    End Function

    Public Function CreatePreparedQuery(ByVal sql As String) As PreparedQuery
        Return New PreparedQuery(New NpgsqlCommand(sql, m_Connection, m_Transaction))
    End Function

    Public Sub BeginTransaction()
        m_Transaction = m_Connection.BeginTransaction()
    End Sub

    Public Sub Commit()
        m_Transaction.Commit()
        m_Transaction = Nothing
    End Sub

    Public Sub Rollback()
        m_Transaction.Rollback()
        m_Transaction = Nothing
    End Sub

End Class
