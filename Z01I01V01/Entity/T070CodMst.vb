Imports Byd.Connection

Namespace Entity

    ''' <summary>
    ''' 区分マスタ（T070CodMst）
    ''' </summary>
    Public Class T070CodMst

        ''' <summary>区分名のコード一覧（コード順）</summary>
        Public Shared Function GetCodeList(ByVal argKbnName As String) As DataTable
            ' Both public lists go through Query and differ only in sort order. GetCodeList sorts
            ' purely by code_no.
            Return Query(argKbnName, "code_no")
        End Function

        ''' <summary>区分名のコード一覧（マスタの並び順）</summary>
        Public Shared Function GetCodeListSort(ByVal argKbnName As String) As DataTable
            Return Query(argKbnName, "sort_no, code_no")
        End Function

        ''' <summary>
        ''' argOrder is appended to the SQL text rather than bound as a parameter. The only values
        ''' reaching it are the fixed order strings passed by the two callers above.
        ''' </summary>
        Private Shared Function Query(ByVal argKbnName As String, ByVal argOrder As String) As DataTable
            Dim dtResult As New DataTable
            Using preQuery As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                " SELECT code_no, code_nm, code_ryaku_nm FROM T070CodMst WHERE kbn_name = :kbn_name AND del_kbn = '0' ORDER BY " & argOrder)
                preQuery.SetString("kbn_name", argKbnName)
                preQuery.Fill(dtResult)
            End Using
            ' An unknown kbn_name, or one whose rows are all deleted, gives an empty table rather
            ' than Nothing.
            Return dtResult
        End Function

    End Class

End Namespace
