Namespace Entity

    ''' <summary>
    ''' 郵便番号一覧（T021PostalCodeList）
    ''' </summary>
    Public Class T021PostalCodeList

        ''' <summary>郵便番号一覧の行</summary>
        Public Class PostalRow
            ''' <summary>郵便番号（7桁）。見つからないときは空。</summary>
            Public PslNum As String = String.Empty
        End Class

    End Class

End Namespace
