' Reads and writes one staging row in T070PodStg per combination of member ID, PC ID and login
' user ID, and looks up a list of product codes. GetPodStgList, InsertData and UpdateData all take
' those three keys from the settings form held in m_form. The two writers also copy the form's
' text boxes, combo boxes and radio buttons into named query parameters. InsertData and UpdateData
' each run one statement in a transaction on the DataAccess instance from GetInstance, committing
' after it succeeds and rolling back on any exception. Every method disposes its prepared query in
' Finally, whether or not the call succeeded.
Imports Byd.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01

''' <summary>
''' The class keeps no database state of its own: every call builds fresh SQL and reads its
''' parameter values from the form at that moment, so the form's controls must already hold the
''' values to be saved.
''' </summary>
Public Class PodStageRepository

    ''' <summary>
    ''' Set once by the constructor and read by every query method except GetKamotsuShohinCd; if it
    ''' is Nothing, those methods throw as soon as they read the key properties.
    ''' </summary>
    Private m_form As CodSettingsForm

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="argForm">親フォーム</param>
    ''' <remarks></remarks>
    Public Sub New(ByVal argForm As CodSettingsForm)
        'フォームの設定
        Me.m_form = argForm
    End Sub
    ''' <summary>
    '''出荷元情報ステージング検索
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetPodStgList() As DataRow
        'SQLビルダー
        Dim builder As New System.Text.StringBuilder
        ' Declared outside Try as Nothing so the Finally block can tell whether
        ' CreatePreparedQuery succeeded before disposing it.
        Dim preQuery As Byd.Connection.PreparedQuery = Nothing

        '取得件数取得SQL
        builder.AppendLine(" SELECT              ")
        builder.AppendLine(" *                   ")
        builder.AppendLine(" FROM  T070PodStg    ")
        ' WHERE 1=1 lets each following condition start with AND in the same way.
        builder.AppendLine(" WHERE 1=1           ")
        builder.AppendLine(" AND com_member_id = :com_member_id")
        builder.AppendLine(" AND com_pc_id = :com_pc_id")
        builder.AppendLine(" AND login_user_id = :login_user_id")
        ' Only rows with del_kbn '0' are matched, which is the value InsertData writes, so a
        ' freshly inserted row is found here.
        builder.AppendLine(" AND del_kbn = '0'")
        Try
            'クエリ作成
            preQuery = Byd.Connection.DataAccess.GetInstance().CreatePreparedQuery(builder.ToString())
            preQuery.SetString("com_member_id", m_form.ComMemberId)
            preQuery.SetString("com_pc_id", m_form.ComPcId)
            preQuery.SetString("login_user_id", m_form.LoginUserId)
            '検索
            Return (preQuery.GetFirstRow())
        Catch ex As Exception
            ' This method only reads, so there is nothing to roll back; the exception reaches the
            ' caller after Finally disposes the query.
            Throw ex
        Finally
            If preQuery IsNot Nothing Then
                preQuery.Dispose()
            End If
        End Try

    End Function
    ''' <summary>
    ''' 追加
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub InsertData()
        'SQLビルダー
        Dim builder As New System.Text.StringBuilder
        Dim preQuery As Byd.Connection.PreparedQuery = Nothing
        ' The transaction and the prepared query both come from this one instance, so the
        ' statement runs inside the transaction begun below.
        Dim da As DataAccess = DataAccess.GetInstance()

        ' The transaction starts before the Try, so an exception from BeginTransaction itself
        ' skips both Rollback and Finally; any later failure inside the Try is rolled back.
        da.BeginTransaction()

        builder.AppendLine("INSERT INTO T070PodStg (")
        builder.AppendLine("	com_member_id")
        builder.AppendLine("	,com_pc_id")
        builder.AppendLine("	,login_group_id")
        builder.AppendLine("	,login_user_id")
        builder.AppendLine("	,tax_kbn")
        builder.AppendLine("	,tax_calc_kbn")
        builder.AppendLine("	,daibiki_sokin_kbn")
        builder.AppendLine("	,kanyusya_nm")
        builder.AppendLine("	,furikae_account1")
        builder.AppendLine("	,furikae_account2")
        builder.AppendLine("	,furikae_account3")
        builder.AppendLine("	,sogo_account1")
        builder.AppendLine("	,sogo_account2")
        builder.AppendLine("	,sogo_account3")
        builder.AppendLine("	,kanyusha_kn1")
        builder.AppendLine("	,kanyusha_kn2")
        builder.AppendLine("	,sokin_kbn")
        builder.AppendLine("	,kinyukikan_cd")
        builder.AppendLine("	,kinyukikan_nm")
        builder.AppendLine("	,shiten_cd")
        builder.AppendLine("	,shiten_nm")
        builder.AppendLine("	,kinyukikan_sbt")
        builder.AppendLine("	,bank_account_sbt")
        builder.AppendLine("	,bank_account")
        builder.AppendLine("	,matome_use")
        builder.AppendLine("	,matome_tax_kbn")
        builder.AppendLine("	,matome_tax_calc_kbn")
        builder.AppendLine("	,hasso_kbn")
        builder.AppendLine("	,unchin_print_kbn")
        builder.AppendLine("	,nouhin_kbn")
        ' del_kbn, toroku_ymd and koshin_ymd are filled from literals or spliced SQL text in the
        ' VALUES list, not from parameters, so they have no SetString call.
        builder.AppendLine("	,del_kbn")
        builder.AppendLine("	,toroku_ymd")
        builder.AppendLine("	,koshin_ymd")
        builder.AppendLine("	,koshin_login_group_id")
        builder.AppendLine("	,koshin_login_user_id")
        builder.AppendLine(") VALUES (")
        builder.AppendLine("	:com_member_id")
        builder.AppendLine("	,:com_pc_id")
        builder.AppendLine("	,:login_group_id")
        builder.AppendLine("	,:login_user_id")
        builder.AppendLine("	,:tax_kbn")
        builder.AppendLine("	,:tax_calc_kbn")
        builder.AppendLine("	,:daibiki_sokin_kbn")
        builder.AppendLine("	,:kanyusya_nm")
        builder.AppendLine("	,:furikae_account1")
        builder.AppendLine("	,:furikae_account2")
        builder.AppendLine("	,:furikae_account3")
        builder.AppendLine("	,:sogo_account1")
        builder.AppendLine("	,:sogo_account2")
        builder.AppendLine("	,:sogo_account3")
        builder.AppendLine("	,:kanyusha_kn1")
        builder.AppendLine("	,:kanyusha_kn2")
        builder.AppendLine("	,:sokin_kbn")
        builder.AppendLine("	,:kinyukikan_cd")
        builder.AppendLine("	,:kinyukikan_nm")
        builder.AppendLine("	,:shiten_cd")
        builder.AppendLine("	,:shiten_nm")
        builder.AppendLine("	,:kinyukikan_sbt")
        builder.AppendLine("	,:bank_account_sbt")
        builder.AppendLine("	,:bank_account")
        builder.AppendLine("	,:matome_use")
        builder.AppendLine("	,:matome_tax_kbn")
        builder.AppendLine("	,:matome_tax_calc_kbn")
        builder.AppendLine("	,:hasso_kbn")
        builder.AppendLine("	,:unchin_print_kbn")
        builder.AppendLine("	,:nouhin_kbn")
        ' A new row is always marked not deleted, matching the del_kbn = '0' filter used by
        ' GetPodStgList and UpdateData.
        builder.AppendLine("	,'0'")
        ' The text returned by SqlHelper.ConvertSqlDate() is concatenated into the statement
        ' rather than bound, and the same expression fills both toroku_ymd and koshin_ymd.
        builder.AppendLine("	," & SqlHelper.ConvertSqlDate())
        builder.AppendLine("	," & SqlHelper.ConvertSqlDate())
        builder.AppendLine("	,:koshin_login_group_id")
        builder.AppendLine("	,:koshin_login_user_id")
        builder.AppendLine(")")
        Try
            'クエリ作成
            preQuery = da.CreatePreparedQuery(builder.ToString())
            '値の設定 
            preQuery.SetString("com_member_id", m_form.ComMemberId)
            preQuery.SetString("com_pc_id", m_form.ComPcId)
            preQuery.SetString("login_group_id", m_form.LoginGroupId)
            preQuery.SetString("login_user_id", m_form.LoginUserId)

            ' The three tax calculation radio buttons map in order to '0', '1' and '2'; if none is
            ' checked, this block binds no value for tax_calc_kbn.
            If (m_form.rdoTAX_CALC_KBN_0.Checked) Then
                preQuery.SetString("tax_calc_kbn", "0")
            ElseIf (m_form.rdoTAX_CALC_KBN_1.Checked) Then
                preQuery.SetString("tax_calc_kbn", "1")
            ElseIf (m_form.rdoTAX_CALC_KBN_2.Checked) Then
                preQuery.SetString("tax_calc_kbn", "2")
            End If
            ' rdoSOKINKBN_01 maps to '0' and rdoSOKINKBN_02 to '1'; with neither checked,
            ' sokin_kbn gets no value here.
            If (m_form.rdoSOKINKBN_01.Checked) Then
                preQuery.SetString("sokin_kbn", "0")
            ElseIf (m_form.rdoSOKINKBN_02.Checked) Then
                preQuery.SetString("sokin_kbn", "1")
            End If
            ' Combo values are converted with ToString and trimmed before binding, so surrounding
            ' spaces never reach the column; a Nothing Value throws at ToString, which sends
            ' control to the rollback.
            preQuery.SetString("daibiki_sokin_kbn", m_form.cmbDAIBIKI_SOKIN_KBN.Value.ToString.Trim)
            preQuery.SetString("kanyusya_nm", m_form.txtKANYUSYA_NM.Text)
            preQuery.SetString("furikae_account1", m_form.txtFURIKAE_ACCOUNT1.Text)
            preQuery.SetString("furikae_account2", m_form.txtFURIKAE_ACCOUNT2.Text)
            preQuery.SetString("furikae_account3", m_form.txtFURIKAE_ACCOUNT3.Text)
            preQuery.SetString("sogo_account1", m_form.txtSOGO_ACCOUNT1.Text)
            preQuery.SetString("sogo_account2", m_form.txtSOGO_ACCOUNT2.Text)
            preQuery.SetString("sogo_account3", m_form.txtSOGO_ACCOUNT3.Text)

            preQuery.SetString("kinyukikan_sbt", m_form.cmbKINYUKIKAN_SBT.Value.ToString.Trim)
            preQuery.SetString("bank_account_sbt", m_form.cmbBANK_ACCOUNT_SBT.Value.ToString.Trim)
            preQuery.SetString("kanyusha_kn1", m_form.txtKANYUSYA_KN1.Text)
            preQuery.SetString("kanyusha_kn2", m_form.txtKANYUSYA_KN2.Text)

            preQuery.SetString("kinyukikan_cd", m_form.txtKINYUKIKAN_CD.Text)
            preQuery.SetString("kinyukikan_nm", m_form.txtKINYUKIKAN_NM.Text)
            preQuery.SetString("shiten_cd", m_form.txtSHITEN_CD.Text)
            preQuery.SetString("shiten_nm", m_form.txtSHITEN_NM.Text)

            preQuery.SetString("bank_account", m_form.txtBANK_ACCOUNT.Text)
            preQuery.SetString("matome_use", m_form.cmbMatomeUse.SelectedValue.ToString())

            ' matome_tax_kbn is '1' only when rdoMatomeTaxKbn1 is checked; every other state,
            ' including none checked, stores '0'.
            If (m_form.rdoMatomeTaxKbn1.Checked) Then
                preQuery.SetString("matome_tax_kbn", "1")
            Else
                preQuery.SetString("matome_tax_kbn", "0")
            End If
            ' This chain always binds a value: with rdoMatomeTaxCalcKbn2 checked it stores '2',
            ' and with none of the three checked it falls through to '3'.
            If (m_form.rdoMatomeTaxCalcKbn0.Checked) Then
                preQuery.SetString("matome_tax_calc_kbn", "0")
            ElseIf (m_form.rdoMatomeTaxCalcKbn1.Checked) Then
                preQuery.SetString("matome_tax_calc_kbn", "1")
            ElseIf (m_form.rdoMatomeTaxCalcKbn2.Checked) Then
                preQuery.SetString("matome_tax_calc_kbn", "2")
            Else
                preQuery.SetString("matome_tax_calc_kbn", "3")
            End If

            ' These three columns are fixed at '0' on insert, and UpdateData never sets them, so
            ' later edits made through this form leave them as inserted.
            preQuery.SetString("hasso_kbn", "0")
            preQuery.SetString("unchin_print_kbn", "0")
            preQuery.SetString("nouhin_kbn", "0")
            ' The updater columns come from SystemContext, while login_group_id and login_user_id
            ' above come from the form's own properties.
            preQuery.SetString("koshin_login_group_id", SystemContext.LoginGroupID)
            preQuery.SetString("koshin_login_user_id", SystemContext.LoginUserID)

            ' Commit runs only after ExecuteNoQuery returns; any exception from binding or
            ' executing skips it and goes to the Rollback below.
            preQuery.ExecuteNoQuery()
            da.Commit()
        Catch ex As Exception
            ' Rollback ends the transaction begun above, and then the exception goes on to the
            ' caller.
            da.Rollback()
            Throw ex
        Finally
            If preQuery IsNot Nothing Then
                preQuery.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 更新
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub UpdateData()
        'SQLビルダー
        Dim builder As New System.Text.StringBuilder
        Dim preQuery As Byd.Connection.PreparedQuery = Nothing
        Dim da As DataAccess = DataAccess.GetInstance()

        ' As in InsertData, the transaction opens before the Try and is committed or rolled back
        ' inside it.
        da.BeginTransaction()

        ' The three key columns are not in the SET list, so an update can change a row's data and
        ' login_group_id but never move the row to another member, PC or user.
        builder.AppendLine("UPDATE T070PodStg SET")

        builder.AppendLine("login_group_id = :login_group_id")
        builder.AppendLine(",tax_calc_kbn = :tax_calc_kbn")
        builder.AppendLine(",daibiki_sokin_kbn = :daibiki_sokin_kbn")
        builder.AppendLine(",kanyusya_nm = :kanyusya_nm")
        builder.AppendLine(",furikae_account1 = :furikae_account1")
        builder.AppendLine(",furikae_account2 = :furikae_account2")
        builder.AppendLine(",furikae_account3 = :furikae_account3")
        builder.AppendLine(",sogo_account1 = :sogo_account1")
        builder.AppendLine(",sogo_account2 = :sogo_account2")
        builder.AppendLine(",sogo_account3 = :sogo_account3")

        builder.AppendLine(",sokin_kbn = :sokin_kbn")
        builder.AppendLine(",kinyukikan_sbt = :kinyukikan_sbt")
        builder.AppendLine(",bank_account_sbt = :bank_account_sbt")
        builder.AppendLine(",kanyusha_kn1 = :kanyusha_kn1")
        builder.AppendLine(",kanyusha_kn2 = :kanyusha_kn2")

        builder.AppendLine(",kinyukikan_cd = :kinyukikan_cd")
        builder.AppendLine(",kinyukikan_nm = :kinyukikan_nm")
        builder.AppendLine(",shiten_cd = :shiten_cd")
        builder.AppendLine(",shiten_nm = :shiten_nm")

        builder.AppendLine(",bank_account = :bank_account")
        builder.AppendLine("	,matome_use = :matome_use")
        builder.AppendLine("	,matome_tax_kbn = :matome_tax_kbn")
        builder.AppendLine("	,matome_tax_calc_kbn = :matome_tax_calc_kbn")
        ' koshin_ymd is refreshed from the same spliced SQL text used on insert, while toroku_ymd
        ' keeps its inserted value.
        builder.AppendLine(" ,koshin_ymd = " & SqlHelper.ConvertSqlDate())
        builder.AppendLine(" ,koshin_login_group_id = :koshin_login_group_id")
        builder.AppendLine(" ,koshin_login_user_id = :koshin_login_user_id")
        ' tax_rate_kbn is written only here; InsertData leaves it out of its column list.
        builder.AppendLine(",tax_rate_kbn = :tax_rate_kbn")

        ' The WHERE uses the same three keys and del_kbn filter as GetPodStgList, so the update
        ' touches the row that query returns; if there is no such row, the statement changes
        ' nothing and is still committed.
        builder.AppendLine(" WHERE 1=1           ")
        builder.AppendLine(" AND com_member_id = :com_member_id")
        builder.AppendLine(" AND com_pc_id = :com_pc_id")
        builder.AppendLine(" AND login_user_id = :login_user_id")
        builder.AppendLine(" AND del_kbn = '0'")

        Try
            'クエリ作成
            preQuery = da.CreatePreparedQuery(builder.ToString())
            preQuery.SetString("com_member_id", m_form.ComMemberId)
            preQuery.SetString("com_pc_id", m_form.ComPcId)
            preQuery.SetString("login_group_id", m_form.LoginGroupId)
            preQuery.SetString("login_user_id", m_form.LoginUserId)

            If (m_form.rdoTAX_CALC_KBN_0.Checked) Then
                preQuery.SetString("tax_calc_kbn", "0")
            ElseIf (m_form.rdoTAX_CALC_KBN_1.Checked) Then
                preQuery.SetString("tax_calc_kbn", "1")
            ElseIf (m_form.rdoTAX_CALC_KBN_2.Checked) Then
                preQuery.SetString("tax_calc_kbn", "2")
            End If
            If (m_form.rdoSOKINKBN_01.Checked) Then
                preQuery.SetString("sokin_kbn", "0")
            ElseIf (m_form.rdoSOKINKBN_02.Checked) Then
                preQuery.SetString("sokin_kbn", "1")
            End If

            preQuery.SetString("daibiki_sokin_kbn", m_form.cmbDAIBIKI_SOKIN_KBN.Value.ToString())
            preQuery.SetString("kanyusya_nm", m_form.txtKANYUSYA_NM.Text)
            preQuery.SetString("furikae_account1", m_form.txtFURIKAE_ACCOUNT1.Text)
            preQuery.SetString("furikae_account2", m_form.txtFURIKAE_ACCOUNT2.Text)
            preQuery.SetString("furikae_account3", m_form.txtFURIKAE_ACCOUNT3.Text)

            preQuery.SetString("sogo_account1", m_form.txtSOGO_ACCOUNT1.Text)
            preQuery.SetString("sogo_account2", m_form.txtSOGO_ACCOUNT2.Text)
            preQuery.SetString("sogo_account3", m_form.txtSOGO_ACCOUNT3.Text)

            ' SelectedIndex -1 means nothing is chosen in the combo; the method then clears the
            ' control's Value on the form as a side effect and binds an empty string instead of
            ' calling ToString on the value.
            If m_form.cmbKINYUKIKAN_SBT.SelectedIndex.Equals(-1) Then
                m_form.cmbKINYUKIKAN_SBT.Value = String.Empty
                preQuery.SetString("kinyukikan_sbt", "")
            Else
                preQuery.SetString("kinyukikan_sbt", m_form.cmbKINYUKIKAN_SBT.Value.ToString())
            End If

            ' The account type combo is handled the same way, except that the form control is
            ' cleared through SelectedValue rather than Value.
            If m_form.cmbBANK_ACCOUNT_SBT.SelectedIndex.Equals(-1) Then
                m_form.cmbBANK_ACCOUNT_SBT.SelectedValue = String.Empty
                preQuery.SetString("bank_account_sbt", "")
            Else
                preQuery.SetString("bank_account_sbt", m_form.cmbBANK_ACCOUNT_SBT.Value.ToString())
            End If

            preQuery.SetString("kanyusha_kn1", m_form.txtKANYUSYA_KN1.Text)
            preQuery.SetString("kanyusha_kn2", m_form.txtKANYUSYA_KN2.Text)

            preQuery.SetString("kinyukikan_cd", m_form.txtKINYUKIKAN_CD.Text)
            preQuery.SetString("kinyukikan_nm", m_form.txtKINYUKIKAN_NM.Text)
            preQuery.SetString("shiten_cd", m_form.txtSHITEN_CD.Text)
            preQuery.SetString("shiten_nm", m_form.txtSHITEN_NM.Text)

            preQuery.SetString("bank_account", m_form.txtBANK_ACCOUNT.Text)
            preQuery.SetString("matome_use", m_form.cmbMatomeUse.SelectedValue.ToString())
            If (m_form.rdoMatomeTaxKbn1.Checked) Then
                preQuery.SetString("matome_tax_kbn", "1")
            Else
                preQuery.SetString("matome_tax_kbn", "0")
            End If
            If (m_form.rdoMatomeTaxCalcKbn0.Checked) Then
                preQuery.SetString("matome_tax_calc_kbn", "0")
            ElseIf (m_form.rdoMatomeTaxCalcKbn1.Checked) Then
                preQuery.SetString("matome_tax_calc_kbn", "1")
            ElseIf (m_form.rdoMatomeTaxCalcKbn2.Checked) Then
                preQuery.SetString("matome_tax_calc_kbn", "2")
            Else
                preQuery.SetString("matome_tax_calc_kbn", "3")
            End If
            preQuery.SetString("koshin_login_group_id", SystemContext.LoginGroupID)
            preQuery.SetString("koshin_login_user_id", SystemContext.LoginUserID)
            ' A Nothing SelectedValue on cmbTax_rate_kbn throws at ToString, which rolls the whole
            ' update back.
            preQuery.SetString("tax_rate_kbn", m_form.cmbTax_rate_kbn.SelectedValue.ToString())

            preQuery.ExecuteNoQuery()
            da.Commit()
        Catch ex As Exception
            da.Rollback()
            Throw ex
        Finally
            If preQuery IsNot Nothing Then
                preQuery.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 貨物商品CDの検索
    ''' </summary>
    ''' <remarks></remarks>
    Public Function GetKamotsuShohinCd() As DataTable
        ' The table is created before the query so that Fill can populate it; it is returned as
        ' filled, with zero rows when nothing matches.
        Dim dtResult As New DataTable
        'SQLビルダー
        Dim builder As New System.Text.StringBuilder
        Dim preQuery As Byd.Connection.PreparedQuery = Nothing

        '取得件数取得SQL
        builder.AppendLine(" select distinct     ")
        ' DISTINCT collapses duplicate codes, and the alias renames the column so that callers
        ' read it as kamotsu_shohin_cd.
        builder.AppendLine(" label_print_shohin_cd as kamotsu_shohin_cd ")
        builder.AppendLine(" FROM  T070ConvrnPslClaCgoPdt    ")
        builder.AppendLine(" WHERE 1=1           ")
        ' Two product codes and two classification codes are excluded and only rows with yubin_sbt
        ' '0' are kept; all of these values are fixed in the SQL text, with no parameters.
        builder.AppendLine(" AND label_print_shohin_cd <> '00201' ")
        builder.AppendLine(" AND label_print_shohin_cd <> '99999' ")
        builder.AppendLine(" AND yuubin_bunrui_cd <> '104' ")
        builder.AppendLine(" AND yuubin_bunrui_cd <> '105' ")
        builder.AppendLine(" AND yubin_sbt = '0' ")

        Try
            'クエリ作成
            preQuery = Byd.Connection.DataAccess.GetInstance().CreatePreparedQuery(builder.ToString())
            '検索
            preQuery.Fill(dtResult)
        Catch ex As Exception
            ' No transaction is involved here, so the exception reaches the caller after Finally
            ' disposes the query.
            Throw ex
        Finally
            If preQuery IsNot Nothing Then
                preQuery.Dispose()
            End If
        End Try
        Return dtResult
    End Function

End Class
