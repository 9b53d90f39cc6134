Imports Byd.Connection
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Configuration

''' <summary>
''' 料金設定マスタのデータアクセス。代引関連設定と同じ T070PodStg の行（会員・PC・ログインユーザー、
''' del_kbn = '0'）の料金設定項目を読み書きする。キーと値は画面から取る。
''' </summary>
Public Class Ent420107M25P01V02

    ''' <summary>
    ''' Every query reads its keys and values from this form when it runs, so each call reflects the
    ''' screen as it is at that moment.
    ''' </summary>
    Private m_form As Frm420107M25P01V02

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="argForm">親フォーム</param>
    Public Sub New(ByVal argForm As Frm420107M25P01V02)
        Me.m_form = argForm
    End Sub

    ''' <summary>
    ''' 出荷元情報ステージング検索
    ''' </summary>
    Public Function GetPodStgList() As DataRow
        Dim builder As New System.Text.StringBuilder
        Dim preQuery As PreparedQuery = Nothing

        ' Only the first matching row is returned. The Finally block disposes the query after
        ' GetFirstRow has produced the row, including when Return leaves the Try.
        builder.AppendLine(" SELECT * FROM T070PodStg")
        builder.AppendLine(" WHERE com_member_id = :com_member_id")
        builder.AppendLine(" AND com_pc_id = :com_pc_id")
        builder.AppendLine(" AND login_user_id = :login_user_id")
        builder.AppendLine(" AND del_kbn = '0'")
        Try
            ' No transaction is started here. With the shown DataAccess, the query runs inside a
            ' transaction only if one happens to be open.
            preQuery = DataAccess.GetInstance().CreatePreparedQuery(builder.ToString())
            SetKeys(preQuery)
            Return preQuery.GetFirstRow()
        Finally
            If preQuery IsNot Nothing Then
                preQuery.Dispose()
            End If
        End Try
    End Function

    ''' <summary>
    ''' 追加
    ''' </summary>
    Public Sub InsertData()
        Dim builder As New System.Text.StringBuilder
        builder.AppendLine("INSERT INTO T070PodStg (")
        builder.AppendLine("	com_member_id, com_pc_id, login_group_id, login_user_id")
        builder.AppendLine("	,hasso_kbn, cal_zip, shop_nm, unchin_print_kbn, nouhin_kbn, specal_unchin_kbn")
        builder.AppendLine("	,customer_no, accept_no, accept_name, another_shop_kbn, another_shop_nm")
        builder.AppendLine("	,del_kbn, toroku_ymd, koshin_ymd, koshin_login_group_id, koshin_login_user_id")
        builder.AppendLine(") VALUES (")
        builder.AppendLine("	:com_member_id, :com_pc_id, :login_group_id, :login_user_id")
        builder.AppendLine("	,:hasso_kbn, :cal_zip, :shop_nm, :unchin_print_kbn, :nouhin_kbn, :specal_unchin_kbn")
        builder.AppendLine("	,:customer_no, :accept_no, :accept_name, :another_shop_kbn, :another_shop_nm")
        ' del_kbn is fixed at '0', so the new row matches the del_kbn = '0' filter in
        ' GetPodStgList and UpdateData. Both dates come from the database clock (CURRENT_TIMESTAMP
        ' in the shown SqlHelper), not from parameters.
        builder.AppendLine("	,'0', " & SqlHelper.ConvertSqlDate() & ", " & SqlHelper.ConvertSqlDate() & ", :koshin_login_group_id, :koshin_login_user_id")
        builder.AppendLine(")")
        ' Neither InsertData nor UpdateData checks whether a row for these keys already exists, so
        ' the caller must choose between them.
        Execute(builder.ToString())
    End Sub

    ''' <summary>
    ''' 更新
    ''' </summary>
    Public Sub UpdateData()
        Dim builder As New System.Text.StringBuilder
        builder.AppendLine("UPDATE T070PodStg SET")
        builder.AppendLine("login_group_id = :login_group_id")
        builder.AppendLine(",hasso_kbn = :hasso_kbn")
        builder.AppendLine(",cal_zip = :cal_zip")
        builder.AppendLine(",shop_nm = :shop_nm")
        builder.AppendLine(",unchin_print_kbn = :unchin_print_kbn")
        builder.AppendLine(",nouhin_kbn = :nouhin_kbn")
        builder.AppendLine(",specal_unchin_kbn = :specal_unchin_kbn")
        builder.AppendLine(",customer_no = :customer_no")
        builder.AppendLine(",accept_no = :accept_no")
        builder.AppendLine(",accept_name = :accept_name")
        builder.AppendLine(",another_shop_kbn = :another_shop_kbn")
        builder.AppendLine(",another_shop_nm = :another_shop_nm")
        ' Only koshin_ymd is restamped, and toroku_ymd and del_kbn keep their stored values. If no
        ' row matches the keys, zero rows change and nothing here raises an error.
        builder.AppendLine(",koshin_ymd = " & SqlHelper.ConvertSqlDate())
        builder.AppendLine(",koshin_login_group_id = :koshin_login_group_id")
        builder.AppendLine(",koshin_login_user_id = :koshin_login_user_id")
        builder.AppendLine(" WHERE com_member_id = :com_member_id")
        builder.AppendLine(" AND com_pc_id = :com_pc_id")
        builder.AppendLine(" AND login_user_id = :login_user_id")
        builder.AppendLine(" AND del_kbn = '0'")
        Execute(builder.ToString())
    End Sub

    ''' <summary>
    ''' 画面の値で追加・更新を実行する。失敗したらロールバックする。
    ''' </summary>
    Private Sub Execute(ByVal argSql As String)
        Dim preQuery As PreparedQuery = Nothing
        Dim da As DataAccess = DataAccess.GetInstance()

        ' The transaction opens before the command is created, because CreatePreparedQuery binds
        ' the transaction that is current at that moment. On any failure, Catch rolls back and
        ' rethrows the original exception.
        da.BeginTransaction()
        Try
            preQuery = da.CreatePreparedQuery(argSql)
            SetKeys(preQuery)
            ' Both statements use the same 17 named parameters, so this one method fills both.
            ' login_group_id comes from the form, while the updater columns come from
            ' SystemContext.
            preQuery.SetString("login_group_id", m_form.LoginGroupId)

            '出荷の方法
            preQuery.SetString("hasso_kbn", If(m_form.rdoHassoKbn2.Checked, "2", "1"))
            ' hasso_kbn is "2" only when rdoHassoKbn2 is checked, otherwise "1". cal_zip drops
            ' hyphens and underscores, then trims, so "123-4567" becomes "1234567" and "123-____"
            ' becomes "123".
            preQuery.SetString("cal_zip", m_form.txtCalZip.Text.Replace("-", "").Replace("_", "").Trim)
            preQuery.SetString("shop_nm", m_form.txtShopNm.Text)
            preQuery.SetString("unchin_print_kbn", If(m_form.rdoUnchinPrintKbn1.Checked, "1", "0"))

            '支払いの方法
            If m_form.rdoNouhinKbn2.Checked Then
                preQuery.SetString("nouhin_kbn", "2")
            ElseIf m_form.rdoNouhinKbn1.Checked Then
                preQuery.SetString("nouhin_kbn", "1")
            Else
                preQuery.SetString("nouhin_kbn", "0")
            End If
            ' The checks run in order 3, 2, 1. If none is checked the value is "0".
            If m_form.rdoSpecalUnchinKbn3.Checked Then
                preQuery.SetString("specal_unchin_kbn", "3")
            ElseIf m_form.rdoSpecalUnchinKbn2.Checked Then
                preQuery.SetString("specal_unchin_kbn", "2")
            ElseIf m_form.rdoSpecalUnchinKbn1.Checked Then
                preQuery.SetString("specal_unchin_kbn", "1")
            Else
                preQuery.SetString("specal_unchin_kbn", "0")
            End If

            '後納の設定
            preQuery.SetString("customer_no", m_form.txtCustomerNo.Text)
            preQuery.SetString("accept_no", m_form.txtAcceptNo.Text)
            preQuery.SetString("accept_name", m_form.txtAcceptName.Text)
            preQuery.SetString("another_shop_kbn", If(m_form.chkAnotherShopKbn.Checked, "1", "0"))
            preQuery.SetString("another_shop_nm", m_form.txtAnotherShopNm.Text)

            '更新者はログイン情報から取る
            preQuery.SetString("koshin_login_group_id", SystemContext.LoginGroupID)
            preQuery.SetString("koshin_login_user_id", SystemContext.LoginUserID)

            preQuery.ExecuteNoQuery()
            da.Commit()
        Catch
            da.Rollback()
            Throw
        Finally
            If preQuery IsNot Nothing Then
                preQuery.Dispose()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 会員・PC・ログインユーザーのキーを設定する
    ''' </summary>
    Private Sub SetKeys(ByVal argQuery As PreparedQuery)
        ' Read, insert and update all share these three keys, so the row that is written is the
        ' same row GetPodStgList finds.
        argQuery.SetString("com_member_id", m_form.ComMemberId)
        argQuery.SetString("com_pc_id", m_form.ComPcId)
        argQuery.SetString("login_user_id", m_form.LoginUserId)
    End Sub

End Class
