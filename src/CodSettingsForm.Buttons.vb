' Validates the cash-on-delivery remittance settings entered on the form and saves them, and the
' cancel button closes the form. The submit handler runs checks in a fixed order: the group check,
' the mail option, subscriber names, the half-width character check, the account fields for the
' selected remittance type, then the bank fields. Each failed check shows an error, focuses the
' field at fault and returns with nothing saved. After every check passes, the form's service
' object decides between update and insert, and the result is kept in m_ExistedRecord.
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

Partial Public Class CodSettingsForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    '****************************************
    '* サービスクラスの宣言
    '****************************************

#Region "イベント"

    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        ' CheckGroup runs before any other check, so a failure there stops the handler before any
        ' field on this page is examined.
        If Not CheckGroup() Then
            Exit Sub
        End If

        Dim drPodStg As DataRow

        Dim kbn As String

        ' kbn is a trimmed local copy of the remittance type code. It is adjusted here only for
        ' the later checks, and the combo box itself keeps its value until just before saving.
        kbn = cmbDAIBIKI_SOKIN_KBN.Value.ToString().Trim()
        ' Example: option 02 is checked and the combo holds "0", so kbn becomes "2". The
        ' combination of option 01 with "0" is left as "0" and is handled at the name-requirement
        ' step below.
        If rdoSOKINKBN_02.Checked = True And kbn.Trim = "0" Then

            kbn = "2"
        End If

        'RQC11224-1 2020.05.12 遊メール利用　追加対応　START
        '遊メール
        If Z01I01V01.Utility.Core.ReplaceNullValueAsString(Me.cmbMatomeUse.SelectedValue, String.Empty) > "1" AndAlso CheckYuMail() = False Then
            ' The preceding condition compares the selected matome value as text against "1". Only
            ' for values above that is CheckYuMail consulted, and a False result blocks the save.
            MessageBox.Show(MessageManger.GetMessage("E0742019091"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        'RQC11224-1 2020.05.12 遊メール利用　追加対応　END

        '加入者名（漢字）チェック
        If Not rdoSOKINKBN_01.Checked Then
            '郵便振込の場合
            If Me.txtKANYUSYA_NM.Text.Trim = String.Empty Then
                ' When option 01 is not checked, both the kanji subscriber name and at least one
                ' half-width kana part are always required.
                MessageBox.Show(MessageManger.GetMessage("E0742019001", "加入者名(漢字)"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtKANYUSYA_NM.Focus()
                Exit Sub
            End If
            ' The kana name is split over two boxes, and the check fails only when both are blank
            ' after trimming, so filling either one is enough.
            If Me.txtKANYUSYA_KN1.Text.Trim = String.Empty And Me.txtKANYUSYA_KN2.Text.Trim = String.Empty Then
                MessageBox.Show(MessageManger.GetMessage("E0742019001", "加入者名(半角ｶﾅ)"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtKANYUSYA_KN1.Focus()
                Exit Sub
            End If
        Else
            '※郵便振込以外の場合ラベルNM.CMM.42.0.10.025 4-3 b)
            If Me.cmbDAIBIKI_SOKIN_KBN.SelectedIndex <> 0 Then
                If Me.txtKANYUSYA_NM.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019001", "加入者名(漢字)"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.txtKANYUSYA_NM.Focus()
                    Exit Sub
                End If
                If Me.txtKANYUSYA_KN1.Text.Trim = String.Empty And Me.txtKANYUSYA_KN2.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019001", "加入者名(半角ｶﾅ)"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.txtKANYUSYA_KN1.Focus()
                    Exit Sub
                End If
            End If
        End If

        Dim ret As Integer

        '①半角ｶﾅ- スペース＋半角英大文字＋半角数字＋園記号(.)に存在しない文字あり
        ret = Chk_HanZenString(Me.txtKANYUSYA_KN1.Text, 1)
        ' A positive result from Chk_HanZenString marks characters outside the allowed half-width
        ' set. Each kana part is checked on its own so the focus can land on the box at fault, and
        ' an empty box passes this step.
        If ret > 0 Then
            MessageBox.Show(MessageManger.GetMessage("E0742019030", "加入者名(半角ｶﾅ)は半角文字のみ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtKANYUSYA_KN1.Focus()
            Exit Sub
        End If
        ret = Chk_HanZenString(Me.txtKANYUSYA_KN2.Text, 1)
        If ret > 0 Then
            MessageBox.Show(MessageManger.GetMessage("E0742019030", "加入者名(半角ｶﾅ)は半角文字のみ"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.txtKANYUSYA_KN2.Focus()
            Exit Sub
        End If
        '②1桁目-0であり且つ2桁目-4の場合は、未入力可
        '②1桁目-0である場合は、未入力可
        '②1桁目-2である場合は、未入力可
        '②1桁目-3である場合は、未入力可
        '②1桁目-4であり2桁目-4以外の場合は、入力必須

        Dim Flag_Enable As Boolean = False

        ' Option 01 with code "0" is the one case where blank kana names are allowed. In every
        ' other case, both kana boxes blank is an error, but only while both boxes are enabled.
        If Me.rdoSOKINKBN_01.Checked = True And kbn.Trim = "0" Then
            Flag_Enable = True
        Else

            If Me.txtKANYUSYA_KN1.Enabled = True And Me.txtKANYUSYA_KN2.Enabled = True Then

                If Me.txtKANYUSYA_KN1.Text.Trim = String.Empty And Me.txtKANYUSYA_KN2.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "加入者名(半角ｶﾅ)"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Me.txtKANYUSYA_KN1.Focus()
                    Exit Sub
                End If
            End If

        End If

        If Me.rdoSOKINKBN_01.Checked = True Then
            '代引・送金区分が郵便振込の場合
            Select Case ControlComGetter(cmbDAIBIKI_SOKIN_KBN).Trim()
                ' Codes "2" and "3" share the transfer-account rules. Example: mark "01230" passes
                ' because its length is 5, it starts with "0" and it ends with "0", while "11230"
                ' fails on the first character.
                Case "2", "3"
                    ' 口座記号
                    ' 口座番号
                    ' C/D再発行

                    '口座記号、数字として L=5のチェック、左１桁目が0以外の場合、エラー、右１桁目が0以外の場合エラー
                    If txtFURIKAE_ACCOUNT1.Enabled = True Then
                        ' Only a minimum length is tested, on the untrimmed text, so spaces count
                        ' toward the 5 characters.
                        If Me.txtFURIKAE_ACCOUNT1.Text.Length < 5 Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019107", "口座記号", "5桁"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtFURIKAE_ACCOUNT1.Focus()
                            Exit Sub
                        End If
                    End If
                    ' The first and last characters are read even when the field is disabled and
                    ' may be empty; Left and Right then give "" instead of throwing.
                    Dim L_Kigou As String = Strings.Left(Me.txtFURIKAE_ACCOUNT1.Text, 1)
                    Dim R_Kigou As String = Strings.Right(Me.txtFURIKAE_ACCOUNT1.Text, 1)

                    ' The first-character and last-character tests use the same error message. A
                    ' 5-character mark therefore has to pass both to reach the C/D field.
                    If txtFURIKAE_ACCOUNT1.Enabled = True Then
                        If L_Kigou <> "0" Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "口座記号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtFURIKAE_ACCOUNT1.Focus()
                            Exit Sub
                        End If
                    End If

                    If txtFURIKAE_ACCOUNT1.Enabled = True Then
                        If R_Kigou <> "0" Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "口座記号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtFURIKAE_ACCOUNT1.Focus()
                            Exit Sub
                        End If
                    End If

                    'C/D再発行、英数記号(-)任意 L=1-2任意のチェック
                    If txtFURIKAE_ACCOUNT2.Enabled = True Then
                        ' The C/D reissue field needs just one character. No upper bound or
                        ' character check is made here.
                        If Me.txtFURIKAE_ACCOUNT2.Text.Length < 1 Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019107", "C/D再発行", "1桁"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtFURIKAE_ACCOUNT2.Focus()
                            Exit Sub

                        End If
                    End If

                    '口座番号、数字 L=2以上のチェック
                    If txtFURIKAE_ACCOUNT3.Enabled = True Then
                        If Me.txtFURIKAE_ACCOUNT3.Text.Length < 2 Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019107", "口座番号", "2桁以上"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtFURIKAE_ACCOUNT3.Focus()
                            Exit Sub
                        End If
                    End If
                ' Code "4" applies the general-account rules. The mark must start with "1" and end
                ' with "0", for example "10000", and the account number must have at least 2
                ' characters and end in "1", for example "21".
                Case "4"
                    ' 口座記号
                    ' 口座番号
                    ' C/D再発行
                    ' 店名
                    '口座記号、数字として L=5のチェック、左１桁目が1以外の場合、右１桁目が0以外の場合、エラー。
                    If txtSOGO_ACCOUNT1.Enabled = True Then
                        If Me.txtSOGO_ACCOUNT1.Text.Length < 5 Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019107", "口座記号", "5桁"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtSOGO_ACCOUNT1.Focus()
                            Exit Sub
                        End If
                    End If
                    ' The same pattern as the transfer mark, safe on an empty disabled field.
                    Dim L_Kigou As String = Strings.Left(Me.txtSOGO_ACCOUNT1.Text, 1)
                    Dim R_Kigou As String = Strings.Right(Me.txtSOGO_ACCOUNT1.Text, 1)

                    ' These tests mirror the transfer case except that the required first
                    ' character is "1" instead of "0".
                    If txtSOGO_ACCOUNT1.Enabled = True Then
                        If L_Kigou <> "1" Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "口座記号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtSOGO_ACCOUNT1.Focus()
                            Exit Sub
                        End If
                    End If

                    If txtSOGO_ACCOUNT1.Enabled = True Then
                        If R_Kigou <> "0" Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "口座記号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtSOGO_ACCOUNT1.Focus()
                            Exit Sub
                        End If
                    End If
                    'C/D再発行、英数記号(-)任意 L=1-2任意のチェック
                    If txtSOGO_ACCOUNT2.Enabled = True Then
                        If Me.txtSOGO_ACCOUNT2.Text.Length < 1 Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019107", "C/D再発行", "1桁"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtSOGO_ACCOUNT2.Focus()
                            Exit Sub

                        End If
                    End If

                    '②-口座番号、数字 L=2以上のチェック
                    If txtSOGO_ACCOUNT3.Enabled = True Then
                        If Me.txtSOGO_ACCOUNT3.Text.Length < 2 Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019107", "口座番号", "2桁以上"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtSOGO_ACCOUNT3.Focus()
                            Exit Sub
                        End If
                    End If
                    '②-口座番号、数字 右１桁目が1以外の場合、エラー
                    ' Right gives "" when the field is disabled and empty.
                    Dim R3_Kigou As String = Strings.Right(Me.txtSOGO_ACCOUNT3.Text, 1)
                    ' This last-digit test runs after the length test, so an account number of "1"
                    ' is rejected for its length first.
                    If txtSOGO_ACCOUNT3.Enabled = True Then
                        If R3_Kigou <> "1" Then
                            MessageBox.Show(MessageManger.GetMessage("E0742019216", "口座番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Me.txtSOGO_ACCOUNT3.Focus()
                            Exit Sub
                        End If
                    End If
            End Select
        End If

        '③金融機関コード、数字、英大文字 L=4固定のチェック
        If Me.txtKINYUKIKAN_CD.Enabled = True Then
            ' The bank checks below run for every remittance type. Each one applies only while its
            ' control is enabled, so a disabled field is never validated.
            If Me.txtKINYUKIKAN_CD.Text.Length < 4 Then
                MessageBox.Show(MessageManger.GetMessage("E0742019107", "金融機関コード", "4桁"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtKINYUKIKAN_CD.Focus()
                Exit Sub
            End If
        End If

        '④金融機関名(漢字)、文字　未入力不可
        If Me.txtKINYUKIKAN_NM.Enabled = True Then
            If Me.txtKINYUKIKAN_NM.Text.Trim = String.Empty Then
                MessageBox.Show(MessageManger.GetMessage("E0742019001", "金融機関名"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtKINYUKIKAN_NM.Focus()
                Exit Sub
            End If
        End If

        '⑤支店コード 数字　L=3 固定 
        If Me.txtSHITEN_CD.Enabled = True Then
            If Me.txtSHITEN_CD.Text.Length < 3 Then
                MessageBox.Show(MessageManger.GetMessage("E0742019107", "支店コード", "3桁"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtSHITEN_CD.Focus()
                Exit Sub
            End If
        End If
        '⑥支店名(漢字)文字　未入力不可
        If Me.txtSHITEN_NM.Enabled = True Then
            If Me.txtSHITEN_NM.Text.Trim = String.Empty Then
                MessageBox.Show(MessageManger.GetMessage("E0742019001", "支店名"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtSHITEN_NM.Focus()
                Exit Sub
            End If
        End If

        '⑦金融機関種別、必須　選択エリアから選ぶ
        If Me.cmbKINYUKIKAN_SBT.Enabled = True Then
            ' For the two selection combos, the displayed text is what is tested, not the selected
            ' value.
            If Me.cmbKINYUKIKAN_SBT.Text.Trim = String.Empty Then
                MessageBox.Show(MessageManger.GetMessage("E0742019001", "金融機関種別"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.cmbKINYUKIKAN_SBT.Focus()
                Exit Sub
            End If
        End If

        '⑧口座種別、必須　選択エリアから選ぶ
        If Me.cmbBANK_ACCOUNT_SBT.Enabled = True Then
            If Me.cmbBANK_ACCOUNT_SBT.Text.Trim = String.Empty Then
                MessageBox.Show(MessageManger.GetMessage("E0742019001", "口座種別"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.cmbBANK_ACCOUNT_SBT.Focus()
                Exit Sub
            End If
        End If

        '⑨口座番号の桁数チェック不要 つまり、L=1時でも有効。
        If Me.txtBANK_ACCOUNT.Enabled = True Then
            ' Any non-blank account number is accepted, including a single digit. Only blank text,
            ' after trimming, is rejected.
            If Me.txtBANK_ACCOUNT.Text.Trim = String.Empty Then
                MessageBox.Show(MessageManger.GetMessage("E0742019001", "口座番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.txtBANK_ACCOUNT.Focus()
                Exit Sub
            End If
        End If

        ' The substitution made in kbn is repeated on the combo box itself. Because this happens
        ' only after every check has passed, a failed validation leaves the combo unchanged, and
        ' whatever saves next reads "2" rather than "0".
        If Me.rdoSOKINKBN_02.Checked = True And cmbDAIBIKI_SOKIN_KBN.Value.ToString().Trim() = "0" Then

            cmbDAIBIKI_SOKIN_KBN.Value = "2"

        End If

        ' The presence of an existing settings row decides between update and insert, and
        ' m_ExistedRecord holds that decision for the steps below.
        drPodStg = service.GetPodStgList

        If drPodStg Is Nothing Then
            m_ExistedRecord = False
        Else
            m_ExistedRecord = True
        End If

        Dim dlgRet As DialogResult

        ' When confirmation messages are turned off, the save goes ahead as if OK had been
        ' pressed. Otherwise the message wording depends on whether a row already exists.
        If SystemContext.AllowConfirmMsg Then
            If m_ExistedRecord Then
                dlgRet = MessageBox.Show(MessageManger.GetMessage("I0742010010", "代引関連設定"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            Else
                dlgRet = MessageBox.Show(MessageManger.GetMessage("I0742010009", "代引関連設定"), "情報", MessageBoxButtons.OKCancel, MessageBoxIcon.Question)
            End If
        Else
            dlgRet = DialogResult.OK
        End If

        ' Choosing Cancel in the confirmation ends the handler with nothing saved, and the form
        ' stays open with its entries intact.
        If dlgRet = DialogResult.OK Then

            If m_ExistedRecord Then
                service.UpdateData()
            Else
                service.InsertData()
            End If

            ' The completion message follows either save path. The form is not closed afterward,
            ' so the user can go on editing.
            MessageBox.Show(MessageManger.GetMessage("I0742010013", "代引関連設定"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Closes the form without running any validation or saving, so entries that were not
        ' submitted are discarded.
        Me.Close()
    End Sub

#End Region

End Class
