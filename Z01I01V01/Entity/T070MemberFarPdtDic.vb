Imports Byd.Connection

Namespace Entity

    ''' <summary>
    ''' 会員のゆうメール商品辞書（T070MemberFarPdtDic）
    ''' </summary>
    Public Class T070MemberFarPdtDic

        ''' <summary>
        ''' 会員・PC・ユーザーの辞書の行。商品コードが空なら全商品。
        ''' </summary>
        Public Function GetMemberFarPdtDicData(ByVal argComMemberId As String, ByVal argComPcId As String,
                                               ByVal argLoginUserId As String, ByVal argKamotsuShoCd As String) As DataTable
            ' The method reads no instance state, so any new instance gives the same result.
            Dim dtResult As New DataTable
            ' One parameter is bound twice for the optional product filter. Passing "" makes
            ' :fpd_kamotsu_sho_cd = '' true, so every undeleted row for the user comes back.
            ' Passing "A1" returns only the rows whose fpd_kamotsu_sho_cd is "A1".
            Using preQuery As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                " SELECT * FROM T070MemberFarPdtDic WHERE com_member_id = :com_member_id AND com_pc_id = :com_pc_id" &
                " AND login_user_id = :login_user_id AND (:fpd_kamotsu_sho_cd = '' OR fpd_kamotsu_sho_cd = :fpd_kamotsu_sho_cd)" &
                " AND del_kbn = '0'")
                preQuery.SetString("com_member_id", argComMemberId)
                preQuery.SetString("com_pc_id", argComPcId)
                preQuery.SetString("login_user_id", argLoginUserId)
                preQuery.SetString("fpd_kamotsu_sho_cd", argKamotsuShoCd)
                preQuery.Fill(dtResult)
            End Using
            Return dtResult
        End Function

    End Class

End Namespace
