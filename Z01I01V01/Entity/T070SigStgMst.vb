Imports Byd.Connection

Namespace Entity

    ''' <summary>
    ''' 設定マスタ（T070SigStgMst）
    ''' </summary>
    Public Class T070SigStgMst

        ''' <summary>設定コードの行（CONSTANT01 ほか）</summary>
        Public Shared Function GetCodeList(ByVal argCode As String) As DataTable
            Dim dtResult As New DataTable
            ' Rows come back in seq_no order with all their columns, and deleted rows are left
            ' out. An unknown code yields an empty table.
            Using preQuery As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                " SELECT * FROM T070SigStgMst WHERE sig_stg_cd = :sig_stg_cd AND del_kbn = '0' ORDER BY seq_no")
                preQuery.SetString("sig_stg_cd", argCode)
                preQuery.Fill(dtResult)
            End Using
            Return dtResult
        End Function

    End Class

End Namespace
