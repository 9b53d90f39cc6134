Namespace Entity

    ''' <summary>
    ''' 代引発行トランザクション（ヘッダ）
    ''' </summary>
    Public Class T070DpcPlnTrxHer

        ''' <summary>ヘッダ項目</summary>
        Public Class HeadData
            ''' <summary>
            ''' Every key starts as an empty string, so a new header can be passed to SetString in
            ''' GetDaibikiKbnStandardUser without first checking for Nothing.
            ''' </summary>
            Public com_member_id As String = String.Empty
            Public com_pc_id As String = String.Empty
            Public login_group_id As String = String.Empty
            Public login_user_id As String = String.Empty
            Public yubin_sbt As String = String.Empty
            Public daibiki_sbt As String = String.Empty
            Public print_no As String = String.Empty
        End Class

        ''' <summary>トランザクションデータ</summary>
        Public Class T070DpcPlnTrxData
            ''' <summary>
            ''' Head is created together with the data object, so argData.Head is never Nothing for
            ''' a freshly built instance.
            ''' </summary>
            Public Head As New HeadData
        End Class

    End Class

End Namespace
