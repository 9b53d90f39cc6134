''' <summary>
''' 起動処理。第1引数が料金設定マスタの画面ID なら料金設定マスタ、それ以外は代引関連設定マスタを開く。
''' </summary>
Public Module Program

    <STAThread()>
    Public Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        If args.Length > 0 AndAlso args(0) = Frm420107M25P01V02.FORM_ID Then
            Application.Run(New Frm420107M25P01V02())
        Else
            Application.Run(New CodSettingsForm())
        End If
    End Sub

End Module
