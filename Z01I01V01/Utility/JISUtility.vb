Imports Byd.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity

Namespace Utility

    ''' <summary>
    ''' 郵便番号関連
    ''' </summary>
    Public Class JISUtility

        ''' <summary>
        ''' 郵便番号一覧から郵便番号（7桁）の行を返す。見つからないときは PslNum が空の行。
        ''' </summary>
        Public Shared Function ConvertZipToJis(ByVal argZip As String) As T021PostalCodeList.PostalRow
            ' Each call returns a fresh row whose PslNum stays empty unless a match is found, so
            ' callers test PslNum rather than Nothing.
            Dim result As New T021PostalCodeList.PostalRow
            Using preQuery As PreparedQuery = DataAccess.GetInstance().CreatePreparedQuery(
                " SELECT psl_num FROM T021PostalCodeList WHERE psl_num = :psl_num")
                ' The zip is compared exactly as given, so "123-4567" or padded text finds no row.
                preQuery.SetString("psl_num", argZip)
                Dim row As DataRow = preQuery.GetFirstRow()
                If row IsNot Nothing Then
                    result.PslNum = DBHelper.GetString(row("psl_num"))
                End If
            End Using
            Return result
        End Function

    End Class

End Namespace
