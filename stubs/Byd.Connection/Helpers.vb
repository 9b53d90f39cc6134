' Stand-ins for Byd.Connection's helpers (see DataAccess.vb).
Public Class DBHelper
    ''' <summary>A column value as text: "" for NULL.</summary>
    Public Shared Function GetString(ByVal value As Object) As String
        If value Is Nothing OrElse IsDBNull(value) Then
            Return String.Empty
        End If
        Return value.ToString()
    End Function
End Class

Public Class SqlHelper
    ''' <summary>The SQL text for the database's current date and time.</summary>
    Public Shared Function ConvertSqlDate() As String
        Return "CURRENT_TIMESTAMP"
    End Function
End Class
