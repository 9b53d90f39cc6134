' Edits one fee-setting record on a Windows Forms sub-screen: shipping method, fare-print choice,
' payment method, special-fare choice and, for one payment method, customer, acceptance and
' another-shop details. A constructor stores login values and builds the service object.
' InitializeForm then fills the login header and calls SetFormData, which asks the service for the
' stored row and maps its code columns onto radio buttons, the check box and text boxes.
' SetNouhinKbnChangeState enables or clears the detail group; it runs after loading and whenever a
' payment radio or the another-shop box is clicked. Submit stops unless CheckGroup passes, and
' CheckItem holds this form's per-field rules; the row is then fetched again to choose between
' update and insert.
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Entity
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms

Public Class Frm420107M25P01V02
    Inherits BaseSubForm
    ''' <summary>
    '''画面ID
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FORM_ID As String = "420107M25P01V02"

    ''' <summary>
    '''画面名称
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FORM_NM As String = "料金設定マスタ"

#Region "変数"
    ''' <summary>
    ''' Data-access object, created at the end of either constructor and used by SetFormData and
    ''' btnSubmit_Click through GetPodStgList, UpdateData and InsertData.
    ''' </summary>
    Private service As Ent420107M25P01V02 = Nothing
    ''' <summary>
    ''' True when GetPodStgList returned a row. SetFormData sets it on load and btnSubmit_Click sets
    ''' it again just before saving, so the submit-time value is the one that picks update or
    ''' insert.
    ''' </summary>
    Private m_ExistedRecord As Boolean = False

    ''#23350対応---------20130313--------Start
    Private m_AnotherShopNm As String = String.Empty
    ''#23350対応---------20130313--------End

    ''' <summary>ログイングループID</summary>
    ''' <remarks></remarks>
    Public LoginGroupId As String = String.Empty

    ''' <summary>ログインユーザーID</summary>
    ''' <remarks></remarks>
    Public LoginUserId As String = String.Empty

    ''' <summary>ログイン会員ID</summary>
    ''' <remarks></remarks>
    Public ComMemberId As String = String.Empty

    ''' <summary>ログインPC承認ID</summary>
    ''' <remarks></remarks>
    Public ComPcId As String = String.Empty

    ''' <summary>ログインユーザー名</summary>
    ''' <remarks></remarks>
    Public LoginUserNm As String = String.Empty
#End Region
#Region "初期処理"
    Protected Overrides Sub Initialize()
        MyBase.Initialize()

        ' The header label and the window caption both show the screen name.
        Me.lblPGNM.Text = FORM_NM
        Me.Text = FORM_NM

        'タブオーダー順に登録してください
        Me.m_Controls.Add(rdoHassoKbn1)
        Me.m_Controls.Add(rdoHassoKbn2)
        Me.m_Controls.Add(txtCalZip)
        Me.m_Controls.Add(txtShopNm)
        Me.m_Controls.Add(rdoUnchinPrintKbn1)
        Me.m_Controls.Add(rdoUnchinPrintKbn0)
        Me.m_Controls.Add(rdoNouhinKbn0)
        Me.m_Controls.Add(rdoNouhinKbn1)
        Me.m_Controls.Add(rdoNouhinKbn2)
        Me.m_Controls.Add(rdoSpecalUnchinKbn0)
        Me.m_Controls.Add(rdoSpecalUnchinKbn1)
        Me.m_Controls.Add(rdoSpecalUnchinKbn2)
        Me.m_Controls.Add(rdoSpecalUnchinKbn3)
        Me.m_Controls.Add(txtCustomerNo)
        Me.m_Controls.Add(txtAcceptNo)
        Me.m_Controls.Add(txtAcceptName)
        Me.m_Controls.Add(chkAnotherShopKbn)
        Me.m_Controls.Add(txtAnotherShopNm)
        Me.m_Controls.Add(btnCalZip)
        Me.m_Controls.Add(btnSubmit)
        Me.m_Controls.Add(btnCancel)

    End Sub

    ''' <summary>
    ''' フォームの初始化函数
    ''' </summary>
    ''' <remarks></remarks>
    Protected Overrides Sub InitializeForm()
        MyBase.InitializeForm()
        ' The member number shown in the header comes from SystemContext, not from the ComMemberId
        ' field.
        Me.Member.Text = jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.ComMemberID
        ' Trim makes a group ID of only spaces count as no group, so the group label and name are
        ' hidden.
        If SystemContext.LoginGroupID.Trim = String.Empty Then
            Me.lblGroup.Visible = False
            Me.GroupName.Visible = False
            ' With the group row hidden, the user label and name move up 21 pixels to close the
            ' gap it leaves.
            Me.lblUserNM.Location = New Point(Me.lblUserNM.Location.X, Me.lblUserNM.Location.Y - 21)
            Me.UserID.Location = New Point(Me.UserID.Location.X, Me.UserID.Location.Y - 21)
        Else
            Me.GroupName.Text = SystemContext.LoginGroupNM
        End If
        Me.Text = FORM_NM
        Me.UserID.Text = SystemContext.LoginUserNM
        ' lblLOGIN_USER_NM shows the name the constructor stored, while UserID above shows the
        ' name held in SystemContext, so the two can differ.
        Me.lblLOGIN_USER_NM.Text = Me.LoginUserNm
        ' ClearControlsValue runs before SetFormData, so the loaded record values are the ones
        ' left on screen.
        ClearControlsValue()
        SetFormData()
    End Sub
#End Region
#Region "コンストラクタ"

    ''' <summary>
    ''' Parameterless constructor: the login fields get fixed values, apart from the member and PC
    ''' IDs, which are copied from SystemContext.
    ''' </summary>
    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' If SystemContext cannot initialise, the constructor returns early, so the login fields
        ' keep their empty defaults and service stays Nothing.
        If SystemContext.Initialize() = False Then
            Exit Sub
        End If
        ' The login in SystemContext is the caller's, left as it is. InitializeForm later displays it.
        Me.LoginGroupId = "101"
        Me.LoginUserId = "101"
        Me.LoginUserNm = "テスト５"
        Me.ComMemberId = jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.ComMemberID
        Me.ComPcId = jp.pelrora.LabelPrintClient.Z01I01V01.Configuration.SystemContext.ComPcID
        service = New Ent420107M25P01V02(Me)
    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="argLOGIN_GROUP_ID">グループID</param>
    ''' <param name="argLOGIN_USER_ID">ユーザーID</param>
    ''' <param name="argLOGIN_USER_NM">ユーザー名</param>
    ''' <param name="argCOM_MEMBER_ID">会員番号</param>
    ''' <param name="argCOM_PC_ID">承認ID</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal argLOGIN_GROUP_ID As String, _
                   ByVal argLOGIN_USER_ID As String, _
                   ByVal argLOGIN_USER_NM As String, _
                   ByVal argCOM_MEMBER_ID As String, _
                   ByVal argCOM_PC_ID As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' Same early return as the parameterless constructor; the arguments are then stored
        ' unchanged.
        If SystemContext.Initialize() = False Then
            Exit Sub
        End If

        Me.LoginGroupId = argLOGIN_GROUP_ID
        Me.LoginUserId = argLOGIN_USER_ID
        Me.LoginUserNm = argLOGIN_USER_NM
        Me.ComMemberId = argCOM_MEMBER_ID
        Me.ComPcId = argCOM_PC_ID
        service = New Ent420107M25P01V02(Me)
    End Sub

#End Region
    ''' <summary>
    ''' Saves the screen values. Existence is checked again here rather than trusting the load-time
    ''' flag, so a row created after the form opened leads to an update instead of an insert.
    ''' </summary>
    Private Sub btnSubmit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSubmit.Click
        If Not Me.CheckGroup Then

            Exit Sub
        End If
        Dim drPodStg As DataRow = service.GetPodStgList()
        If drPodStg Is Nothing Then
            m_ExistedRecord = False
        Else
            m_ExistedRecord = True
        End If
        Dim dlgRet As DialogResult
        ' When confirmation messages are turned off, the dialog is skipped and the result is
        ' treated as OK.
        If SystemContext.AllowConfirmMsg Then
            If m_ExistedRecord = True Then
                ' The confirmation text differs for an existing record and a new one; Cancel
                ' leaves everything unsaved.
                dlgRet = MessageBox.Show(MessageManger.GetMessage("I0742010010", "料金設定"), _
                                        "情報", MessageBoxButtons.OKCancel, _
                                        MessageBoxIcon.Question)
            Else
                dlgRet = MessageBox.Show(MessageManger.GetMessage("I0742010009", "料金設定"), _
                                                            "情報", MessageBoxButtons.OKCancel, _
                                                            MessageBoxIcon.Question)
            End If
        Else
            dlgRet = Windows.Forms.DialogResult.OK
        End If

        If dlgRet <> DialogResult.OK Then
            Exit Sub
        End If
        If m_ExistedRecord = True Then
            service.UpdateData()
        Else
            service.InsertData()
        End If

        ' The completion message appears after either UpdateData or InsertData, and the form stays
        ' open.
        MessageBox.Show(MessageManger.GetMessage("I0742010013", "料金設定"), "情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 画面にデータをセットする
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub SetFormData()

        ' No stored row: defaults are shipping 1, payment 0, special fare 0, fare print 0 and the
        ' another-shop box unchecked, and the detail group is then disabled by
        ' SetNouhinKbnChangeState.
        Dim drPodStg As DataRow = service.GetPodStgList()
        If drPodStg Is Nothing Then
            m_ExistedRecord = False
            Me.rdoHassoKbn1.Checked = True
            Me.rdoNouhinKbn0.Checked = True
            Me.rdoSpecalUnchinKbn0.Checked = True
            Me.rdoUnchinPrintKbn0.Checked = True
            Me.chkAnotherShopKbn.Checked = False
            SetNouhinKbnChangeState()
            Return
        End If
        m_ExistedRecord = True

        '出荷の方法
        If drPodStg.Item("hasso_kbn").ToString = "2" Then
            Me.rdoHassoKbn2.Checked = True
        Else
            Me.rdoHassoKbn1.Checked = True
        End If
        Me.txtCalZip.Text = Utility.Core.ReplaceNullValueAsString(drPodStg.Item("cal_zip"), "")
        Me.txtShopNm.Text = Utility.Core.ReplaceNullValueAsString(drPodStg.Item("shop_nm"), "")
        If drPodStg.Item("unchin_print_kbn").ToString = "1" Then
            Me.rdoUnchinPrintKbn1.Checked = True
        Else
            Me.rdoUnchinPrintKbn0.Checked = True
        End If


        '支払いの方法
        If drPodStg.Item("nouhin_kbn").ToString = "1" Then
            Me.rdoNouhinKbn1.Checked = True
        ElseIf drPodStg.Item("nouhin_kbn").ToString = "2" Then
            Me.rdoNouhinKbn2.Checked = True
        Else
            Me.rdoNouhinKbn0.Checked = True
        End If
        If drPodStg.Item("specal_unchin_kbn").ToString = "1" Then
            Me.rdoSpecalUnchinKbn1.Checked = True
        ElseIf drPodStg.Item("specal_unchin_kbn").ToString = "2" Then
            Me.rdoSpecalUnchinKbn2.Checked = True
        ElseIf drPodStg.Item("specal_unchin_kbn").ToString = "3" Then
            Me.rdoSpecalUnchinKbn3.Checked = True
        Else
            Me.rdoSpecalUnchinKbn0.Checked = True
        End If
        Me.txtCustomerNo.Text = Utility.Core.ReplaceNullValueAsString(drPodStg.Item("customer_no"), "")
        Me.txtAcceptNo.Text = Utility.Core.ReplaceNullValueAsString(drPodStg.Item("accept_no"), "")
        Me.txtAcceptName.Text = Utility.Core.ReplaceNullValueAsString(drPodStg.Item("accept_name"), "")
        If drPodStg.Item("another_shop_kbn").ToString = "1" Then
            Me.chkAnotherShopKbn.Checked = True
        Else
            Me.chkAnotherShopKbn.Checked = False
        End If
        Me.txtAnotherShopNm.Text = Utility.Core.ReplaceNullValueAsString(drPodStg.Item("another_shop_nm"), "")

        ''#23350対応---------20130313--------Start
        m_AnotherShopNm = Utility.Core.ReplaceNullValueAsString(drPodStg.Item("another_shop_nm"), "")
        ''#23350対応---------20130313--------End

        SetNouhinKbnChangeState()
    End Sub
    ''' <summary>
    ''' Returns a control's value as text. Matching is on the exact runtime type, so a subclass of
    ''' these control types falls through to String.Empty.
    ''' </summary>
    Private Function ControlComGetter(ByVal control As IControlEx) As String
        If control.GetType.Equals(GetType(EditText)) Then
            Return DirectCast(control, EditText).Text
        ElseIf control.GetType.Equals(GetType(EditNumber)) Then
            Return DirectCast(control, EditNumber).Text
        ElseIf control.GetType.Equals(GetType(EditDate)) Then
            Return DirectCast(control, EditDate).Text
        ElseIf control.GetType.Equals(GetType(DropDown)) Then
            ' A DropDown with no selection yields "" rather than failing on
            ' SelectedValue.ToString.
            If DirectCast(control, DropDown).SelectedValue Is Nothing Then
                Return ""
            End If
            Return DirectCast(control, DropDown).SelectedValue.ToString()
        ElseIf control.GetType.Equals(GetType(CheckBoxEx)) Then
            If DirectCast(control, CheckBoxEx).Checked Then
                Return "1"
            End If
            Return "0"
        End If
        Return String.Empty
    End Function

    Private Sub rdoNouhinKbn0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNouhinKbn0.Click
        SetNouhinKbnChangeState()
    End Sub

    Private Sub rdoNouhinKbn1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNouhinKbn1.Click
        SetNouhinKbnChangeState()
    End Sub

    Private Sub rdoNouhinKbn2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoNouhinKbn2.Click
        SetNouhinKbnChangeState()
    End Sub
    ''' <summary>
    ''' Payment choices 0 and 1 disable the detail group and blank all its fields, including
    ''' unticking the another-shop box. Choice 2 enables the group, and the another-shop name is
    ''' then editable only while its box is ticked.
    ''' </summary>
    Private Sub SetNouhinKbnChangeState()
        If Me.rdoNouhinKbn0.Checked = True Or Me.rdoNouhinKbn1.Checked = True Then
            Me.GroupBox3.Enabled = False

            Me.txtCustomerNo.Text = String.Empty
            Me.txtAcceptNo.Text = String.Empty
            Me.txtAcceptName.Text = String.Empty
            Me.chkAnotherShopKbn.Checked = False
            Me.txtAnotherShopNm.Text = String.Empty
        Else
            Me.GroupBox3.Enabled = True
            If Me.chkAnotherShopKbn.Checked Then
                Me.txtAnotherShopNm.Enabled = True
                ' The name box turns white when editable and takes the form's background colour
                ' when disabled, and it is emptied whenever the box is unticked.
                Me.txtAnotherShopNm.BackColor = Color.White
            Else
                Me.txtAnotherShopNm.Enabled = False
                Me.txtAnotherShopNm.BackColor = Me.BackColor
                Me.txtAnotherShopNm.Text = String.Empty
            End If
        End If
    End Sub


    ''' <summary>
    ''' Ticking or unticking the another-shop box re-applies the same rule, so the name box follows
    ''' the check state at once.
    ''' </summary>
    Private Sub chkAnotherShopKbn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAnotherShopKbn.Click
        SetNouhinKbnChangeState()
    End Sub

    ''' <summary>
    ''' Postal-code lookup. Underscores are removed and the text trimmed, then the first hyphen must
    ''' sit at index 3. "123-4567" passes, but "1234567" gives -1 and shows the error.
    ''' </summary>
    Private Sub btnCalZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalZip.Click
        If Not txtCalZip.Text.Replace("_", "").Trim.IndexOf("-") = 3 Then
            MessageBox.Show(MessageManger.GetMessage("E0742019041", "郵便番号", "3"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The lookup gets the digits only, so "123-4567" is passed as "1234567". The text box is
        ' replaced only when a non-empty postal number comes back.
        Dim _row As T021PostalCodeList.PostalRow = JISUtility.ConvertZipToJis(txtCalZip.Text.Replace("-", "").Replace("_", ""))
        If _row.PslNum <> String.Empty Then
            Me.txtCalZip.Text = _row.PslNum
        End If
    End Sub

    ''' <summary>
    ''' Per-control rule check keyed on the control's Id. It shows an error and returns False on the
    ''' first failed rule, and any control not listed here passes.
    ''' </summary>
    Protected Overrides Function CheckItem(ByVal argControl As IControlEx) As Boolean

        Dim id As String = argControl.Id

        If id = txtCustomerNo.Id Then
            ' Customer number and acceptance name are required only while the detail group is
            ' enabled, which means payment choice 2.
            If Me.GroupBox3.Enabled Then
                If Me.txtCustomerNo.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "お客様番号"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        ElseIf id = txtAcceptName.Id Then
            If Me.GroupBox3.Enabled Then
                If Me.txtAcceptName.Text.Trim = String.Empty Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019030", "承認局・支店"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                ElseIf Utility.Core.LpcLengthB(txtAcceptName.Text) > 40 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        ElseIf id = txtAnotherShopNm.Id Then
            ' The another-shop name is checked whether or not the group is enabled, but only when
            ' it is non-blank, and it is held to the same 40 limit.
            If Me.txtAnotherShopNm.Text.Trim <> String.Empty Then
                If Utility.Core.LpcLengthB(txtAnotherShopNm.Text) > 40 Then
                    MessageBox.Show(MessageManger.GetMessage("E0742019016"), "エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End If
            End If
        End If
        Return True
    End Function

End Class
