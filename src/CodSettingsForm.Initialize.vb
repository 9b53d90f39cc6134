' Sets up a settings form: the constructors store login and member identifiers and create the
' repository, Initialize registers input controls, and InitializeForm fills the header and option
' lists and then loads the record. Either constructor stops early when SystemContext.Initialize
' returns False. In that case the identifier fields keep their empty defaults and service is not
' assigned. InitializeForm clears the controls before SetFormData, so loaded values are not wiped.
' The two state-change calls then run last, so they act on the loaded values.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Partial Public Class CodSettingsForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region " グローバル変数 "

    ''' <summary>既存レコードかを保持する</summary>
    Private m_ExistedRecord As Boolean = False


    '画面遷移前情報
    Public LoginGroupId As String = String.Empty
    Public LoginUserId As String = String.Empty
    Public ComMemberId As String = String.Empty
    Public ComPcId As String = String.Empty

    Public LoginUserNm As String = String.Empty

#End Region

#Region " 抽象メソッド/実装 "

    ''' <summary>
    ''' 初期化
    ''' </summary>
    Protected Overrides Sub Initialize()
        MyBase.Initialize()

        lblPGNM.Text = CodSettingsForm.FORM_NM
        Me.Text = CodSettingsForm.FORM_NM

        ' Controls go into m_Controls in tab-like order, with the two buttons last; the base class
        ' works with this list, so a new input control must be added here.
        m_Controls.Add(Me.cmbMatomeUse)
        m_Controls.Add(Me.cmbTax_rate_kbn)
        m_Controls.Add(Me.rdoTAX_CALC_KBN_0)
        m_Controls.Add(Me.rdoTAX_CALC_KBN_1)
        m_Controls.Add(Me.rdoTAX_CALC_KBN_2)

        m_Controls.Add(Me.txtKANYUSYA_NM)
        m_Controls.Add(Me.txtKANYUSYA_KN1)
        m_Controls.Add(Me.txtKANYUSYA_KN2)
        m_Controls.Add(Me.rdoSOKINKBN_01)
        m_Controls.Add(Me.rdoSOKINKBN_02)
        m_Controls.Add(Me.cmbDAIBIKI_SOKIN_KBN)
        m_Controls.Add(Me.txtFURIKAE_ACCOUNT1)
        m_Controls.Add(Me.txtFURIKAE_ACCOUNT2)
        m_Controls.Add(Me.txtFURIKAE_ACCOUNT3)
        m_Controls.Add(Me.txtSOGO_ACCOUNT1)
        m_Controls.Add(Me.txtSOGO_ACCOUNT2)
        m_Controls.Add(Me.txtSOGO_ACCOUNT3)
        m_Controls.Add(Me.txtKINYUKIKAN_CD)
        m_Controls.Add(Me.txtKINYUKIKAN_NM)
        m_Controls.Add(Me.txtSHITEN_CD)
        m_Controls.Add(Me.txtSHITEN_NM)
        m_Controls.Add(Me.cmbKINYUKIKAN_SBT)
        m_Controls.Add(Me.cmbBANK_ACCOUNT_SBT)
        m_Controls.Add(Me.txtBANK_ACCOUNT)
        m_Controls.Add(Me.rdoMatomeUse1)
        m_Controls.Add(Me.rdoMatomeUse0)

        m_Controls.Add(Me.rdoMatomeTaxKbn1)
        m_Controls.Add(Me.rdoMatomeTaxKbn0)
        m_Controls.Add(Me.rdoMatomeTaxCalcKbn0)
        m_Controls.Add(Me.rdoMatomeTaxCalcKbn1)
        m_Controls.Add(Me.rdoMatomeTaxCalcKbn2)
        m_Controls.Add(Me.rdoMatomeTaxCalcKbn3)

        m_Controls.Add(Me.btnSubmit)
        m_Controls.Add(Me.btnCancel)

    End Sub

    ''' <summary>
    ''' 画面項目の初期化
    ''' </summary>
    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()

        'メンバーズ情報（企業コードの内容と名称）
        Member.Text = SystemContext.ComMemberID

        'メンバーズ情報（グループIDとグループ名）
        If SystemContext.LoginGroupID.Trim = String.Empty Then
            Me.lblGroup.Visible = False
            Me.GroupName.Visible = False
            ' With the group row hidden, the user label and value move up 21 pixels to close the
            ' gap left by the hidden row.
            lblUserNM.Location = New Point(lblUserNM.Location.X, lblUserNM.Location.Y - 21)
            UserID.Location = New Point(UserID.Location.X, UserID.Location.Y - 21)
        Else
            GroupName.Text = SystemContext.LoginGroupNM
        End If

        'メンバーズ情報（ユーザーIDと名称）
        Me.Text = CodSettingsForm.FORM_NM
        UserID.Text = SystemContext.LoginUserNM

        Me.cmbDAIBIKI_SOKIN_KBN.SetItems()

        ' This label uses the LoginUserNm field set by the constructor, while UserID above uses
        ' SystemContext.LoginUserNM, so the two can show different names.
        Me.lblLOGIN_USER_NM.Text = LoginUserNm

        Me.cmbKINYUKIKAN_SBT.SetItems()
        Me.cmbBANK_ACCOUNT_SBT.SetItems()
        Me.cmbTax_rate_kbn.SetItems_SysCodSort(False, String.Empty)

        'サービス選択
        Me.cmbMatomeUse.ValueMember = "CODE"
        Me.cmbMatomeUse.DisplayMember = "NAME"

        Dim table As New DataTable
        Dim row As DataRow = Nothing

        table.Columns.Add("CODE")
        table.Columns.Add("NAME")

        'データの作成
        row = table.NewRow
        row("CODE") = "0"
        row("NAME") = "利用しない"
        table.Rows.Add(row)

        'データの作成
        row = table.NewRow
        row("CODE") = "1"
        row("NAME") = "ゆうパックのみ利用"
        table.Rows.Add(row)

        'データの作成
        row = table.NewRow
        row("CODE") = "2"
        row("NAME") = "ゆうメールのみ利用"
        table.Rows.Add(row)

        'データの作成
        row = table.NewRow
        row("CODE") = "3"
        row("NAME") = "ゆうパック・ゆうメール利用"
        table.Rows.Add(row)

        'データのバインド
        Me.cmbMatomeUse.DataSource = table

        ' Clearing comes first so that SetFormData's values are the ones left in the controls.
        MyBase.ClearControlsValue()
        SetFormData()

        ' These run after the data load so that the dependent controls' states match the loaded
        ' selections.
        Call MatomeTaxKbnStateChange()
        Call SokinKbnStateChange()

    End Sub

#End Region

#Region " コンストラクタ "
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        If (Not SystemContext.Initialize()) Then
            ' An early exit leaves LoginUserNm and the other identifier fields as String.Empty and
            ' service unassigned.
            Exit Sub
        End If

        '*********デバック用**********************
        '作業用ログインユーザー（SystemContext のログインは呼び出し側のものを使う）
        LoginGroupId = "101"
        LoginUserId = "101"
        LoginUserNm = "テスト５"

        ' Only the member and PC IDs come from SystemContext here; the group, user ID and user
        ' name fields take the fixed values above.
        ComMemberId = SystemContext.ComMemberID
        ComPcId = SystemContext.ComPcID

        service = New PodStageRepository(Me)

    End Sub

    Public Sub New(ByVal argLOGIN_GROUP_ID As String, _
                    ByVal argLOGIN_USER_ID As String, _
                    ByVal argLOGIN_USER_NM As String, _
                    ByVal argCOM_MEMBER_ID As String, _
                    ByVal argCOM_PC_ID As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        If (Not SystemContext.Initialize()) Then
            Exit Sub
        End If

        ' Arguments are copied unchanged with no checks; an empty argLOGIN_USER_NM gives a blank
        ' lblLOGIN_USER_NM later.
        LoginGroupId = argLOGIN_GROUP_ID
        LoginUserId = argLOGIN_USER_ID
        LoginUserNm = argLOGIN_USER_NM
        ComMemberId = argCOM_MEMBER_ID
        ComPcId = argCOM_PC_ID

        '*******************************
        service = New PodStageRepository(Me)
    End Sub

#End Region

End Class
