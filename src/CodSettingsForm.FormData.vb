' Loads the stored cash-on-delivery settings row into this settings sub-form and keeps the
' dependent inputs consistent while the user edits. SetFormData asks service for a single row.
' With no row it records m_ExistedRecord as False, applies a few defaults and returns early.
' Otherwise it maps each stored code onto option buttons, combos and text boxes. It then asks
' BizCommon.GetDaibikiKbnStandardUser whether bundling is available. If that call fails, it
' retries once with a print number taken from code list "68". The event handlers enable, grey out
' or clear the account inputs and the tax calculation panel, and ControlComGetter reads control
' values as strings for them.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Biz
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports Byd.Connection

#Region "補助画面（基本設定）"

'''-----------------------------------------------------
''' <summary>
'''     補助画面（基本設定）
''' </summary>
''' <remarks>
''' </remarks>
'''-----------------------------------------------------
Partial Public Class CodSettingsForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

#Region "クラス変数一覧"

#End Region

#Region "コントロール"

#End Region

#Region "SetFormData"
    '''-----------------------------------------------------
    ''' <summary>
    '''     全コントロールへ補助情報の内容を設定する処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    '''-----------------------------------------------------
    Public Sub SetFormData()
        Dim dr_t070podstgmst As DataRow           '補助情報
        ' GetPodStgList yields one DataRow or Nothing, and Nothing is treated as "no settings
        ' stored yet".
        dr_t070podstgmst = service.GetPodStgList()
        If dr_t070podstgmst Is Nothing Then
            m_ExistedRecord = False
            '初期値を設定
            cmbDAIBIKI_SOKIN_KBN.Value = "1"  '代引
            rdoMatomeUse0.Checked = True          'まとめ利用選択しない
            ' Defaults to the first code_no of the sorted tax rate code list, with a null code_no
            ' becoming an empty string. The list must have at least one row for Rows(0) to be
            ' read.
            cmbTax_rate_kbn.SelectedValue = Core.ReplaceNullValueAsString(Entity.T070CodMst.GetCodeListSort("消費税率区分").Rows(0)("code_no"), "")
            ' Leaving here skips every later step, including the bundling availability check, so
            ' for a new record cmbMatomeUse, Panel2 and Panel5 keep whatever state they already
            ' had.
            Exit Sub
        Else
            m_ExistedRecord = True
        End If
        '消費税対象品処理
        If dr_t070podstgmst.Item("tax_calc_kbn").ToString = "0" Then
            ' Only codes 0, 1 and 2 are recognised. Any other value, including DBNull (whose
            ' ToString is empty), leaves all three options as they were.
            rdoTAX_CALC_KBN_0.Checked = True
        ElseIf dr_t070podstgmst.Item("tax_calc_kbn").ToString = "1" Then
            rdoTAX_CALC_KBN_1.Checked = True
        ElseIf dr_t070podstgmst.Item("tax_calc_kbn").ToString = "2" Then
            rdoTAX_CALC_KBN_2.Checked = True
        End If
        '消費税率区分がフォーマット未登録など表示できないデータが登録されていたらデフォルト値
        If DBHelper.GetString(dr_t070podstgmst("tax_rate_kbn")).Trim() = "" Then
            ' A blank stored rate falls back to the first code of the same sorted code list, so
            ' that list must not be empty here either.
            cmbTax_rate_kbn.SelectedValue = Core.ReplaceNullValueAsString(Entity.T070CodMst.GetCodeListSort("消費税率区分").Rows(0)("code_no"), "").Trim
        Else
            cmbTax_rate_kbn.SelectedValue = DBHelper.GetString(dr_t070podstgmst("tax_rate_kbn")).Trim
        End If

        '掃引区分
        If dr_t070podstgmst.Item("sokin_kbn").ToString = "0" Then
            ' A sokin_kbn other than 0 or 1 leaves both remittance options unchanged. The
            ' change handler below only acts when rdoSOKINKBN_01 is checked.
            rdoSOKINKBN_01.Checked = True
        ElseIf dr_t070podstgmst.Item("sokin_kbn").ToString = "1" Then
            rdoSOKINKBN_02.Checked = True
        End If

        '代引き/掃引区分
        cmbDAIBIKI_SOKIN_KBN.Value = Core.ReplaceNullValueAsString(dr_t070podstgmst("daibiki_sokin_kbn"), String.Empty)
        '差出人名
        txtKANYUSYA_NM.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("kanyusya_nm"), String.Empty)
        '振替口座
        txtFURIKAE_ACCOUNT1.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("furikae_account1"), String.Empty)
        ' All account text boxes are filled after cmbDAIBIKI_SOKIN_KBN is set. If that assignment
        ' raises its change handler, the handler clears disabled account fields before the stored
        ' values arrive, so it cannot erase them.
        txtFURIKAE_ACCOUNT2.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("furikae_account2"), String.Empty)
        txtFURIKAE_ACCOUNT3.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("furikae_account3"), String.Empty)
        '総合口座
        txtSOGO_ACCOUNT1.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("sogo_account1"), String.Empty)
        txtSOGO_ACCOUNT2.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("sogo_account2"), String.Empty)
        txtSOGO_ACCOUNT3.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("sogo_account3"), String.Empty)
        '加入者フリガナ
        txtKANYUSYA_KN1.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("kanyusha_kn1"), String.Empty)
        txtKANYUSYA_KN2.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("kanyusha_kn2"), String.Empty)
        ' 金融機関コード
        txtKINYUKIKAN_CD.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("kinyukikan_cd"), String.Empty)
        ' 金融機関名
        txtKINYUKIKAN_NM.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("kinyukikan_nm"), String.Empty)
        ' 支店コード 
        txtSHITEN_CD.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("shiten_cd"), String.Empty)
        ' 支店名
        txtSHITEN_NM.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("shiten_nm"), String.Empty)
        '金融機関種別
        cmbKINYUKIKAN_SBT.Value = Core.ReplaceNullValueAsString(dr_t070podstgmst("kinyukikan_sbt"), String.Empty)
        '口座種別
        cmbBANK_ACCOUNT_SBT.Value = Core.ReplaceNullValueAsString(dr_t070podstgmst("bank_account_sbt"), String.Empty)
        '預金口座番号(7桁)
        txtBANK_ACCOUNT.Text = Core.ReplaceNullValueAsString(dr_t070podstgmst("bank_account"), String.Empty)

        'まとめ
        If dr_t070podstgmst.Item("matome_use").ToString = "0" Then
            ' This stored choice is provisional. When the bundling check below succeeds,
            ' rdoMatomeUse0 or rdoMatomeUse1 is overwritten from daibikiStandardState instead.
            rdoMatomeUse0.Checked = True
        ElseIf dr_t070podstgmst.Item("matome_use").ToString = "1" Then
            rdoMatomeUse1.Checked = True
        End If
        '消費税課税区分
        '   0(国際郵便のみに課税), 1(国際郵便 + 代引き料金に課税)
        If dr_t070podstgmst.Item("matome_tax_kbn").ToString = "0" Then
            ' When the check state changes, checking this runs MatomeTaxKbnStateChange, which
            ' disables Panel5 and forces rdoMatomeTaxCalcKbn3. The calculation method is
            ' loaded after this so that the stored value wins over that forced 3.
            rdoMatomeTaxKbn0.Checked = True
        ElseIf dr_t070podstgmst.Item("matome_tax_kbn").ToString = "1" Then
            rdoMatomeTaxKbn1.Checked = True
        End If

        '消費税の計算方法
        '0(合計額に対して計算), 1(項目ごと合計して計算), 2(項目ごと計算して端数処理)
        '   3(差出人ごとの合計額に対して計算)
        If dr_t070podstgmst.Item("matome_tax_calc_kbn").ToString = "0" Then
            ' Code 3 is also the value MatomeTaxKbnStateChange forces whenever rdoMatomeTaxKbn0 is
            ' checked.
            rdoMatomeTaxCalcKbn0.Checked = True
        ElseIf dr_t070podstgmst.Item("matome_tax_calc_kbn").ToString = "1" Then
            rdoMatomeTaxCalcKbn1.Checked = True
        ElseIf dr_t070podstgmst.Item("matome_tax_calc_kbn").ToString = "2" Then
            rdoMatomeTaxCalcKbn2.Checked = True
        ElseIf dr_t070podstgmst.Item("matome_tax_calc_kbn").ToString = "3" Then
            rdoMatomeTaxCalcKbn3.Checked = True
        End If

        ' These three start empty and are handed to GetDaibikiKbnStandardUser. Of them, only
        ' daibikiStandardState is read afterwards, to choose the branch.
        Dim daibikiSheet As DataRow = Nothing
        '代引き/標準使用可否
        Dim daibikiStandardState As String = String.Empty
        Dim daibiki_sokin_kbn_setList As New DataTable                 'DataTable宣言
        ' The request header is built from the session identifiers, with yubin_sbt "0" and
        ' daibiki_sbt "1". The same object is reused for the retry below, with print_no added.
        Dim t070CtlChk As New T070DpcPlnTrxHer.T070DpcPlnTrxData()
        t070CtlChk.Head.com_member_id = ComMemberId
        t070CtlChk.Head.com_pc_id = ComPcId
        t070CtlChk.Head.login_group_id = LoginGroupId
        t070CtlChk.Head.login_user_id = LoginUserId
        t070CtlChk.Head.yubin_sbt = "0"
        '大引区分：代引き
        t070CtlChk.Head.daibiki_sbt = "1"
        ' Bundling starts disabled with value "0". These defaults stay in force if both lookups
        ' return False or code list "68" has no rows.
        cmbMatomeUse.Enabled = False
        cmbMatomeUse.SelectedValue = "0"
        ' First attempt, without print_no. A returned state of "2" is the only one that enables
        ' bundling. Any other state disables Panel2 and Panel5 and resets the combo to "0".
        If BizCommon.GetDaibikiKbnStandardUser(t070CtlChk, daibikiSheet, daibiki_sokin_kbn_setList, daibikiStandardState, 0) = True Then
            'まとめの設定は、郵便種別の使用が有のときのみ
            If daibikiStandardState = "2" Then
                rdoMatomeUse1.Checked = True
                lblMatomeUse.Text = "する"
                Panel2.Enabled = True
                Panel5.Enabled = True
                cmbMatomeUse.Enabled = True
                ' When bundling is available, the combo takes the stored matome_use, and a null
                ' falls back to "0".
                cmbMatomeUse.SelectedValue = Core.ReplaceNullValueAsString(dr_t070podstgmst("matome_use"), "0")
            Else
                rdoMatomeUse0.Checked = True
                lblMatomeUse.Text = "しない"
                Panel2.Enabled = False
                Panel5.Enabled = False
                ' If this changes the check state, MatomeTaxKbnStateChange also forces
                ' rdoMatomeTaxCalcKbn3, replacing the calculation method loaded above.
                rdoMatomeTaxKbn0.Checked = True
                cmbMatomeUse.Enabled = False
                cmbMatomeUse.SelectedValue = "0"
            End If
        Else
            ' Reached only when the first lookup returns False. The first row's CONSTANT01,
            ' trimmed, becomes print_no for a single retry. With no rows, or a second False,
            ' nothing below changes the defaults set above.
            Dim t070SigStgMstCode68 As DataTable = T070SigStgMst.GetCodeList("68")
            If t070SigStgMstCode68.Rows.Count > 0 Then
                t070CtlChk.Head.print_no = Core.ReplaceNullValueAsString(t070SigStgMstCode68.Rows(0).Item("CONSTANT01"), String.Empty).Trim()
                If BizCommon.GetDaibikiKbnStandardUser(t070CtlChk, daibikiSheet, daibiki_sokin_kbn_setList, daibikiStandardState, 0) = True Then
                    '代引き区分の設定は、郵便種別の使用が有のときのみ
                    If daibikiStandardState = "2" Then
                        rdoMatomeUse1.Checked = True
                        lblMatomeUse.Text = "する"
                        Panel2.Enabled = True
                        Panel5.Enabled = True
                        cmbMatomeUse.Enabled = True
                        ' Same rule as the first attempt: the stored matome_use, or "0" when it is
                        ' null.
                        cmbMatomeUse.SelectedValue = Core.ReplaceNullValueAsString(dr_t070podstgmst("matome_use"), "0")
                    Else
                        rdoMatomeUse0.Checked = True
                        lblMatomeUse.Text = "しない"
                        Panel2.Enabled = False
                        Panel5.Enabled = False
                        ' As in the first attempt, if this changes the check state, the handler
                        ' also forces rdoMatomeTaxCalcKbn3.
                        rdoMatomeTaxKbn0.Checked = True
                        cmbMatomeUse.Enabled = False
                        cmbMatomeUse.SelectedValue = "0"
                    End If
                End If
            End If
        End If

    End Sub
    '''-----------------------------------------------------
    ''' <summary>
    '''     値を出力
    ''' </summary>
    ''' <param name="control">入力コントロール</param>
    ''' <remarks>
    ''' </remarks>
    '''-----------------------------------------------------
    Private Function ControlComGetter(ByVal control As IControlEx) As String

        ' Matching uses exact runtime types through GetType.Equals, so a control derived from one
        ' of these classes falls through to the empty-string branch.
        If control.GetType.Equals(GetType(EditText)) Then
            Return CType(control, EditText).Text
        ElseIf control.GetType.Equals(GetType(EditNumber)) Then
            Return CType(control, EditNumber).Text
        ElseIf control.GetType.Equals(GetType(EditDate)) Then
            Return CType(control, EditDate).Text
        ElseIf control.GetType.Equals(GetType(DropDown)) Then
            ' A DropDown with nothing selected returns "" rather than failing on ToString.
            If CType(control, DropDown).SelectedValue Is Nothing Then
                Return ""
            Else
                Return CType(control, DropDown).SelectedValue.ToString()
            End If
        ElseIf control.GetType.Equals(GetType(CheckBoxEx)) Then
            ' A CheckBoxEx is encoded as "1" when checked and "0" otherwise.
            If CType(control, CheckBoxEx).Checked = True Then
                Return "1"
            End If
            Return "0"
        Else
            ' Any other IControlEx type yields String.Empty, which matches none of the codes the
            ' change handler tests.
            Return String.Empty
        End If

    End Function
#End Region

#Region "変数 "

#End Region

#Region "代引き/掃引区分の値が変わったら処理"

    ''' <summary>
    ''' 代引き/掃引区分の値が変わったら処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cmbDAIBIKI_SOKIN_KBN_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbDAIBIKI_SOKIN_KBN.SelectedIndexChanged
        '掃引区分の1つ目が選択されている場合
        '区分に応じて「振替口座」「総合口座」の入力可否を切り替える。
        If rdoSOKINKBN_01.Checked Then
            ' Trimmed so that, for example, " 2" is treated as "2" and reaches the transfer
            ' account branch.
            Dim daibikiSokinKbn As String = ControlComGetter(cmbDAIBIKI_SOKIN_KBN).Trim
            ' Codes 0 and 1 leave only the sender name editable and disable, grey out and clear
            ' both account groups. Any code outside 0 to 4, such as "" or "5", changes nothing.
            If daibikiSokinKbn = "0" OrElse daibikiSokinKbn = "1" Then  '包括で掃引の時

                txtKANYUSYA_NM.Enabled = True
                txtKANYUSYA_NM.BackColor = Color.White
                '振込口座
                txtFURIKAE_ACCOUNT1.Enabled = False
                txtFURIKAE_ACCOUNT2.Enabled = False
                txtFURIKAE_ACCOUNT3.Enabled = False

                '総合口座
                txtSOGO_ACCOUNT1.Enabled = False
                txtSOGO_ACCOUNT2.Enabled = False
                txtSOGO_ACCOUNT3.Enabled = False

                '振込口座
                txtFURIKAE_ACCOUNT1.BackColor = Me.BackColor
                txtFURIKAE_ACCOUNT2.BackColor = Me.BackColor
                txtFURIKAE_ACCOUNT3.BackColor = Me.BackColor

                '総合口座
                txtSOGO_ACCOUNT1.BackColor = Me.BackColor
                txtSOGO_ACCOUNT2.BackColor = Me.BackColor
                txtSOGO_ACCOUNT3.BackColor = Me.BackColor

                '既に値が入っている場合は初期化
                txtFURIKAE_ACCOUNT1.Text = String.Empty
                txtFURIKAE_ACCOUNT2.Text = String.Empty
                txtFURIKAE_ACCOUNT3.Text = String.Empty
                txtSOGO_ACCOUNT1.Text = String.Empty
                txtSOGO_ACCOUNT2.Text = String.Empty
                txtSOGO_ACCOUNT3.Text = String.Empty

            ElseIf daibikiSokinKbn = "2" OrElse daibikiSokinKbn = "3" Then '郵便局の振替口座の場合

                ' Codes 2 and 3 make the transfer account editable and keep its text. The general
                ' account is disabled, greyed out and cleared.
                txtKANYUSYA_NM.Enabled = True
                txtKANYUSYA_NM.BackColor = Color.White
                txtFURIKAE_ACCOUNT1.Enabled = True
                txtFURIKAE_ACCOUNT2.Enabled = True
                txtFURIKAE_ACCOUNT3.Enabled = True
                txtSOGO_ACCOUNT1.Enabled = False
                txtSOGO_ACCOUNT2.Enabled = False
                txtSOGO_ACCOUNT3.Enabled = False
                txtFURIKAE_ACCOUNT1.BackColor = Color.White
                txtFURIKAE_ACCOUNT2.BackColor = Color.White
                txtFURIKAE_ACCOUNT3.BackColor = Color.White
                txtSOGO_ACCOUNT1.BackColor = Me.BackColor
                txtSOGO_ACCOUNT2.BackColor = Me.BackColor
                txtSOGO_ACCOUNT3.BackColor = Me.BackColor
                txtSOGO_ACCOUNT1.Text = String.Empty
                txtSOGO_ACCOUNT2.Text = String.Empty
                txtSOGO_ACCOUNT3.Text = String.Empty

            ElseIf daibikiSokinKbn = "4" Then  'ゆうちょ銀行の場合
                ' Code 4 is the reverse of codes 2 and 3: the general account becomes editable,
                ' and the transfer account is disabled, greyed out and cleared.
                txtKANYUSYA_NM.Enabled = True
                txtKANYUSYA_NM.BackColor = Color.White
                '振込口座
                txtFURIKAE_ACCOUNT1.Enabled = False
                txtFURIKAE_ACCOUNT2.Enabled = False
                txtFURIKAE_ACCOUNT3.Enabled = False

                '総合口座
                txtSOGO_ACCOUNT1.Enabled = True
                txtSOGO_ACCOUNT2.Enabled = True
                txtSOGO_ACCOUNT3.Enabled = True

                '振込口座
                txtFURIKAE_ACCOUNT1.BackColor = Me.BackColor
                txtFURIKAE_ACCOUNT2.BackColor = Me.BackColor
                txtFURIKAE_ACCOUNT3.BackColor = Me.BackColor

                '総合口座
                txtSOGO_ACCOUNT1.BackColor = Color.White
                txtSOGO_ACCOUNT2.BackColor = Color.White
                txtSOGO_ACCOUNT3.BackColor = Color.White

                '既に値が入っている場合は初期化
                txtFURIKAE_ACCOUNT1.Text = String.Empty
                txtFURIKAE_ACCOUNT2.Text = String.Empty
                txtFURIKAE_ACCOUNT3.Text = String.Empty

                '総合口座2が未入力の場合は「0」を設定
                If txtSOGO_ACCOUNT2.Enabled = True AndAlso txtSOGO_ACCOUNT2.Text.Trim = String.Empty Then
                    ' Enabled was set just above, so the test reduces to a blank check: an empty
                    ' middle general account field becomes "0", and existing text is kept.
                    txtSOGO_ACCOUNT2.Text = "0"
                End If
            End If
        End If

    End Sub

#End Region

#Region " 消費税対象品関連処理 "

    ''' <summary>
    ''' 消費税対象品関連処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoMatomeTaxKbn0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoMatomeTaxKbn0.CheckedChanged
        ' CheckedChanged fires on both check and uncheck, so choosing rdoMatomeTaxKbn1 also runs
        ' this and re-enables Panel5.
        Call MatomeTaxKbnStateChange()
    End Sub

    ''' <summary>
    ''' 消費税課税区分に応じて計算方法の選択可否を切り替える
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub MatomeTaxKbnStateChange()
        ' When tax applies to international mail only, the calculation method is locked to code 3.
        ' Otherwise Panel5 is re-enabled and the current method selection is left untouched.
        If rdoMatomeTaxKbn0.Checked = True Then
            ' '国際郵便のみへ課税
            Panel5.Enabled = False
            ' This overwrites whichever calculation method was selected, including one just loaded
            ' from the stored row.
            rdoMatomeTaxCalcKbn3.Checked = True
        Else
            Panel5.Enabled = True
        End If
    End Sub
#End Region

#Region "掃引区分選択値が変わった時処理"
    ''' <summary>
    ''' 掃引区分選択値が変わった時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoSOKINKBN_01_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSOKINKBN_01.CheckedChanged
        ' When both remittance options share a group, one switch raises this handler and its
        ' sibling, so SokinKbnStateChange runs twice per switch.
        Call SokinKbnStateChange()
    End Sub

    ''' <summary>
    ''' 掃引区分選択値が変わった時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub rdoSOKINKBN_02_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoSOKINKBN_02.CheckedChanged
        ' rdoSOKINKBN_02 has no logic of its own and calls the same routine as rdoSOKINKBN_01, so
        ' either option changing state refreshes the same dependent controls.
        Call SokinKbnStateChange()
    End Sub

#End Region

End Class

#End Region
