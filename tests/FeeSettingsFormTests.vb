Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports Xunit

''' <summary>料金設定マスタ, opened as the program opens it with its form ID.</summary>
Public Class FeeSettingsFormTests
    Inherits ScreenTest

    ''' <summary>
    ''' Inserts one settings row in which only nouhin_kbn varies; the other values are the ones
    ''' Open_ShowsLoginAndDefaultsOrTheStoredRow reads back.
    ''' </summary>
    Private Shared Sub StoreRow(ByVal nouhinKbn As String)
        Execute("INSERT INTO T070PodStg (com_member_id, com_pc_id, login_group_id, login_user_id, hasso_kbn, unchin_print_kbn, nouhin_kbn," &
                " specal_unchin_kbn, customer_no, accept_no, accept_name, another_shop_kbn, another_shop_nm)" &
                " VALUES (@member, @pc, '101', @user, '2', '1', @p0, '2', '12345', '678', '新宿', '1', '渋谷')", nouhinKbn)
    End Sub

    <Fact>
    Public Sub Open_ShowsLoginAndDefaultsOrTheStoredRow()
        ' The parameterless constructor takes the start login; with no stored row the defaults
        ' show and the deferred payment group stays disabled.
        Dim form As Frm420107M25P01V02 = Open(New Frm420107M25P01V02())
        Assert.Equal({"001", "テスト用グループ", "試験　花子", "テスト５"}, {form.Member.Text, form.GroupName.Text, form.UserID.Text, form.lblLOGIN_USER_NM.Text})
        Assert.True(form.rdoHassoKbn1.Checked AndAlso form.rdoUnchinPrintKbn0.Checked AndAlso form.rdoNouhinKbn0.Checked AndAlso form.rdoSpecalUnchinKbn0.Checked)
        Assert.False(form.GroupBox3.Enabled)

        StoreRow("2")
        ' Each stored code selects its radio button, nouhin_kbn 2 enables the deferred payment
        ' group, and the branch fields and check box fill from the row.
        form = Open(New Frm420107M25P01V02())
        Assert.True(form.rdoHassoKbn2.Checked AndAlso form.rdoUnchinPrintKbn1.Checked AndAlso form.rdoNouhinKbn2.Checked AndAlso form.rdoSpecalUnchinKbn2.Checked)
        Assert.Equal({"12345", "678", "新宿", "渋谷"}, {form.txtCustomerNo.Text, form.txtAcceptNo.Text, form.txtAcceptName.Text, form.txtAnotherShopNm.Text})
        Assert.True(form.chkAnotherShopKbn.Checked)

        ' A login that the caller has set is kept.
        SystemContext.LoginGroupNM = "郵便グループ"
        Assert.Equal("郵便グループ", Open(New Frm420107M25P01V02()).GroupName.Text)
    End Sub

    <Fact>
    Public Sub DeferredPayment_OpensTheGroupAndTheBranchName()
        StoreRow("2")
        Dim form As Frm420107M25P01V02 = Open(New Frm420107M25P01V02())
        Assert.True(form.GroupBox3.Enabled)
        Assert.True(form.txtAnotherShopNm.Enabled)

        ' Click runs OnClick, which toggles a check box whose AutoCheck is on; unchecking disables
        ' the branch name and empties it, and checking again enables it without restoring the
        ' text.
        Click(form.chkAnotherShopKbn)
        Assert.False(form.txtAnotherShopNm.Enabled)
        Assert.Equal("", form.txtAnotherShopNm.Text)
        Click(form.chkAnotherShopKbn)
        Assert.True(form.txtAnotherShopNm.Enabled)

        ' Another payment method closes the group and empties it.
        Execute("UPDATE T070PodStg SET nouhin_kbn = @p0 WHERE " & LoginKeys, "0")
        ' With nouhin_kbn 0 the stored branch values are not shown: the group opens disabled and
        ' empty, and the check box unchecked.
        form = Open(New Frm420107M25P01V02())
        Assert.False(form.GroupBox3.Enabled)
        Assert.Equal({"", "", "", ""}, {form.txtCustomerNo.Text, form.txtAcceptNo.Text, form.txtAcceptName.Text, form.txtAnotherShopNm.Text})
        Assert.False(form.chkAnotherShopKbn.Checked)
    End Sub

    <Fact>
    Public Sub BranchSearch_ChecksTheFormatAndFindsTheNumber()
        Dim form As Frm420107M25P01V02 = Open(New Frm420107M25P01V02())

        ' An empty zip code fails the format check; seven digits without a hyphen are accepted
        ' with no message and rewritten with a hyphen after the third digit, so 9999999 becomes
        ' 999-9999.
        Assert.Equal({"郵便番号は3桁目の後にハイフンを付けて入力してください。"}, Click(form.btnCalZip))
        form.txtCalZip.Text = "9999999"
        Assert.Empty(Click(form.btnCalZip))
        Assert.Equal("999-9999", form.txtCalZip.Text)
        form.txtCalZip.Text = "1000005"
        Assert.Empty(Click(form.btnCalZip))
        Assert.Equal("100-0005", form.txtCalZip.Text)
    End Sub

    <Fact>
    Public Sub Apply_InsertsANewRowThenUpdatesIt()
        Dim form As Frm420107M25P01V02 = Open(New Frm420107M25P01V02())
        form.rdoHassoKbn2.PerformClick()

        ' Only hasso_kbn was changed, so the row stores 2 there, 0 for the other codes and an
        ' empty customer number.
        Assert.Equal({"料金設定を登録します。よろしいですか？", "料金設定の登録が完了しました。"}, Click(form.btnSubmit))
        Assert.Equal({"2", "0", "0", "0", "", "0"}, {StoredRow()("hasso_kbn"), StoredRow()("unchin_print_kbn"), StoredRow()("nouhin_kbn"),
                     StoredRow()("specal_unchin_kbn"), StoredRow()("customer_no"), StoredRow()("another_shop_kbn")})

        form = Open(New Frm420107M25P01V02())
        Assert.True(form.rdoHassoKbn2.Checked)
        form.rdoHassoKbn1.PerformClick()
        ' Cancel on the update prompt leaves hasso_kbn at 2; the next click, answered OK, stores
        ' 1.
        Answer(DialogResult.Cancel)
        Assert.Equal({"料金設定を更新します。よろしいですか？"}, Click(form.btnSubmit))
        Assert.Equal("2", StoredRow()("hasso_kbn"))
        Assert.Equal({"料金設定を更新します。よろしいですか？", "料金設定の登録が完了しました。"}, Click(form.btnSubmit))
        Assert.Equal("1", StoredRow()("hasso_kbn"))
    End Sub

    <Fact>
    Public Sub Apply_ChecksTheDeferredPaymentFields()
        StoreRow("2")
        Dim form As Frm420107M25P01V02 = Open(New Frm420107M25P01V02())

        ' A single space counts as no customer number.
        form.txtCustomerNo.Text = " "
        AssertRejected(form.btnSubmit, "お客様番号を入力してください。", form.txtCustomerNo)
        form.txtCustomerNo.Text = "98765"
        form.txtAcceptName.Text = ""
        AssertRejected(form.btnSubmit, "承認局・支店を入力してください。", form.txtAcceptName)
        ' Full-width characters count as two: 20 of them plus one half-width character make 41
        ' units, over the limit of 40, while 20 alone pass; 41 half-width kana fail and 40 pass.
        form.txtAcceptName.Text = New String("局"c, 20) & "A"
        AssertRejected(form.btnSubmit, "全角20文字（半角40文字）以内で入力してください。", form.txtAcceptName)
        form.txtAcceptName.Text = New String("局"c, 20)
        form.txtAnotherShopNm.Text = New String("ｼ"c, 41)
        AssertRejected(form.btnSubmit, "全角20文字（半角40文字）以内で入力してください。", form.txtAnotherShopNm)
        form.txtAnotherShopNm.Text = New String("ｼ"c, 40)

        Click(form.btnSubmit)
        Assert.Equal({"2", "98765", New String("局"c, 20), "1", New String("ｼ"c, 40)}, {StoredRow()("nouhin_kbn"), StoredRow()("customer_no"),
                     StoredRow()("accept_name"), StoredRow()("another_shop_kbn"), StoredRow()("another_shop_nm")})
    End Sub

    <Fact>
    Public Sub Cancel_ClosesWithoutSaving()
        Dim form As Frm420107M25P01V02 = Open(New Frm420107M25P01V02())
        form.rdoHassoKbn2.PerformClick()

        Assert.Empty(Click(form.btnCancel))
        Assert.False(form.Visible)
        Assert.Null(StoredRow())
    End Sub

    <Fact>
    Public Sub BothScreens_TakeTheCallersLogin()
        ' The first constructor argument is stored as login_group_id and the third is shown as the
        ' user name.
        Dim cod As CodSettingsForm = Open(New CodSettingsForm("102", "101", "代理　一郎", "001", "001"))
        Assert.Equal("代理　一郎", cod.lblLOGIN_USER_NM.Text)
        cod.txtKANYUSYA_NM.Text = "代理"
        cod.txtKANYUSYA_KN1.Text = "ﾀﾞｲﾘ"
        Click(cod.btnSubmit)
        Assert.Equal("102", StoredRow()("login_group_id"))

        Dim fee As Frm420107M25P01V02 = Open(New Frm420107M25P01V02("103", "101", "代理　二郎", "001", "001"))
        Assert.Equal("代理　二郎", fee.lblLOGIN_USER_NM.Text)
        ' The update prompt shows that the fee screen found the row saved under group 102.
        Assert.Equal({"料金設定を更新します。よろしいですか？", "料金設定の登録が完了しました。"}, Click(fee.btnSubmit))
        ' The update rewrites login_group_id to 103 and keeps the kanyusya_nm saved by the other
        ' screen.
        Assert.Equal({"103", "代理"}, {StoredRow()("login_group_id"), StoredRow()("kanyusya_nm")})
    End Sub

End Class
