<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm420107M25P01V02
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblUserNM = New System.Windows.Forms.Label
        Me.lblMemberID = New System.Windows.Forms.Label
        Me.lblGroup = New System.Windows.Forms.Label
        Me.lblPGNM = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.rdoSpecalUnchinKbn3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.LabelEx15 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.rdoSpecalUnchinKbn2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoSpecalUnchinKbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoSpecalUnchinKbn0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.LabelEx19 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx18 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx21 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.LabelEx9 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.chkAnotherShopKbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
        Me.LabelEx8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtAcceptName = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.LabelEx7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtAnotherShopNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.LabelEx12 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtAcceptNo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.LabelEx11 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.txtCustomerNo = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.LabelEx10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx17 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx13 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx16 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.rdoNouhinKbn2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoNouhinKbn0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoNouhinKbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.txtCalZip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.MaskedEditText
        Me.LabelEx14 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rdoUnchinPrintKbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoUnchinPrintKbn0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.btnCalZip = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.txtShopNm = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rdoHassoKbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.rdoHassoKbn2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
        Me.LabelEx3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.LabelEx4 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.btnSubmit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
        Me.GroupName = New System.Windows.Forms.Label
        Me.Member = New System.Windows.Forms.Label
        Me.UserID = New System.Windows.Forms.Label
        Me.lblLOGIN_USER_NM = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.LabelEx19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAcceptName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnotherShopNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAcceptNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCustomerNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LabelEx14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.btnCalZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShopNm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUserNM
        '
        Me.lblUserNM.AutoSize = True
        Me.lblUserNM.Location = New System.Drawing.Point(10, 81)
        Me.lblUserNM.Name = "lblUserNM"
        Me.lblUserNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblUserNM.Size = New System.Drawing.Size(54, 15)
        Me.lblUserNM.TabIndex = 14
        Me.lblUserNM.Text = "ユーザー："
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(11, 40)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblMemberID.Size = New System.Drawing.Size(49, 15)
        Me.lblMemberID.TabIndex = 13
        Me.lblMemberID.Text = "会員ID："
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(10, 61)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblGroup.Size = New System.Drawing.Size(52, 15)
        Me.lblGroup.TabIndex = 12
        Me.lblGroup.Text = "グループ："
        '
        'lblPGNM
        '
        Me.lblPGNM.AutoSize = True
        Me.lblPGNM.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPGNM.Location = New System.Drawing.Point(12, 9)
        Me.lblPGNM.Name = "lblPGNM"
        Me.lblPGNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblPGNM.Size = New System.Drawing.Size(151, 24)
        Me.lblPGNM.TabIndex = 11
        Me.lblPGNM.Text = "料金設定マスタ"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.LabelEx2)
        Me.GroupBox1.Controls.Add(Me.rdoNouhinKbn2)
        Me.GroupBox1.Controls.Add(Me.rdoNouhinKbn0)
        Me.GroupBox1.Controls.Add(Me.rdoNouhinKbn1)
        Me.GroupBox1.Location = New System.Drawing.Point(14, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(993, 157)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "支払いの方法"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.rdoSpecalUnchinKbn3)
        Me.GroupBox6.Controls.Add(Me.LabelEx15)
        Me.GroupBox6.Controls.Add(Me.rdoSpecalUnchinKbn2)
        Me.GroupBox6.Controls.Add(Me.rdoSpecalUnchinKbn1)
        Me.GroupBox6.Controls.Add(Me.rdoSpecalUnchinKbn0)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 179)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(975, 52)
        Me.GroupBox6.TabIndex = 14
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "特別運賃の利用（本ソフトはゆうパックの特別運賃の一部にのみ対応しております。）"
        Me.GroupBox6.Visible = False
        '
        'rdoSpecalUnchinKbn3
        '
        Me.rdoSpecalUnchinKbn3.AutoSize = True
        Me.rdoSpecalUnchinKbn3.CanCustomilze = True
        Me.rdoSpecalUnchinKbn3.Group = CType(0, Short)
        Me.rdoSpecalUnchinKbn3.GuideText = Nothing
        Me.rdoSpecalUnchinKbn3.Location = New System.Drawing.Point(456, 25)
        Me.rdoSpecalUnchinKbn3.Name = "rdoSpecalUnchinKbn3"
        Me.rdoSpecalUnchinKbn3.Size = New System.Drawing.Size(47, 16)
        Me.rdoSpecalUnchinKbn3.TabIndex = 17
        Me.rdoSpecalUnchinKbn3.Text = "相対"
        Me.rdoSpecalUnchinKbn3.UseVisualStyleBackColor = True
        Me.rdoSpecalUnchinKbn3.Value = False
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Group = CType(0, Short)
        Me.LabelEx15.GuideText = Nothing
        Me.LabelEx15.Location = New System.Drawing.Point(22, 27)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(113, 12)
        Me.LabelEx15.TabIndex = 21
        Me.LabelEx15.Text = "特別運賃（ゆうパック）："
        Me.LabelEx15.Value = "特別運賃（ゆうパック）："
        '
        'rdoSpecalUnchinKbn2
        '
        Me.rdoSpecalUnchinKbn2.AutoSize = True
        Me.rdoSpecalUnchinKbn2.CanCustomilze = True
        Me.rdoSpecalUnchinKbn2.Group = CType(0, Short)
        Me.rdoSpecalUnchinKbn2.GuideText = Nothing
        Me.rdoSpecalUnchinKbn2.Location = New System.Drawing.Point(354, 25)
        Me.rdoSpecalUnchinKbn2.Name = "rdoSpecalUnchinKbn2"
        Me.rdoSpecalUnchinKbn2.Size = New System.Drawing.Size(79, 16)
        Me.rdoSpecalUnchinKbn2.TabIndex = 16
        Me.rdoSpecalUnchinKbn2.Text = "特別運賃２"
        Me.rdoSpecalUnchinKbn2.UseVisualStyleBackColor = True
        Me.rdoSpecalUnchinKbn2.Value = False
        '
        'rdoSpecalUnchinKbn1
        '
        Me.rdoSpecalUnchinKbn1.AutoSize = True
        Me.rdoSpecalUnchinKbn1.CanCustomilze = True
        Me.rdoSpecalUnchinKbn1.Group = CType(0, Short)
        Me.rdoSpecalUnchinKbn1.GuideText = Nothing
        Me.rdoSpecalUnchinKbn1.Location = New System.Drawing.Point(249, 25)
        Me.rdoSpecalUnchinKbn1.Name = "rdoSpecalUnchinKbn1"
        Me.rdoSpecalUnchinKbn1.Size = New System.Drawing.Size(79, 16)
        Me.rdoSpecalUnchinKbn1.TabIndex = 15
        Me.rdoSpecalUnchinKbn1.Text = "特別運賃１"
        Me.rdoSpecalUnchinKbn1.UseVisualStyleBackColor = True
        Me.rdoSpecalUnchinKbn1.Value = False
        '
        'rdoSpecalUnchinKbn0
        '
        Me.rdoSpecalUnchinKbn0.AutoSize = True
        Me.rdoSpecalUnchinKbn0.CanCustomilze = True
        Me.rdoSpecalUnchinKbn0.Checked = True
        Me.rdoSpecalUnchinKbn0.Group = CType(0, Short)
        Me.rdoSpecalUnchinKbn0.GuideText = Nothing
        Me.rdoSpecalUnchinKbn0.Location = New System.Drawing.Point(148, 25)
        Me.rdoSpecalUnchinKbn0.Name = "rdoSpecalUnchinKbn0"
        Me.rdoSpecalUnchinKbn0.Size = New System.Drawing.Size(70, 16)
        Me.rdoSpecalUnchinKbn0.TabIndex = 14
        Me.rdoSpecalUnchinKbn0.TabStop = True
        Me.rdoSpecalUnchinKbn0.Text = "標準タリフ"
        Me.rdoSpecalUnchinKbn0.UseVisualStyleBackColor = True
        Me.rdoSpecalUnchinKbn0.Value = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.LabelEx19)
        Me.GroupBox5.Controls.Add(Me.LabelEx18)
        Me.GroupBox5.Controls.Add(Me.LabelEx21)
        Me.GroupBox5.Location = New System.Drawing.Point(9, 364)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(975, 97)
        Me.GroupBox5.TabIndex = 19
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "データ通知サービスの利用"
        '
        'LabelEx19
        '
        Me.LabelEx19.Group = CType(0, Short)
        Me.LabelEx19.GuideText = Nothing
        Me.LabelEx19.Location = New System.Drawing.Point(0, 0)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(100, 23)
        Me.LabelEx19.TabIndex = 0
        Me.LabelEx19.Value = ""
        '
        'LabelEx18
        '
        Me.LabelEx18.Group = CType(0, Short)
        Me.LabelEx18.GuideText = Nothing
        Me.LabelEx18.Location = New System.Drawing.Point(0, 0)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(100, 23)
        Me.LabelEx18.TabIndex = 1
        Me.LabelEx18.Value = ""
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.Group = CType(0, Short)
        Me.LabelEx21.GuideText = Nothing
        Me.LabelEx21.Location = New System.Drawing.Point(298, 49)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(159, 12)
        Me.LabelEx21.TabIndex = 19
        Me.LabelEx21.Text = "（任意の半角数字10文字以内）"
        Me.LabelEx21.Value = "（任意の半角数字10文字以内）"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.LabelEx9)
        Me.GroupBox3.Controls.Add(Me.chkAnotherShopKbn)
        Me.GroupBox3.Controls.Add(Me.LabelEx8)
        Me.GroupBox3.Controls.Add(Me.txtAcceptName)
        Me.GroupBox3.Controls.Add(Me.LabelEx7)
        Me.GroupBox3.Controls.Add(Me.txtAnotherShopNm)
        Me.GroupBox3.Controls.Add(Me.LabelEx12)
        Me.GroupBox3.Controls.Add(Me.txtAcceptNo)
        Me.GroupBox3.Controls.Add(Me.LabelEx11)
        Me.GroupBox3.Controls.Add(Me.txtCustomerNo)
        Me.GroupBox3.Controls.Add(Me.LabelEx10)
        Me.GroupBox3.Controls.Add(Me.LabelEx17)
        Me.GroupBox3.Controls.Add(Me.LabelEx13)
        Me.GroupBox3.Controls.Add(Me.LabelEx16)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 23)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(975, 124)
        Me.GroupBox3.TabIndex = 18
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "後納の設定"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Group = CType(0, Short)
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(555, 97)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(113, 12)
        Me.LabelEx9.TabIndex = 36
        Me.LabelEx9.Text = "（全半角20文字以内）"
        Me.LabelEx9.Value = "（全半角20文字以内）"
        '
        'chkAnotherShopKbn
        '
        Me.chkAnotherShopKbn.AutoSize = True
        Me.chkAnotherShopKbn.CanCustomilze = True
        Me.chkAnotherShopKbn.Group = CType(0, Short)
        Me.chkAnotherShopKbn.GuideText = Nothing
        Me.chkAnotherShopKbn.Location = New System.Drawing.Point(167, 69)
        Me.chkAnotherShopKbn.Name = "chkAnotherShopKbn"
        Me.chkAnotherShopKbn.Size = New System.Drawing.Size(118, 16)
        Me.chkAnotherShopKbn.TabIndex = 21
        Me.chkAnotherShopKbn.Text = "他支店差出の利用"
        Me.chkAnotherShopKbn.UseVisualStyleBackColor = True
        Me.chkAnotherShopKbn.Value = False
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Group = CType(0, Short)
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(585, 47)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(113, 12)
        Me.LabelEx8.TabIndex = 34
        Me.LabelEx8.Text = "（全半角20文字以内）"
        Me.LabelEx8.Value = "（全半角20文字以内）"
        '
        'txtAcceptName
        '
        Me.txtAcceptName.AllowSpace = False
        Me.txtAcceptName.BackColor = System.Drawing.Color.Yellow
        Me.txtAcceptName.BgColor = System.Drawing.Color.Yellow
        Me.txtAcceptName.CanCustomilze = True
        Me.txtAcceptName.FocusColor = System.Drawing.Color.LightBlue
        Me.txtAcceptName.Format = Nothing
        Me.txtAcceptName.Group = CType(0, Short)
        Me.txtAcceptName.GuideText = Nothing
        Me.txtAcceptName.HighLightText = True
        Me.txtAcceptName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAcceptName.IsRequired = True
        Me.txtAcceptName.LinkLabelControl = Nothing
        Me.txtAcceptName.Location = New System.Drawing.Point(373, 44)
        Me.txtAcceptName.MaxLength = 40
        Me.txtAcceptName.Name = "txtAcceptName"
        Me.txtAcceptName.Size = New System.Drawing.Size(206, 19)
        Me.txtAcceptName.TabIndex = 20
        Me.txtAcceptName.Value = ""
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Group = CType(0, Short)
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(298, 47)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(71, 12)
        Me.LabelEx7.TabIndex = 22
        Me.LabelEx7.Text = "承認局・支店"
        Me.LabelEx7.Value = "承認局・支店"
        '
        'txtAnotherShopNm
        '
        Me.txtAnotherShopNm.AllowSpace = False
        Me.txtAnotherShopNm.BackColor = System.Drawing.Color.White
        Me.txtAnotherShopNm.BgColor = System.Drawing.Color.White
        Me.txtAnotherShopNm.CanCustomilze = True
        Me.txtAnotherShopNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtAnotherShopNm.Format = Nothing
        Me.txtAnotherShopNm.Group = CType(0, Short)
        Me.txtAnotherShopNm.GuideText = Nothing
        Me.txtAnotherShopNm.HighLightText = True
        Me.txtAnotherShopNm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAnotherShopNm.IsRequired = False
        Me.txtAnotherShopNm.LinkLabelControl = Nothing
        Me.txtAnotherShopNm.Location = New System.Drawing.Point(167, 94)
        Me.txtAnotherShopNm.MaxLength = 40
        Me.txtAnotherShopNm.Name = "txtAnotherShopNm"
        Me.txtAnotherShopNm.Size = New System.Drawing.Size(230, 19)
        Me.txtAnotherShopNm.TabIndex = 22
        Me.txtAnotherShopNm.Tag = ""
        Me.txtAnotherShopNm.Value = ""
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Group = CType(0, Short)
        Me.LabelEx12.GuideText = Nothing
        Me.LabelEx12.Location = New System.Drawing.Point(36, 97)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(103, 12)
        Me.LabelEx12.TabIndex = 21
        Me.LabelEx12.Text = "お客様の支店名等："
        Me.LabelEx12.Value = "お客様の支店名等："
        '
        'txtAcceptNo
        '
        Me.txtAcceptNo.AllowSpace = False
        Me.txtAcceptNo.BackColor = System.Drawing.Color.White
        Me.txtAcceptNo.BgColor = System.Drawing.Color.White
        Me.txtAcceptNo.CanCustomilze = True
        Me.txtAcceptNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtAcceptNo.Format = Nothing
        Me.txtAcceptNo.Group = CType(0, Short)
        Me.txtAcceptNo.GuideText = Nothing
        Me.txtAcceptNo.HighLightText = True
        Me.txtAcceptNo.IsRequired = False
        Me.txtAcceptNo.LinkLabelControl = Nothing
        Me.txtAcceptNo.Location = New System.Drawing.Point(224, 44)
        Me.txtAcceptNo.MaxLength = 10
        Me.txtAcceptNo.Name = "txtAcceptNo"
        Me.txtAcceptNo.Size = New System.Drawing.Size(66, 19)
        Me.txtAcceptNo.TabIndex = 19
        Me.txtAcceptNo.Tag = "9Aa"
        Me.txtAcceptNo.Value = ""
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Group = CType(0, Short)
        Me.LabelEx11.GuideText = Nothing
        Me.LabelEx11.Location = New System.Drawing.Point(165, 47)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx11.TabIndex = 19
        Me.LabelEx11.Text = "承認番号"
        Me.LabelEx11.Value = "承認番号"
        '
        'txtCustomerNo
        '
        Me.txtCustomerNo.AllowSpace = False
        Me.txtCustomerNo.BackColor = System.Drawing.Color.Yellow
        Me.txtCustomerNo.BgColor = System.Drawing.Color.Yellow
        Me.txtCustomerNo.CanCustomilze = True
        Me.txtCustomerNo.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCustomerNo.Format = Nothing
        Me.txtCustomerNo.Group = CType(0, Short)
        Me.txtCustomerNo.GuideText = Nothing
        Me.txtCustomerNo.HighLightText = True
        Me.txtCustomerNo.IsRequired = True
        Me.txtCustomerNo.LinkLabelControl = Nothing
        Me.txtCustomerNo.Location = New System.Drawing.Point(167, 19)
        Me.txtCustomerNo.MaxLength = 32
        Me.txtCustomerNo.Name = "txtCustomerNo"
        Me.txtCustomerNo.Size = New System.Drawing.Size(198, 19)
        Me.txtCustomerNo.TabIndex = 18
        Me.txtCustomerNo.Tag = "9Aa"
        Me.txtCustomerNo.Value = ""
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Group = CType(0, Short)
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(46, 47)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(93, 12)
        Me.LabelEx10.TabIndex = 19
        Me.LabelEx10.Text = "後納承認の設定："
        Me.LabelEx10.Value = "後納承認の設定："
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.Group = CType(0, Short)
        Me.LabelEx17.GuideText = Nothing
        Me.LabelEx17.Location = New System.Drawing.Point(403, 97)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(146, 12)
        Me.LabelEx17.TabIndex = 19
        Me.LabelEx17.Text = "（後納差出票に印字します。）"
        Me.LabelEx17.Value = "（後納差出票に印字します。）"
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Group = CType(0, Short)
        Me.LabelEx13.GuideText = Nothing
        Me.LabelEx13.Location = New System.Drawing.Point(371, 22)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(125, 12)
        Me.LabelEx13.TabIndex = 19
        Me.LabelEx13.Text = "（半角数字32文字以内）"
        Me.LabelEx13.Value = "（半角数字32文字以内）"
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Group = CType(0, Short)
        Me.LabelEx16.GuideText = Nothing
        Me.LabelEx16.Location = New System.Drawing.Point(70, 22)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(69, 12)
        Me.LabelEx16.TabIndex = 19
        Me.LabelEx16.Text = "お客様番号："
        Me.LabelEx16.Value = "お客様番号："
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Group = CType(0, Short)
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(604, 34)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(71, 12)
        Me.LabelEx2.TabIndex = 1
        Me.LabelEx2.Text = "別後納利用："
        Me.LabelEx2.Value = "別後納利用："
        Me.LabelEx2.Visible = False
        '
        'rdoNouhinKbn2
        '
        Me.rdoNouhinKbn2.AutoSize = True
        Me.rdoNouhinKbn2.CanCustomilze = True
        Me.rdoNouhinKbn2.Group = CType(0, Short)
        Me.rdoNouhinKbn2.GuideText = Nothing
        Me.rdoNouhinKbn2.Location = New System.Drawing.Point(893, 30)
        Me.rdoNouhinKbn2.Name = "rdoNouhinKbn2"
        Me.rdoNouhinKbn2.Size = New System.Drawing.Size(47, 16)
        Me.rdoNouhinKbn2.TabIndex = 13
        Me.rdoNouhinKbn2.Text = "後納"
        Me.rdoNouhinKbn2.UseVisualStyleBackColor = True
        Me.rdoNouhinKbn2.Value = False
        Me.rdoNouhinKbn2.Visible = False
        '
        'rdoNouhinKbn0
        '
        Me.rdoNouhinKbn0.AutoSize = True
        Me.rdoNouhinKbn0.CanCustomilze = True
        Me.rdoNouhinKbn0.Checked = True
        Me.rdoNouhinKbn0.Group = CType(0, Short)
        Me.rdoNouhinKbn0.GuideText = Nothing
        Me.rdoNouhinKbn0.Location = New System.Drawing.Point(687, 30)
        Me.rdoNouhinKbn0.Name = "rdoNouhinKbn0"
        Me.rdoNouhinKbn0.Size = New System.Drawing.Size(42, 16)
        Me.rdoNouhinKbn0.TabIndex = 11
        Me.rdoNouhinKbn0.TabStop = True
        Me.rdoNouhinKbn0.Text = "なし"
        Me.rdoNouhinKbn0.UseVisualStyleBackColor = True
        Me.rdoNouhinKbn0.Value = True
        Me.rdoNouhinKbn0.Visible = False
        '
        'rdoNouhinKbn1
        '
        Me.rdoNouhinKbn1.AutoSize = True
        Me.rdoNouhinKbn1.CanCustomilze = True
        Me.rdoNouhinKbn1.Group = CType(0, Short)
        Me.rdoNouhinKbn1.GuideText = Nothing
        Me.rdoNouhinKbn1.Location = New System.Drawing.Point(788, 30)
        Me.rdoNouhinKbn1.Name = "rdoNouhinKbn1"
        Me.rdoNouhinKbn1.Size = New System.Drawing.Size(47, 16)
        Me.rdoNouhinKbn1.TabIndex = 12
        Me.rdoNouhinKbn1.Text = "別納"
        Me.rdoNouhinKbn1.UseVisualStyleBackColor = True
        Me.rdoNouhinKbn1.Value = False
        Me.rdoNouhinKbn1.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.txtCalZip)
        Me.GroupBox2.Controls.Add(Me.LabelEx14)
        Me.GroupBox2.Controls.Add(Me.LabelEx6)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.btnCalZip)
        Me.GroupBox2.Controls.Add(Me.txtShopNm)
        Me.GroupBox2.Controls.Add(Me.Panel1)
        Me.GroupBox2.Controls.Add(Me.LabelEx3)
        Me.GroupBox2.Controls.Add(Me.LabelEx1)
        Me.GroupBox2.Controls.Add(Me.LabelEx5)
        Me.GroupBox2.Controls.Add(Me.LabelEx4)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(983, 47)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "出荷の方法"
        '
        'txtCalZip
        '
        Me.txtCalZip.BackColor = System.Drawing.Color.Yellow
        Me.txtCalZip.BgColor = System.Drawing.Color.Yellow
        Me.txtCalZip.CanCustomilze = True
        Me.txtCalZip.FocusColor = System.Drawing.Color.LightBlue
        Me.txtCalZip.Group = CType(0, Short)
        Me.txtCalZip.GuideText = Nothing
        Me.txtCalZip.HighLightText = True
        Me.txtCalZip.IsRequired = True
        Me.txtCalZip.Location = New System.Drawing.Point(203, 49)
        Me.txtCalZip.Mask = "000-0000"
        Me.txtCalZip.Name = "txtCalZip"
        Me.txtCalZip.Size = New System.Drawing.Size(68, 19)
        Me.txtCalZip.TabIndex = 4
        Me.txtCalZip.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.txtCalZip.Value = "___-____"
        Me.txtCalZip.Visible = False
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.Group = CType(0, Short)
        Me.LabelEx14.GuideText = Nothing
        Me.LabelEx14.Location = New System.Drawing.Point(117, 20)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(69, 12)
        Me.LabelEx14.TabIndex = 36
        Me.LabelEx14.Text = "発送の方法："
        Me.LabelEx14.Value = "発送の方法："
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Group = CType(0, Short)
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(383, 127)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(312, 12)
        Me.LabelEx6.TabIndex = 35
        Me.LabelEx6.Text = "（「しない」を選択した場合でも、代引の引換金等は計算します。）"
        Me.LabelEx6.Value = "（「しない」を選択した場合でも、代引の引換金等は計算します。）"
        Me.LabelEx6.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdoUnchinPrintKbn1)
        Me.Panel2.Controls.Add(Me.rdoUnchinPrintKbn0)
        Me.Panel2.Location = New System.Drawing.Point(203, 117)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(174, 30)
        Me.Panel2.TabIndex = 7
        Me.Panel2.Visible = False
        '
        'rdoUnchinPrintKbn1
        '
        Me.rdoUnchinPrintKbn1.AutoSize = True
        Me.rdoUnchinPrintKbn1.CanCustomilze = True
        Me.rdoUnchinPrintKbn1.Checked = True
        Me.rdoUnchinPrintKbn1.Group = CType(0, Short)
        Me.rdoUnchinPrintKbn1.GuideText = Nothing
        Me.rdoUnchinPrintKbn1.Location = New System.Drawing.Point(10, 10)
        Me.rdoUnchinPrintKbn1.Name = "rdoUnchinPrintKbn1"
        Me.rdoUnchinPrintKbn1.Size = New System.Drawing.Size(42, 16)
        Me.rdoUnchinPrintKbn1.TabIndex = 8
        Me.rdoUnchinPrintKbn1.TabStop = True
        Me.rdoUnchinPrintKbn1.Text = "する"
        Me.rdoUnchinPrintKbn1.UseVisualStyleBackColor = True
        Me.rdoUnchinPrintKbn1.Value = True
        '
        'rdoUnchinPrintKbn0
        '
        Me.rdoUnchinPrintKbn0.AutoSize = True
        Me.rdoUnchinPrintKbn0.CanCustomilze = True
        Me.rdoUnchinPrintKbn0.Group = CType(0, Short)
        Me.rdoUnchinPrintKbn0.GuideText = Nothing
        Me.rdoUnchinPrintKbn0.Location = New System.Drawing.Point(103, 10)
        Me.rdoUnchinPrintKbn0.Name = "rdoUnchinPrintKbn0"
        Me.rdoUnchinPrintKbn0.Size = New System.Drawing.Size(52, 16)
        Me.rdoUnchinPrintKbn0.TabIndex = 9
        Me.rdoUnchinPrintKbn0.Text = "しない"
        Me.rdoUnchinPrintKbn0.UseVisualStyleBackColor = True
        Me.rdoUnchinPrintKbn0.Value = False
        '
        'btnCalZip
        '
        Me.btnCalZip.Assembly = ""
        Me.btnCalZip.CanCustomilze = True
        Me.btnCalZip.Group = CType(0, Short)
        Me.btnCalZip.GuideText = Nothing
        Me.btnCalZip.Location = New System.Drawing.Point(277, 47)
        Me.btnCalZip.Method = ""
        Me.btnCalZip.Name = "btnCalZip"
        Me.btnCalZip.Parameter = ""
        Me.btnCalZip.Size = New System.Drawing.Size(104, 23)
        Me.btnCalZip.TabIndex = 33
        Me.btnCalZip.TabStop = False
        Me.btnCalZip.Text = "担当支店検索"
        Me.btnCalZip.UseVisualStyleBackColor = True
        Me.btnCalZip.Value = Nothing
        Me.btnCalZip.Visible = False
        '
        'txtShopNm
        '
        Me.txtShopNm.AllowSpace = False
        Me.txtShopNm.BackColor = System.Drawing.Color.White
        Me.txtShopNm.BgColor = System.Drawing.Color.White
        Me.txtShopNm.CanCustomilze = True
        Me.txtShopNm.FocusColor = System.Drawing.Color.LightBlue
        Me.txtShopNm.Format = Nothing
        Me.txtShopNm.Group = CType(0, Short)
        Me.txtShopNm.GuideText = Nothing
        Me.txtShopNm.HighLightText = True
        Me.txtShopNm.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtShopNm.IsRequired = False
        Me.txtShopNm.LinkLabelControl = Nothing
        Me.txtShopNm.Location = New System.Drawing.Point(203, 97)
        Me.txtShopNm.MaxLength = 50
        Me.txtShopNm.Name = "txtShopNm"
        Me.txtShopNm.Size = New System.Drawing.Size(206, 19)
        Me.txtShopNm.TabIndex = 6
        Me.txtShopNm.Value = ""
        Me.txtShopNm.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoHassoKbn1)
        Me.Panel1.Controls.Add(Me.rdoHassoKbn2)
        Me.Panel1.Location = New System.Drawing.Point(203, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(275, 30)
        Me.Panel1.TabIndex = 0
        '
        'rdoHassoKbn1
        '
        Me.rdoHassoKbn1.AutoSize = True
        Me.rdoHassoKbn1.CanCustomilze = True
        Me.rdoHassoKbn1.Checked = True
        Me.rdoHassoKbn1.Group = CType(0, Short)
        Me.rdoHassoKbn1.GuideText = Nothing
        Me.rdoHassoKbn1.Location = New System.Drawing.Point(10, 10)
        Me.rdoHassoKbn1.Name = "rdoHassoKbn1"
        Me.rdoHassoKbn1.Size = New System.Drawing.Size(47, 16)
        Me.rdoHassoKbn1.TabIndex = 1
        Me.rdoHassoKbn1.TabStop = True
        Me.rdoHassoKbn1.Text = "集荷"
        Me.rdoHassoKbn1.UseVisualStyleBackColor = True
        Me.rdoHassoKbn1.Value = True
        '
        'rdoHassoKbn2
        '
        Me.rdoHassoKbn2.AutoSize = True
        Me.rdoHassoKbn2.CanCustomilze = True
        Me.rdoHassoKbn2.Group = CType(0, Short)
        Me.rdoHassoKbn2.GuideText = Nothing
        Me.rdoHassoKbn2.Location = New System.Drawing.Point(103, 10)
        Me.rdoHassoKbn2.Name = "rdoHassoKbn2"
        Me.rdoHassoKbn2.Size = New System.Drawing.Size(47, 16)
        Me.rdoHassoKbn2.TabIndex = 2
        Me.rdoHassoKbn2.Text = "持込"
        Me.rdoHassoKbn2.UseVisualStyleBackColor = True
        Me.rdoHassoKbn2.Value = False
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Group = CType(0, Short)
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(201, 72)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(252, 12)
        Me.LabelEx3.TabIndex = 30
        Me.LabelEx3.Text = "※設定した郵便番号から配送料金の計算をします。"
        Me.LabelEx3.Value = "※設定した郵便番号から配送料金の計算をします。"
        Me.LabelEx3.Visible = False
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Group = CType(0, Short)
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(73, 127)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(113, 12)
        Me.LabelEx1.TabIndex = 29
        Me.LabelEx1.Text = "配送料金計算・印字："
        Me.LabelEx1.Value = "配送料金計算・印字："
        Me.LabelEx1.Visible = False
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Group = CType(0, Short)
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(127, 100)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(59, 12)
        Me.LabelEx5.TabIndex = 23
        Me.LabelEx5.Text = "担当支店："
        Me.LabelEx5.Value = "担当支店："
        Me.LabelEx5.Visible = False
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Group = CType(0, Short)
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(67, 54)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(119, 12)
        Me.LabelEx4.TabIndex = 21
        Me.LabelEx4.Text = "料金計算用郵便番号："
        Me.LabelEx4.Value = "料金計算用郵便番号："
        Me.LabelEx4.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.GroupBox1)
        Me.GroupBox4.Controls.Add(Me.GroupBox2)
        Me.GroupBox4.Location = New System.Drawing.Point(-2, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1013, 505)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Group = CType(0, Short)
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(5, 646)
        Me.btnCancel.Method = ""
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Parameter = ""
        Me.btnCancel.Size = New System.Drawing.Size(75, 31)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        Me.btnCancel.UseVisualStyleBackColor = True
        Me.btnCancel.Value = Nothing
        '
        'btnSubmit
        '
        Me.btnSubmit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSubmit.Assembly = ""
        Me.btnSubmit.CanCustomilze = True
        Me.btnSubmit.Group = CType(0, Short)
        Me.btnSubmit.GuideText = Nothing
        Me.btnSubmit.Location = New System.Drawing.Point(936, 646)
        Me.btnSubmit.Method = ""
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Parameter = ""
        Me.btnSubmit.Size = New System.Drawing.Size(75, 31)
        Me.btnSubmit.TabIndex = 23
        Me.btnSubmit.Text = "適用"
        Me.btnSubmit.UseVisualStyleBackColor = True
        Me.btnSubmit.Value = Nothing
        '
        'GroupName
        '
        Me.GroupName.AutoSize = True
        Me.GroupName.Location = New System.Drawing.Point(70, 61)
        Me.GroupName.Name = "GroupName"
        Me.GroupName.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.GroupName.Size = New System.Drawing.Size(80, 15)
        Me.GroupName.TabIndex = 12
        Me.GroupName.Text = "Login_group_id"
        '
        'Member
        '
        Me.Member.AutoSize = True
        Me.Member.Location = New System.Drawing.Point(71, 40)
        Me.Member.Name = "Member"
        Me.Member.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Member.Size = New System.Drawing.Size(88, 15)
        Me.Member.TabIndex = 13
        Me.Member.Text = "Com_member_id"
        '
        'UserID
        '
        Me.UserID.AutoSize = True
        Me.UserID.Location = New System.Drawing.Point(70, 81)
        Me.UserID.Name = "UserID"
        Me.UserID.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.UserID.Size = New System.Drawing.Size(74, 15)
        Me.UserID.TabIndex = 14
        Me.UserID.Text = "Login_user_id"
        '
        'lblLOGIN_USER_NM
        '
        Me.lblLOGIN_USER_NM.AutoSize = True
        Me.lblLOGIN_USER_NM.Location = New System.Drawing.Point(118, 113)
        Me.lblLOGIN_USER_NM.Name = "lblLOGIN_USER_NM"
        Me.lblLOGIN_USER_NM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblLOGIN_USER_NM.Size = New System.Drawing.Size(80, 15)
        Me.lblLOGIN_USER_NM.TabIndex = 24
        Me.lblLOGIN_USER_NM.Text = "Login_user_nm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label14.Size = New System.Drawing.Size(102, 15)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "ログインユーザー名："
        '
        'Frm420107M25P01V02
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 689)
        Me.Controls.Add(Me.lblLOGIN_USER_NM)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.UserID)
        Me.Controls.Add(Me.lblUserNM)
        Me.Controls.Add(Me.Member)
        Me.Controls.Add(Me.lblMemberID)
        Me.Controls.Add(Me.GroupName)
        Me.Controls.Add(Me.lblGroup)
        Me.Controls.Add(Me.lblPGNM)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M25P01V02"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.LabelEx19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAcceptName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnotherShopNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAcceptNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCustomerNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LabelEx14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.btnCalZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShopNm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblUserNM As System.Windows.Forms.Label
    Friend WithEvents lblMemberID As System.Windows.Forms.Label
    Friend WithEvents lblGroup As System.Windows.Forms.Label
    Friend WithEvents lblPGNM As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancel As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents btnSubmit As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents GroupName As System.Windows.Forms.Label
    Friend WithEvents Member As System.Windows.Forms.Label
    Friend WithEvents UserID As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelEx2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents rdoNouhinKbn2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoNouhinKbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoNouhinKbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents lblLOGIN_USER_NM As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LabelEx5 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx4 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents lblOKYAKUSAMA_KANRI_NO As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtAnotherShopNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx12 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtAcceptNo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx11 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtCustomerNo As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx10 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx17 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx13 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx16 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkDT_PRINT_ORDER_NO_KBN As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents rdoDT_USE_KBN_1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoDT_USE_KBN_0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents txtDT_CM_DATA As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx19 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx18 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx21 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents btnCalZip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton
    Friend WithEvents txtShopNm As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoHassoKbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoHassoKbn2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents LabelEx7 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents LabelEx6 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rdoUnchinPrintKbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoUnchinPrintKbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents LabelEx9 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents chkAnotherShopKbn As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.CheckBoxEx
    Friend WithEvents LabelEx8 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtAcceptName As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText
    Friend WithEvents LabelEx14 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents txtCalZip As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.MaskedEditText
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoSpecalUnchinKbn3 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents LabelEx15 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx
    Friend WithEvents rdoSpecalUnchinKbn2 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoSpecalUnchinKbn1 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
    Friend WithEvents rdoSpecalUnchinKbn0 As jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx
End Class
