Imports System.Reflection
Imports Npgsql
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports Xunit

''' <summary>代引関連設定マスタ, opened as the program opens it.</summary>
Public Class CodSettingsFormTests
    Inherits ScreenTest

    Private Const SheetSql As String =
        "INSERT INTO T070DaibikiSheetStg (com_member_id, com_pc_id, login_group_id, login_user_id, yubin_sbt, daibiki_sbt, print_no, standard_state)" &
        " VALUES (@member, @pc, '101', @user, '0', '1', @p0, @p1)"

    ''' <summary>
    ''' Inserts one settings row for the test login in which only matome_use varies; the other
    ''' values are the ones Open_WithStoredRow_LoadsIt reads back, such as remittance method 2, tax
    ''' rate 1 and the 01230-1-4567 account.
    ''' </summary>
    Private Shared Sub StoreRow(ByVal matomeUse As String)
        Execute("INSERT INTO T070PodStg (com_member_id, com_pc_id, login_group_id, login_user_id, daibiki_sokin_kbn, sokin_kbn, kanyusya_nm," &
                " kanyusha_kn1, furikae_account1, furikae_account2, furikae_account3, tax_calc_kbn, tax_rate_kbn, matome_use, matome_tax_kbn, matome_tax_calc_kbn)" &
                " VALUES (@member, @pc, '101', @user, '2', '0', '郵便花子', 'ﾕｳﾋﾞﾝ', '01230', '1', '4567', '1', '1', @p0, '1', '2')", matomeUse)
    End Sub

    <Fact>
    Public Sub Open_WithoutStoredRow_ShowsLoginCodeListsAndDefaults()
        ' The base constructor has deleted the test login's rows in its three keyed tables, so the
        ' screen opens on its defaults and on the login set by Program.SetStartLogin.
        Dim form As CodSettingsForm = Open(New CodSettingsForm())

        Assert.Equal({"001", "テスト用グループ", "試験　花子", "テスト５"}, {form.Member.Text, form.GroupName.Text, form.UserID.Text, form.lblLOGIN_USER_NM.Text})
        ' The first assert checks the item counts of the remittance method, institution type and
        ' account type lists; the next checks the tax rate list by its displayed texts rather than
        ' its values.
        Assert.Equal({5, 5, 2}, {form.cmbDAIBIKI_SOKIN_KBN.Items.Count, form.cmbKINYUKIKAN_SBT.Items.Count, form.cmbBANK_ACCOUNT_SBT.Items.Count})
        Assert.Equal({"10%", "8%"}, form.cmbTax_rate_kbn.Items.Cast(Of Object).Select(Function(item) form.cmbTax_rate_kbn.GetItemText(item)))
        Assert.Equal("1", form.cmbDAIBIKI_SOKIN_KBN.Value)
        Assert.Equal("2", form.cmbTax_rate_kbn.Value)
        Assert.True(form.rdoMatomeUse0.Checked)
        Assert.Equal("0", form.cmbMatomeUse.SelectedValue)

        ' A login that the caller has set is shown and kept, not replaced by the test login.
        SystemContext.LoginUserNM = "郵便　太郎"
        Assert.Equal("郵便　太郎", Open(New CodSettingsForm()).UserID.Text)
        Assert.Equal("郵便　太郎", SystemContext.LoginUserNM)
    End Sub

    <Fact>
    Public Sub Open_WithStoredRow_LoadsIt()
        StoreRow("0")
        Dim form As CodSettingsForm = Open(New CodSettingsForm())

        ' The stored values replace the defaults 1 and 2 seen when the screen opened with no row.
        Assert.Equal({"2", "1"}, {form.cmbDAIBIKI_SOKIN_KBN.Value, form.cmbTax_rate_kbn.Value})
        Assert.Equal({"郵便花子", "ﾕｳﾋﾞﾝ", "01230", "1", "4567"}, {form.txtKANYUSYA_NM.Text, form.txtKANYUSYA_KN1.Text,
                     form.txtFURIKAE_ACCOUNT1.Text, form.txtFURIKAE_ACCOUNT2.Text, form.txtFURIKAE_ACCOUNT3.Text})
        ' Remittance method 2 enables the transfer account fields, the same result
        ' RemittanceMethod_OpensTheMatchingAccountFields gets when it sets the value by hand.
        Assert.True(form.txtFURIKAE_ACCOUNT1.Enabled)
        Assert.True(form.rdoTAX_CALC_KBN_1.Checked)
    End Sub

    <Fact>
    Public Sub Open_BundlingFollowsTheStoredSheetState()
        ' State 2 on the sheet without a print number: bundling on, with the stored choice.
        StoreRow("3")
        ' print_no is bound as the empty string, not NULL, and standard_state is bound as 2.
        Execute(SheetSql, "", "2")
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        Assert.True(form.cmbMatomeUse.Enabled)
        Assert.Equal("3", form.cmbMatomeUse.SelectedValue)
        Assert.Equal("する", form.lblMatomeUse.Text)

        ' Another state: bundling off, and the tax scope back to international mail only.
        Execute("UPDATE T070DaibikiSheetStg SET standard_state = @p0 WHERE " & LoginKeys, "1")
        ' Each Open builds a new form, so the changed sheet row is read afresh.
        form = Open(New CodSettingsForm())
        Assert.False(form.cmbMatomeUse.Enabled)
        Assert.Equal("0", form.cmbMatomeUse.SelectedValue)
        Assert.True(form.rdoMatomeTaxKbn0.Checked)

        ' No sheet without a print number: the retry with setting 68's print number finds state 2.
        Execute("UPDATE T070DaibikiSheetStg SET standard_state = @p0, print_no = @p1 WHERE " & LoginKeys, "2", "01")
        form = Open(New CodSettingsForm())
        Assert.True(form.cmbMatomeUse.Enabled)
        Assert.Equal("3", form.cmbMatomeUse.SelectedValue)
    End Sub

    <Fact>
    Public Sub RemittanceMethod_OpensTheMatchingAccountFields()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())

        ' Setting Value directly fires the screen's change handling, so each step shows what one
        ' remittance method enables.
        form.cmbDAIBIKI_SOKIN_KBN.Value = "2"
        Assert.True(form.txtFURIKAE_ACCOUNT1.Enabled)
        Assert.False(form.txtSOGO_ACCOUNT1.Enabled)
        ' This text shows whether the next switch keeps or clears what was typed.
        form.txtFURIKAE_ACCOUNT1.Text = "01230"

        form.cmbDAIBIKI_SOKIN_KBN.Value = "4"
        Assert.True(form.txtSOGO_ACCOUNT1.Enabled)
        Assert.False(form.txtFURIKAE_ACCOUNT1.Enabled)
        ' Moving from method 2 to method 4 empties the transfer symbol typed above, and the
        ' comprehensive account's middle field starts at 0.
        Assert.Equal({"", "0"}, {form.txtFURIKAE_ACCOUNT1.Text, form.txtSOGO_ACCOUNT2.Text})

        ' Method 0 disables both account groups and empties the middle field again.
        form.cmbDAIBIKI_SOKIN_KBN.Value = "0"
        Assert.False(form.txtSOGO_ACCOUNT2.Enabled)
        Assert.False(form.txtFURIKAE_ACCOUNT1.Enabled)
        Assert.Equal("", form.txtSOGO_ACCOUNT2.Text)
    End Sub

    <Fact>
    Public Sub RemittanceDestination_SwitchesBetweenBankAndPostalFields()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())

        ' PerformClick on the other-bank radio button moves input from the postal remittance combo
        ' to the bank fields; clicking the first button reverses it.
        form.rdoSOKINKBN_02.PerformClick()
        Assert.True(form.txtKINYUKIKAN_CD.Enabled)
        Assert.True(form.txtBANK_ACCOUNT.Enabled)
        Assert.False(form.cmbDAIBIKI_SOKIN_KBN.Enabled)

        form.rdoSOKINKBN_01.PerformClick()
        Assert.False(form.txtKINYUKIKAN_CD.Enabled)
        Assert.True(form.cmbDAIBIKI_SOKIN_KBN.Enabled)
    End Sub

    <Fact>
    Public Sub TaxScope_InternationalOnlyLocksTheCalculationMethod()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())

        ' Setting Checked directly raises the change event; the international-only scope disables
        ' the calculation panel and forces its third option.
        form.rdoMatomeTaxKbn0.Checked = True
        Assert.False(form.Panel5.Enabled)
        Assert.True(form.rdoMatomeTaxCalcKbn3.Checked)

        form.rdoMatomeTaxKbn1.Checked = True
        Assert.True(form.Panel5.Enabled)
    End Sub

    <Fact>
    Public Sub BankCodeFields_TakeDigitsOnly()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        ' OnKeyPress is protected, so it is invoked by reflection; this raises KeyPress on the
        ' field and runs the screen's filter as a keystroke would.
        Dim onKeyPress As MethodInfo = GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance)

        For Each field As TextBox In {form.txtKINYUKIKAN_CD, form.txtSHITEN_CD, form.txtBANK_ACCOUNT}
            ' A key counts as taken when no handler set Handled: the Latin letter and the
            ' full-width digit are refused, while the ASCII digit and backspace (ChrW(8)) pass.
            Dim typed As Boolean() = {"a"c, "５"c, "7"c, ChrW(8)}.Select(
                Function(key)
                    Dim e As New KeyPressEventArgs(key)
                    onKeyPress.Invoke(field, {e})
                    Return Not e.Handled
                End Function).ToArray()
            Assert.Equal({False, False, True, True}, typed)
        Next
    End Sub

    <Fact>
    Public Sub Apply_InsertsANewRowThenUpdatesIt()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        form.txtKANYUSYA_NM.Text = "代引太郎"
        form.txtKANYUSYA_KN1.Text = "ﾀﾞｲﾋﾞｷ ﾀﾛｳ"

        ' The first message box is answered Cancel, so only the confirmation is recorded and
        ' nothing is written; any later boxes get OK from the timer.
        Answer(DialogResult.Cancel)
        Assert.Equal({"代引関連設定を登録します。よろしいですか？"}, Click(form.btnSubmit))
        Assert.Null(StoredRow())

        ' With the queue empty, both boxes are answered OK: the confirmation says 登録 because no
        ' live row exists, and the completion message follows.
        Assert.Equal({"代引関連設定を登録します。よろしいですか？", "代引関連設定の登録が完了しました。"}, Click(form.btnSubmit))
        Dim row As DataRow = StoredRow()
        ' Untouched controls store their defaults: remittance method 1, destination 0, bundling 0
        ' and hasso_kbn 0.
        Assert.Equal({"代引太郎", "1", "0", "0", "0"}, {row("kanyusya_nm"), row("daibiki_sokin_kbn"), row("sokin_kbn"), row("matome_use"), row("hasso_kbn")})
        ' The first insert leaves tax_kbn and tax_rate_kbn NULL even though the tax rate combo
        ' opened on 2; the update below does store 2.
        Assert.True(IsDBNull(row("tax_kbn")) AndAlso IsDBNull(row("tax_rate_kbn")))

        ' Reopened, the row shows again, and the second save updates it with the default tax rate.
        form = Open(New CodSettingsForm())
        Assert.Equal("代引太郎", form.txtKANYUSYA_NM.Text)
        form.txtKANYUSYA_NM.Text = "代引次郎"
        ' The existing row turns the prompt into 更新, while the completion text is the same for an
        ' insert and an update.
        Assert.Equal({"代引関連設定を更新します。よろしいですか？", "代引関連設定の登録が完了しました。"}, Click(form.btnSubmit))
        row = StoredRow()
        Assert.Equal({"代引次郎", "2"}, {row("kanyusya_nm"), row("tax_rate_kbn")})

        ' With confirmation messages turned off in the settings, the save goes ahead unasked.
        SystemContext.AllowConfirmMsg = False
        ' SystemContext is shared, so Finally turns confirmations back on even when an assert
        ' fails, which keeps the change inside this test.
        Try
            form.txtKANYUSYA_NM.Text = "代引三郎"
            Assert.Equal({"代引関連設定の登録が完了しました。"}, Click(form.btnSubmit))
            Assert.Equal("代引三郎", StoredRow()("kanyusya_nm"))
        Finally
            SystemContext.AllowConfirmMsg = True
        End Try
    End Sub

    <Fact>
    Public Sub Apply_FailedInsertIsRolledBack()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        ' A 101-character name makes the database reject the insert; Click rethrows the inner
        ' exception, so the PostgresException itself reaches Assert.Throws.
        form.txtKANYUSYA_NM.Text = New String("名"c, 101)
        form.txtKANYUSYA_KN1.Text = "ﾒｲ"

        Assert.Throws(Of PostgresException)(Sub() Click(form.btnSubmit))
        ' No partial row remains after the failure.
        Assert.Null(StoredRow())

        ' The shared connection is usable again: the same screen saves once the name fits.
        form.txtKANYUSYA_NM.Text = "名"
        Click(form.btnSubmit)
        Assert.Equal("名", StoredRow()("kanyusya_nm"))
    End Sub

    <Fact>
    Public Sub Apply_RequiresSubscriberNamesInHalfWidthKana()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())

        ' AssertRejected expects exactly one message and the focus on the given field; the checks
        ' run in this order, so each step fixes one error before the next one can appear.
        AssertRejected(form.btnSubmit, "加入者名(漢字)が入力されていません。", form.txtKANYUSYA_NM)
        form.txtKANYUSYA_NM.Text = "代引太郎"
        AssertRejected(form.btnSubmit, "加入者名(半角ｶﾅ)が入力されていません。", form.txtKANYUSYA_KN1)
        ' KN2 gets valid half-width kana first, so only the full-width text in KN1 is reported.
        form.txtKANYUSYA_KN2.Text = "ﾀﾞｲﾋﾞｷ"
        form.txtKANYUSYA_KN1.Text = "ダイビキ"
        AssertRejected(form.btnSubmit, "加入者名(半角ｶﾅ)は半角文字のみを入力してください。", form.txtKANYUSYA_KN1)
        form.txtKANYUSYA_KN1.Text = "ﾀﾛｳ"
        ' KN2 is checked as well: a kanji among the half-width kana rejects it even though KN1 is
        ' valid.
        form.txtKANYUSYA_KN2.Text = "ﾀﾞｲﾋﾞｷ太郎"
        AssertRejected(form.btnSubmit, "加入者名(半角ｶﾅ)は半角文字のみを入力してください。", form.txtKANYUSYA_KN2)
        Assert.Null(StoredRow())
    End Sub

    <Fact>
    Public Sub Apply_ChecksTheAccountSymbolAndNumber()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        form.txtKANYUSYA_NM.Text = "代引太郎"
        form.txtKANYUSYA_KN1.Text = "ﾀﾛｳ"

        ' Method 3 uses the transfer account fields, as the focus on txtFURIKAE_ACCOUNT2 below
        ' confirms.
        form.cmbDAIBIKI_SOKIN_KBN.Value = "3"
        ' Four digits fail the length check; 11230 and 01231 have the right length but are
        ' refused, while 01230 is accepted and moves the check on to the next field.
        form.txtFURIKAE_ACCOUNT1.Text = "0123"
        AssertRejected(form.btnSubmit, "口座記号は5桁で入力してください。", form.txtFURIKAE_ACCOUNT1)
        form.txtFURIKAE_ACCOUNT1.Text = "11230"
        AssertRejected(form.btnSubmit, "口座記号の入力内容に誤りがあります。", form.txtFURIKAE_ACCOUNT1)
        form.txtFURIKAE_ACCOUNT1.Text = "01231"
        AssertRejected(form.btnSubmit, "口座記号の入力内容に誤りがあります。", form.txtFURIKAE_ACCOUNT1)
        form.txtFURIKAE_ACCOUNT1.Text = "01230"
        AssertRejected(form.btnSubmit, "C/D再発行は1桁で入力してください。", form.txtFURIKAE_ACCOUNT2)
        form.txtFURIKAE_ACCOUNT2.Text = "1"
        ' A single digit fails the two-digit minimum.
        form.txtFURIKAE_ACCOUNT3.Text = "4"
        AssertRejected(form.btnSubmit, "口座番号は2桁以上で入力してください。", form.txtFURIKAE_ACCOUNT3)

        ' 総合口座: the symbol starts with 1, the middle defaults to 0, the number ends with 1.
        form.cmbDAIBIKI_SOKIN_KBN.Value = "4"
        ' 02340 breaks the leading-1 rule; 12340 passes, then 50 fails the last-digit rule and 51
        ' passes it.
        form.txtSOGO_ACCOUNT1.Text = "02340"
        AssertRejected(form.btnSubmit, "口座記号の入力内容に誤りがあります。", form.txtSOGO_ACCOUNT1)
        form.txtSOGO_ACCOUNT1.Text = "12340"
        form.txtSOGO_ACCOUNT3.Text = "50"
        AssertRejected(form.btnSubmit, "口座番号の入力内容に誤りがあります。", form.txtSOGO_ACCOUNT3)
        form.txtSOGO_ACCOUNT3.Text = "51"
        ' Method 4 keeps the middle field's default of 0, and the transfer symbol cleared by the
        ' switch is stored as an empty string.
        Click(form.btnSubmit)
        Assert.Equal({"4", "12340", "0", "51", ""}, {StoredRow()("daibiki_sokin_kbn"), StoredRow()("sogo_account1"),
                     StoredRow()("sogo_account2"), StoredRow()("sogo_account3"), StoredRow()("furikae_account1")})
    End Sub

    <Fact>
    Public Sub Apply_ToAnotherBank_RequiresTheBankFields()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        form.txtKANYUSYA_NM.Text = "代引太郎"
        form.txtKANYUSYA_KN1.Text = "ﾀﾛｳ"
        form.rdoSOKINKBN_02.PerformClick()

        ' The bank checks run in this order: institution code, institution name, branch code,
        ' branch name, then account number.
        AssertRejected(form.btnSubmit, "金融機関コードは4桁で入力してください。", form.txtKINYUKIKAN_CD)
        form.txtKINYUKIKAN_CD.Text = "0001"
        AssertRejected(form.btnSubmit, "金融機関名が入力されていません。", form.txtKINYUKIKAN_NM)
        form.txtKINYUKIKAN_NM.Text = "みずほ"
        ' A two-digit branch code fails the three-digit rule.
        form.txtSHITEN_CD.Text = "10"
        AssertRejected(form.btnSubmit, "支店コードは3桁で入力してください。", form.txtSHITEN_CD)
        form.txtSHITEN_CD.Text = "100"
        AssertRejected(form.btnSubmit, "支店名が入力されていません。", form.txtSHITEN_NM)
        form.txtSHITEN_NM.Text = "本店"
        AssertRejected(form.btnSubmit, "口座番号が入力されていません。", form.txtBANK_ACCOUNT)
        form.txtBANK_ACCOUNT.Text = "1234567"
        form.cmbBANK_ACCOUNT_SBT.Value = "2"
        ' The other-bank destination is stored as sokin_kbn 1, against 0 for the default
        ' destination; the institution type was left at its default and is stored as 1.
        Click(form.btnSubmit)
        Assert.Equal({"1", "0001", "1", "2", "1234567"}, {StoredRow()("sokin_kbn"), StoredRow()("kinyukikan_cd"),
                     StoredRow()("kinyukikan_sbt"), StoredRow()("bank_account_sbt"), StoredRow()("bank_account")})
    End Sub

    <Fact>
    Public Sub Apply_BundlingWithYuMail_NeedsTheChilledEntryAloneInTheDictionary()
        ' A stored choice of 2 with a sheet in state 2 opens bundling on that choice.
        StoreRow("2")
        Execute(SheetSql, "", "2")
        ' Dictionary row for the test login, keyed by @p0 in fpd_kamotsu_sho_cd; the other codes
        ' are fixed.
        Const DictionarySql As String =
            "INSERT INTO T070MemberFarPdtDic (com_member_id, com_pc_id, login_user_id, fpd_kamotsu_sho_cd, fpd_ent_cod, fpd_bes_cod, fpd_dep001_cod, fpd_dep002_cod)" &
            " VALUES (@member, @pc, @user, @p0, 'E1', 'B1', 'D1', 'D2')"
        Const Rejected As String = "ゆうメール辞書に冷蔵・冷凍の仮想商品コードが正しく登録されていないため、ゆうメールの代引まとめは利用できません。"
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        Assert.Equal("2", form.cmbMatomeUse.SelectedValue)

        ' The dictionary check runs before the confirmation: the rejection is the only message,
        ' and no save follows.
        Assert.Equal({Rejected}, Click(form.btnSubmit))
        ' Two dictionary rows, 00201 and 00101, still fail the check.
        Execute(DictionarySql, "00201")
        Execute(DictionarySql, "00101")
        Assert.Equal({Rejected}, Click(form.btnSubmit))

        Execute("DELETE FROM T070MemberFarPdtDic WHERE fpd_kamotsu_sho_cd = @p0 AND " & LoginKeys, "00101")
        ' With 00201 alone in the dictionary the save goes through, so both the confirmation and
        ' the completion message appear.
        Assert.Equal(2, Click(form.btnSubmit).Length)
        Assert.Equal("2", StoredRow()("matome_use"))
    End Sub

    <Fact>
    Public Sub Cancel_ClosesWithoutSaving()
        Dim form As CodSettingsForm = Open(New CodSettingsForm())
        form.txtKANYUSYA_NM.Text = "代引太郎"

        ' Cancel shows no message, hides the form and writes nothing that was typed.
        Assert.Empty(Click(form.btnCancel))
        Assert.False(form.Visible)
        Assert.Null(StoredRow())
    End Sub

End Class
