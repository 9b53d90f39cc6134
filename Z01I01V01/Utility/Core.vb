Namespace Utility

    ''' <summary>
    ''' 共通処理
    ''' </summary>
    Public Class Core

        ''' <summary>Nothing または DBNull なら既定値、それ以外は文字列にして返す</summary>
        Public Shared Function ReplaceNullValueAsString(ByVal argValue As Object, ByVal argDefault As String) As String
            ' For example, DBNull.Value with default "-" gives "-", and 0 gives "0".
            If argValue Is Nothing OrElse IsDBNull(argValue) Then
                Return argDefault
            End If
            Return argValue.ToString()
        End Function

        ''' <summary>Shift_JIS でのバイト数</summary>
        Public Shared Function LpcLengthB(ByVal argText As String) As Integer
            ' In Shift_JIS, ASCII and half-width katakana take one byte each and full-width
            ' characters take two. So "ｱA" counts 2 and "あい" counts 4.
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(argText)
        End Function

    End Class

End Namespace
