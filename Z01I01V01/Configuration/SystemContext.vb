Imports System.Configuration
Imports Byd.Connection

Namespace Configuration

    ''' <summary>
    ''' ログイン情報と設定値
    ''' </summary>
    Public Class SystemContext

        ''' <summary>
        ''' The login fields start empty, and nothing in this class fills them.
        ''' </summary>
        Public Shared ComMemberID As String = String.Empty
        Public Shared ComPcID As String = String.Empty
        Public Shared LoginGroupID As String = String.Empty
        Public Shared LoginGroupNM As String = String.Empty
        Public Shared LoginUserID As String = String.Empty
        Public Shared LoginUserNM As String = String.Empty

        ''' <summary>登録・更新の前に確認メッセージを出すか（設定 AllowConfirmMsg）</summary>
        Public Shared AllowConfirmMsg As Boolean

        ''' <summary>
        ''' 設定を読み、データベースに接続できるか確かめる。できなければ理由を表示して False を返す。
        ''' </summary>
        Public Shared Function Initialize() As Boolean
            Try
                ' Boolean.Parse accepts only True or False, in any letter case. A missing or
                ' different setting throws and lands in the Catch below, so Initialize fails
                ' before the database is touched.
                AllowConfirmMsg = Boolean.Parse(ConfigurationManager.AppSettings("AllowConfirmMsg"))
                ' SELECT 1 only probes the connection. The row is discarded, and any connection
                ' error is caught below.
                Using query As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery("SELECT 1")
                    query.GetFirstRow()
                End Using
                Return True
            Catch ex As Exception
                ' GetBaseException gives the innermost error, so its message is the one shown.
                MessageBox.Show(ex.GetBaseException().Message, "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End Try
        End Function

    End Class

End Namespace
