Imports Byd.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Namespace Biz

    ''' <summary>
    ''' 業務共通処理
    ''' </summary>
    Public Class BizCommon

        ''' <summary>
        ''' ユーザーの代引シート設定（T070DaibikiSheetStg）を、ヘッダの会員・PC・グループ・ユーザー・郵便種別・
        ''' 代引種別・印刷番号で検索する。なければ False。あれば argIndex 行目をシート、見つかった行を一覧、
        ''' その標準使用可否を argStandardState に返す。
        ''' </summary>
        Public Shared Function GetDaibikiKbnStandardUser(ByVal argData As T070DpcPlnTrxHer.T070DpcPlnTrxData,
                                                         ByRef argSheet As DataRow,
                                                         ByRef argSetList As DataTable,
                                                         ByRef argStandardState As String,
                                                         ByVal argIndex As Integer) As Boolean
            ' Every matching row is loaded at once, ordered by sheet_no, so argIndex picks a sheet
            ' by its position in that order rather than by its sheet number.
            Dim dtResult As New DataTable
            ' Each of the seven header values must match exactly, and rows whose del_kbn is not
            ' '0' are left out.
            Using preQuery As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                " SELECT * FROM T070DaibikiSheetStg WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                " AND login_group_id = :login_group_id AND login_user_id = :login_user_id AND yubin_sbt = :yubin_sbt" &
                " AND daibiki_sbt = :daibiki_sbt AND print_no = :print_no AND del_kbn = '0' ORDER BY sheet_no")
                With argData.Head
                    preQuery.SetString("com_member_id", .com_member_id)
                    preQuery.SetString("com_pc_id", .com_pc_id)
                    preQuery.SetString("login_group_id", .login_group_id)
                    preQuery.SetString("login_user_id", .login_user_id)
                    preQuery.SetString("yubin_sbt", .yubin_sbt)
                    preQuery.SetString("daibiki_sbt", .daibiki_sbt)
                    preQuery.SetString("print_no", .print_no)
                End With
                preQuery.Fill(dtResult)
            End Using
            ' With 2 matching rows, argIndex 1 returns the second row and argIndex 2 returns
            ' False. On False none of the ByRef arguments are assigned, so the caller keeps
            ' whatever it passed in.
            If dtResult.Rows.Count <= argIndex Then
                Return False
            End If
            argSheet = dtResult.Rows(argIndex)
            ' argSetList receives the whole result, so the caller can also read the sheets before
            ' and after the one at argIndex.
            argSetList = dtResult
            argStandardState = DBHelper.GetString(argSheet("standard_state"))
            Return True
        End Function

    End Class

End Namespace
