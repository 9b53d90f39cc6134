Imports System.IO

Namespace Utility

    ''' <summary>
    ''' メッセージ管理。文言はライブラリに埋め込んだ Messages.txt（ID タブ 文言）から取る。
    ''' </summary>
    Public Class MessageManger

        ''' <summary>
        ''' The dictionary is filled on the first GetMessage call and kept for the rest of the
        ''' process.
        ''' </summary>
        Private Shared s_Messages As Dictionary(Of String, String)

        ''' <summary>ID の文言の {0}, {1}… に引数を埋めて返す</summary>
        Public Shared Function GetMessage(ByVal argId As String, ByVal ParamArray argParams As Object()) As String
            If s_Messages Is Nothing Then
                Dim messages As New Dictionary(Of String, String)
                Using reader As New StreamReader(GetType(MessageManger).Assembly.GetManifestResourceStream("Messages.txt"), System.Text.Encoding.UTF8)
                    Do While reader.Peek() >= 0
                        Dim fields As String() = reader.ReadLine().Split(ControlChars.Tab)
                        ' A later line with the same ID replaces an earlier one, and fields after
                        ' the second are ignored. A line with no tab has no fields(1) and throws.
                        messages(fields(0)) = fields(1)
                    Loop
                End Using
                ' The dictionary is assigned to s_Messages only after the whole resource has been
                ' read.
                s_Messages = messages
            End If
            ' An ID missing from the resource throws KeyNotFoundException. For a text "{0}
            ' required" and the argument "Name", the result is "Name required".
            Return String.Format(s_Messages(argId), argParams)
        End Function

    End Class

End Namespace
