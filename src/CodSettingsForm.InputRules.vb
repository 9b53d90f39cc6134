' Enables, disables and clears the cash-on-delivery remittance fields of CodSettingsForm, and
' holds input checks the form uses. SokinKbnStateChange switches between the bank-account fields
' and two transfer account groups based on rdoSOKINKBN_01 and cmbDAIBIKI_SOKIN_KBN. It uses the
' combo's Enabled flag to remember which layout was last applied, so repeated calls do not
' re-clear fields. CheckYuMail loads the member's product dictionary and tests whether its '00201'
' row has a sibling row with the same keys. Chk_HanZenString reports the first character whose
' Shift_JIS byte width breaks the requested rule, and three KeyPress handlers limit code and
' account boxes to ASCII digits and Backspace.
Imports System.Text
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility

Partial Public Class CodSettingsForm
    Inherits BaseSubForm

    '代引送金金額の属性
    Private Sub SokinKbnStateChange()
        ' With rdoSOKINKBN_01 checked, the bank fields are disabled and the combo value decides
        ' which transfer account group opens. Otherwise the bank fields open, and the combo and
        ' both account groups are locked. Disabled fields take the form's BackColor; enabled ones
        ' are White.
        If rdoSOKINKBN_01.Checked = True Then
            '対象でない場合に属性を無効にする
            If cmbDAIBIKI_SOKIN_KBN.Enabled = True Then
                ' Steady state inside rdoSOKINKBN_01: the combo is already enabled, so only the
                ' bank fields are kept locked, and the account groups stay as the Select below
                ' last set them.
                txtKINYUKIKAN_CD.Enabled = False
                txtKINYUKIKAN_NM.Enabled = False
                txtSHITEN_CD.Enabled = False
                txtSHITEN_NM.Enabled = False
                cmbKINYUKIKAN_SBT.Enabled = False
                cmbBANK_ACCOUNT_SBT.Enabled = False
                txtBANK_ACCOUNT.Enabled = False
                txtKINYUKIKAN_CD.BackColor = Me.BackColor
                txtKINYUKIKAN_NM.BackColor = Me.BackColor
                txtSHITEN_CD.BackColor = Me.BackColor
                txtSHITEN_NM.BackColor = Me.BackColor
                cmbKINYUKIKAN_SBT.BackColor = Me.BackColor
                cmbBANK_ACCOUNT_SBT.BackColor = Me.BackColor
                txtBANK_ACCOUNT.BackColor = Me.BackColor
            End If

            ' The block above never changes cmbDAIBIKI_SOKIN_KBN.Enabled, so exactly one of the
            ' two blocks runs. The combo's Enabled state works as a marker. It is False only after
            ' the Else branch has run, so this block applies the layout once, when the screen
            ' switches into rdoSOKINKBN_01, and then re-enables the combo.
            If cmbDAIBIKI_SOKIN_KBN.Enabled = False Then
                '代引送金物区分を変更した場合に属性を設定する
                Select Case ControlComGetter(cmbDAIBIKI_SOKIN_KBN).Trim()
                    ' Values "0" and "1" open neither account group, and both groups are disabled
                    ' and emptied. A value outside "0" to "4", such as an empty selection, matches
                    ' no case, so the combo stays disabled and this block runs again on the next
                    ' call.
                    Case "0", "1"
                        'クリア
                        txtFURIKAE_ACCOUNT1.Enabled = False
                        txtFURIKAE_ACCOUNT2.Enabled = False
                        txtFURIKAE_ACCOUNT3.Enabled = False
                        txtSOGO_ACCOUNT1.Enabled = False
                        txtSOGO_ACCOUNT2.Enabled = False
                        txtSOGO_ACCOUNT3.Enabled = False
                        txtFURIKAE_ACCOUNT1.BackColor = Me.BackColor
                        txtFURIKAE_ACCOUNT2.BackColor = Me.BackColor
                        txtFURIKAE_ACCOUNT3.BackColor = Me.BackColor
                        txtSOGO_ACCOUNT1.BackColor = Me.BackColor
                        txtSOGO_ACCOUNT2.BackColor = Me.BackColor
                        txtSOGO_ACCOUNT3.BackColor = Me.BackColor

                        ' Clearing Text as well as disabling means neither closed group carries a
                        ' value into later processing.
                        txtFURIKAE_ACCOUNT1.Text = String.Empty
                        txtFURIKAE_ACCOUNT2.Text = String.Empty
                        txtFURIKAE_ACCOUNT3.Text = String.Empty
                        txtSOGO_ACCOUNT1.Text = String.Empty
                        txtSOGO_ACCOUNT2.Text = String.Empty
                        txtSOGO_ACCOUNT3.Text = String.Empty

                        '対象でない場合に属性を無効にする
                        cmbDAIBIKI_SOKIN_KBN.Enabled = True
                        ' The bank fields are locked here too because the first block was skipped
                        ' while the combo was disabled. After the Else branch has run they are
                        ' still open.
                        txtKINYUKIKAN_CD.Enabled = False
                        txtKINYUKIKAN_NM.Enabled = False
                        txtSHITEN_CD.Enabled = False
                        txtSHITEN_NM.Enabled = False
                        cmbKINYUKIKAN_SBT.Enabled = False
                        cmbBANK_ACCOUNT_SBT.Enabled = False
                        txtBANK_ACCOUNT.Enabled = False
                        txtKINYUKIKAN_CD.BackColor = Me.BackColor
                        txtKINYUKIKAN_NM.BackColor = Me.BackColor
                        txtSHITEN_CD.BackColor = Me.BackColor
                        txtSHITEN_NM.BackColor = Me.BackColor
                        cmbKINYUKIKAN_SBT.BackColor = Me.BackColor
                        cmbBANK_ACCOUNT_SBT.BackColor = Me.BackColor
                        txtBANK_ACCOUNT.BackColor = Me.BackColor
                    ' "2" and "3" open the FURIKAE group and the name box, while the SOGO group is
                    ' disabled.
                    Case "2", "3"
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

                        ' SOGO text is emptied because that group is closed here. FURIKAE text is
                        ' left in place so the user can edit it.
                        txtSOGO_ACCOUNT1.Text = String.Empty
                        txtSOGO_ACCOUNT2.Text = String.Empty
                        txtSOGO_ACCOUNT3.Text = String.Empty

                        '対象でない場合に属性を無効にする
                        cmbDAIBIKI_SOKIN_KBN.Enabled = True
                        txtKINYUKIKAN_CD.Enabled = False
                        txtKINYUKIKAN_NM.Enabled = False
                        txtSHITEN_CD.Enabled = False
                        txtSHITEN_NM.Enabled = False
                        cmbKINYUKIKAN_SBT.Enabled = False
                        cmbBANK_ACCOUNT_SBT.Enabled = False
                        txtBANK_ACCOUNT.Enabled = False
                        txtKINYUKIKAN_CD.BackColor = Me.BackColor
                        txtKINYUKIKAN_NM.BackColor = Me.BackColor
                        txtSHITEN_CD.BackColor = Me.BackColor
                        txtSHITEN_NM.BackColor = Me.BackColor
                        cmbKINYUKIKAN_SBT.BackColor = Me.BackColor
                        cmbBANK_ACCOUNT_SBT.BackColor = Me.BackColor
                        txtBANK_ACCOUNT.BackColor = Me.BackColor
                    ' "4" mirrors "2" and "3": the SOGO group and the name box open, and the
                    ' FURIKAE group is disabled and emptied.
                    Case "4"
                        txtKANYUSYA_NM.Enabled = True
                        txtKANYUSYA_NM.BackColor = Color.White
                        txtFURIKAE_ACCOUNT1.Enabled = False
                        txtFURIKAE_ACCOUNT2.Enabled = False
                        txtFURIKAE_ACCOUNT3.Enabled = False
                        txtSOGO_ACCOUNT1.Enabled = True
                        txtSOGO_ACCOUNT2.Enabled = True
                        txtSOGO_ACCOUNT3.Enabled = True
                        txtFURIKAE_ACCOUNT1.BackColor = Me.BackColor
                        txtFURIKAE_ACCOUNT2.BackColor = Me.BackColor
                        txtFURIKAE_ACCOUNT3.BackColor = Me.BackColor
                        txtSOGO_ACCOUNT1.BackColor = Color.White
                        txtSOGO_ACCOUNT2.BackColor = Color.White
                        txtSOGO_ACCOUNT3.BackColor = Color.White

                        txtFURIKAE_ACCOUNT1.Text = String.Empty
                        txtFURIKAE_ACCOUNT2.Text = String.Empty
                        txtFURIKAE_ACCOUNT3.Text = String.Empty

                        '対象でない場合に属性を無効にする
                        cmbDAIBIKI_SOKIN_KBN.Enabled = True
                        txtKINYUKIKAN_CD.Enabled = False
                        txtKINYUKIKAN_NM.Enabled = False
                        txtSHITEN_CD.Enabled = False
                        txtSHITEN_NM.Enabled = False
                        cmbKINYUKIKAN_SBT.Enabled = False
                        cmbBANK_ACCOUNT_SBT.Enabled = False
                        txtBANK_ACCOUNT.Enabled = False
                        txtKINYUKIKAN_CD.BackColor = Me.BackColor
                        txtKINYUKIKAN_NM.BackColor = Me.BackColor
                        txtSHITEN_CD.BackColor = Me.BackColor
                        txtSHITEN_NM.BackColor = Me.BackColor
                        cmbKINYUKIKAN_SBT.BackColor = Me.BackColor
                        cmbBANK_ACCOUNT_SBT.BackColor = Me.BackColor
                        txtBANK_ACCOUNT.BackColor = Me.BackColor
                End Select
            End If
        Else
            ' Any other remittance choice opens the bank fields and the name box. The Select below
            ' handles the account groups and locks the combo, which sets the marker that the Then
            ' branch tests.
            txtKINYUKIKAN_CD.Enabled = True
            txtKINYUKIKAN_NM.Enabled = True
            txtSHITEN_CD.Enabled = True
            txtSHITEN_NM.Enabled = True
            cmbKINYUKIKAN_SBT.Enabled = True
            cmbBANK_ACCOUNT_SBT.Enabled = True
            txtBANK_ACCOUNT.Enabled = True
            txtKANYUSYA_NM.Enabled = True
            txtKINYUKIKAN_CD.BackColor = Color.White
            txtKINYUKIKAN_NM.BackColor = Color.White
            txtSHITEN_CD.BackColor = Color.White
            txtSHITEN_NM.BackColor = Color.White
            cmbKINYUKIKAN_SBT.BackColor = Color.White
            cmbBANK_ACCOUNT_SBT.BackColor = Color.White
            txtBANK_ACCOUNT.BackColor = Color.White
            txtKANYUSYA_NM.BackColor = Color.White

            ' In this branch the combo is locked on its current value. Every case ends with
            ' txtKANYUSYA_NM enabled and White, whatever was set earlier in the same case. Text is
            ' kept only in the account group that matches the value: FURIKAE for "2" and "3", SOGO
            ' for "4", and neither for "0" and "1". Switching back to rdoSOKINKBN_01 therefore
            ' shows the earlier entries in the group that opens.
            Select Case ControlComGetter(cmbDAIBIKI_SOKIN_KBN).Trim()
                ' For a value outside "0" to "4" no case runs, so the combo stays enabled and the
                ' account groups keep their earlier state and text.
                Case "0", "1"
                    txtKANYUSYA_NM.Enabled = True
                    txtKANYUSYA_NM.BackColor = Color.White
                    txtFURIKAE_ACCOUNT1.Enabled = False
                    txtFURIKAE_ACCOUNT2.Enabled = False
                    txtFURIKAE_ACCOUNT3.Enabled = False
                    txtSOGO_ACCOUNT1.Enabled = False
                    txtSOGO_ACCOUNT2.Enabled = False
                    txtSOGO_ACCOUNT3.Enabled = False
                    txtFURIKAE_ACCOUNT1.BackColor = Me.BackColor
                    txtFURIKAE_ACCOUNT2.BackColor = Me.BackColor
                    txtFURIKAE_ACCOUNT3.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT1.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT2.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT3.BackColor = Me.BackColor

                    txtFURIKAE_ACCOUNT1.Text = String.Empty
                    txtFURIKAE_ACCOUNT2.Text = String.Empty
                    txtFURIKAE_ACCOUNT3.Text = String.Empty
                    txtSOGO_ACCOUNT1.Text = String.Empty
                    txtSOGO_ACCOUNT2.Text = String.Empty
                    txtSOGO_ACCOUNT3.Text = String.Empty

                    ' Disabling the combo is the marker the Then branch reads on the next call to
                    ' re-apply the account layout.
                    cmbDAIBIKI_SOKIN_KBN.Enabled = False
                    cmbDAIBIKI_SOKIN_KBN.BackColor = Me.BackColor
                    txtKANYUSYA_NM.Enabled = True
                    txtKANYUSYA_NM.BackColor = Color.White
                Case "2", "3"
                    txtKANYUSYA_NM.Enabled = False
                    txtKANYUSYA_NM.BackColor = Color.White
                    txtFURIKAE_ACCOUNT1.Enabled = False
                    txtFURIKAE_ACCOUNT2.Enabled = False
                    txtFURIKAE_ACCOUNT3.Enabled = False
                    txtSOGO_ACCOUNT1.Enabled = False
                    txtSOGO_ACCOUNT2.Enabled = False
                    txtSOGO_ACCOUNT3.Enabled = False
                    txtFURIKAE_ACCOUNT1.BackColor = Me.BackColor
                    txtFURIKAE_ACCOUNT2.BackColor = Me.BackColor
                    txtFURIKAE_ACCOUNT3.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT1.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT2.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT3.BackColor = Me.BackColor

                    txtSOGO_ACCOUNT1.Text = String.Empty
                    txtSOGO_ACCOUNT2.Text = String.Empty
                    txtSOGO_ACCOUNT3.Text = String.Empty

                    cmbDAIBIKI_SOKIN_KBN.Enabled = False
                    cmbDAIBIKI_SOKIN_KBN.BackColor = Me.BackColor
                    txtKANYUSYA_NM.Enabled = True
                    txtKANYUSYA_NM.BackColor = Color.White
                Case "4"
                    txtKANYUSYA_NM.Enabled = False
                    txtKANYUSYA_NM.BackColor = Me.BackColor
                    txtFURIKAE_ACCOUNT1.Enabled = False
                    txtFURIKAE_ACCOUNT2.Enabled = False
                    txtFURIKAE_ACCOUNT3.Enabled = False
                    txtSOGO_ACCOUNT1.Enabled = False
                    txtSOGO_ACCOUNT2.Enabled = False
                    txtSOGO_ACCOUNT3.Enabled = False
                    txtFURIKAE_ACCOUNT1.BackColor = Me.BackColor
                    txtFURIKAE_ACCOUNT2.BackColor = Me.BackColor
                    txtFURIKAE_ACCOUNT3.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT1.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT2.BackColor = Me.BackColor
                    txtSOGO_ACCOUNT3.BackColor = Me.BackColor

                    txtFURIKAE_ACCOUNT1.Text = String.Empty
                    txtFURIKAE_ACCOUNT2.Text = String.Empty
                    txtFURIKAE_ACCOUNT3.Text = String.Empty

                    cmbDAIBIKI_SOKIN_KBN.Enabled = False
                    cmbDAIBIKI_SOKIN_KBN.BackColor = Me.BackColor
                    txtKANYUSYA_NM.Enabled = True
                    txtKANYUSYA_NM.BackColor = Color.White
            End Select
        End If
    End Sub

    ''' <summary>
    ''' 郵便局優メール・ゆうメール・冷蔵・冷凍郵便で、ゆうメール辞書に「冷蔵・冷凍の仮想商品コード」が登録されていない場合はtrue
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CheckYuMail() As Boolean
        ' Starts False, so a missing or empty dictionary, or one with no '00201' row, returns
        ' False.
        Dim rtnFlg As Boolean = False

        Dim objCls As New Z01I01V01.Entity.T070MemberFarPdtDic
        Dim dDataTable As DataTable


        ' Loads the dictionary rows for the current member, PC and login user. All later filtering
        ' runs in memory on this DataTable.
        dDataTable = objCls.GetMemberFarPdtDicData(ComMemberId, ComPcId, LoginUserId, "")

        ' The Nothing test comes first and AndAlso short-circuits, so Rows is never read on a
        ' missing table.
        If Not dDataTable Is Nothing AndAlso dDataTable.Rows.Count > 0 Then
            '-- ゆうメール辞書に下記データがあるか  --'
            '仮想商品コード=00201(ゆうメール冷蔵冷凍)
            '会員コード      =(ゆうメールのデータと同じ)
            '別ソリューション=(ゆうメールのデータと同じ)
            '作成者          =(ゆうメールのデータと同じ)
            '部課			=(ゆうメールのデータと同じ)

            Dim arrRow() As DataRow
            Dim drArray As DataRow()
            Dim dtTM As DataTable
            Dim sEntCod As String = String.Empty
            Dim sBesCod As String = String.Empty
            Dim sDep001 As String = String.Empty
            Dim sDep002 As String = String.Empty

            ' Looks only for rows whose fpd_kamotsu_sho_cd is '00201'. If several exist, only the
            ' first one's keys are used below.
            arrRow = dDataTable.Select("fpd_kamotsu_sho_cd = '00201'")
            If arrRow.Length > 0 Then
                ' Product codes from the service, used below to limit which sibling rows count.
                dtTM = service.GetKamotsuShohinCd
                ' The four key columns of the first '00201' row, read through
                ' Core.ReplaceNullValueAsString with String.Empty as the fallback argument.
                sEntCod = Core.ReplaceNullValueAsString(arrRow(0)("fpd_ent_cod"), String.Empty)
                sBesCod = Core.ReplaceNullValueAsString(arrRow(0)("fpd_bes_cod"), String.Empty)
                sDep001 = Core.ReplaceNullValueAsString(arrRow(0)("fpd_dep001_cod"), String.Empty)
                sDep002 = Core.ReplaceNullValueAsString(arrRow(0)("fpd_dep002_cod"), String.Empty)
                Dim sbFilter As New StringBuilder()

                ' Builds a DataTable.Select expression for other rows that share all four keys.
                ' Each value has its single quotes doubled, the escape Select expressions use
                ' inside string literals, so A'B becomes 'A''B'.
                sbFilter.Append(" fpd_kamotsu_sho_cd <> '00201' ")
                sbFilter.Append(" and fpd_ent_cod = '" & Replace(sEntCod, "'", "''") & "' ")
                sbFilter.Append(" and fpd_bes_cod = '" & Replace(sBesCod, "'", "''") & "' ")
                sbFilter.Append(" and fpd_dep001_cod = '" & Replace(sDep001, "'", "''") & "' ")
                sbFilter.Append(" and fpd_dep002_cod = '" & Replace(sDep002, "'", "''") & "' ")

                ' When dtTM has no rows the IN clause is left out, so any other code with matching
                ' keys counts as a sibling.
                If dtTM.Rows.Count > 0 Then
                    Dim sFpdKamotsuShohinCd As String = String.Empty
                    Dim sComma As String = String.Empty

                    ' Joins each code as a quoted literal with commas between them. sComma is
                    ' empty for the first item, so codes 00101 and 00102 give '00101','00102'.
                    For Each dr As DataRow In dtTM.Rows
                        sFpdKamotsuShohinCd = sFpdKamotsuShohinCd & sComma & "'" & Replace(Core.ReplaceNullValueAsString(dr("kamotsu_shohin_cd"), String.Empty), "'", "''") & "'"
                        sComma = ","
                    Next
                    sbFilter.Append(" and fpd_kamotsu_sho_cd in (" & sFpdKamotsuShohinCd & ") ")
                End If

                ' Example: keys E1, B1, D1, D2 and codes 00101, 00102 give fpd_kamotsu_sho_cd <>
                ' '00201' and fpd_ent_cod = 'E1' and … and fpd_kamotsu_sho_cd in
                ' ('00101','00102'). No match means the '00201' row has no sibling, so True is
                ' returned.
                drArray = dDataTable.Select(sbFilter.ToString)
                If drArray.Length = 0 Then
                    rtnFlg = True
                End If

            End If
        End If

        Return rtnFlg

    End Function

    ''' <summary>
    ''' 全角、半角判断（0：混在しない 0以外：混在位置）
    ''' </summary>
    ''' <param name="PIstrChkstr">対象文字列</param>
    ''' <param name="PIintChktype">判定タイプ( 0:一文字でも半角があればその位置,1:一文字でも全角があればその位置)</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function Chk_HanZenString(PIstrChkstr As String, PIintChktype As Integer) As Integer

        ' Each character's width comes from its Shift_JIS byte count: one byte is treated as
        ' half-width, and anything longer as full-width.
        Dim enc As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift_JIS")

        Dim intLoop As Integer
        Dim intLen As Integer
        Dim strChk As String

        ' 0 means no offending character was found. An empty string skips the loop and returns 0,
        ' while a Nothing argument raises NullReferenceException at .Length.
        Chk_HanZenString = 0

        intLen = PIstrChkstr.Length       '文字列の長さを返す
        ' Positions are 1-based, as Mid expects. For example, "AＢ" gives 1 with type 0 and 2 with
        ' type 1.
        For intLoop = 1 To intLen
            strChk = Mid(PIstrChkstr, intLoop, 1)   '文字列の指定位置から一文字取得する

            '１バイト文字の判定方法
            If enc.GetByteCount(strChk) = 1 Then
                ' Half-width character: only type 0 treats it as an error and returns its
                ' position.
                If PIintChktype <> 0 Then Continue For
                Chk_HanZenString = intLoop    'エラー位置を返す 0----正常 0<>エラー位置
                Exit Function
            Else
                ' Full-width character: only type 1 stops here. Any type other than 0 or 1 never
                ' stops, so the function returns 0.
                If PIintChktype = 1 Then
                    Chk_HanZenString = intLoop 'エラー位置を返す 0----正常 0<>エラー位置
                    Exit Function
                End If
            End If
        Next

    End Function

    ''' <summary>
    ''' Setting Handled drops every typed character except ASCII 0 to 9 and Backspace, so full-width
    ''' digits such as ０ are rejected. Only keystrokes pass through here, and text assigned in code
    ''' is not checked.
    ''' </summary>
    Private Sub txtKINYUKIKAN_CD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtKINYUKIKAN_CD.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And CStr(e.KeyChar) <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace rule as txtKINYUKIKAN_CD, applied to the branch code box.
    ''' </summary>
    Private Sub txtSHITEN_CD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtSHITEN_CD.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And CStr(e.KeyChar) <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Same digit-and-Backspace rule, applied to the bank account number box.
    ''' </summary>
    Private Sub txtBANK_ACCOUNT_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtBANK_ACCOUNT.KeyPress
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And CStr(e.KeyChar) <> vbBack Then
            e.Handled = True
        End If
    End Sub


End Class
