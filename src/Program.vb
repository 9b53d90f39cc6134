Imports System.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

''' <summary>
''' 起動処理。第1引数が料金設定マスタの画面ID なら料金設定マスタ、それ以外は代引関連設定マスタを開く。
''' </summary>
Public Module Program

    <STAThread()>
    Public Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        ' This runs before either form is created, so the SystemContext values read by
        ' Ent420107M25P01V02.Execute are already set.
        SetStartLogin()
        ' The comparison is an exact string match. With no arguments, or any other first argument,
        ' CodSettingsForm opens instead.
        If args.Length > 0 AndAlso args(0) = Frm420107M25P01V02.FORM_ID Then
            Application.Run(New Frm420107M25P01V02())
        Else
            Application.Run(New CodSettingsForm())
        End If
    End Sub

    ''' <summary>
    ''' 設定の起動時ログインを SystemContext に入れる
    ''' </summary>
    Friend Sub SetStartLogin()
        ' AppSettings returns Nothing for a missing key, so an absent setting leaves the matching
        ' SystemContext value as Nothing.
        SystemContext.ComMemberID = ConfigurationManager.AppSettings("ComMemberID")
        SystemContext.ComPcID = ConfigurationManager.AppSettings("ComPcID")
        SystemContext.LoginGroupID = ConfigurationManager.AppSettings("LoginGroupID")
        SystemContext.LoginGroupNM = ConfigurationManager.AppSettings("LoginGroupNM")
        SystemContext.LoginUserID = ConfigurationManager.AppSettings("LoginUserID")
        SystemContext.LoginUserNM = ConfigurationManager.AppSettings("LoginUserNM")
    End Sub

End Module
