Partial Class CodSettingsForm
    Inherits jp.pelrora.LabelPrintClient.Z01I01V01.Forms.BaseSubForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblUserNM = New System.Windows.Forms.Label()
        Me.lblMemberID = New System.Windows.Forms.Label()
        Me.lblGroup = New System.Windows.Forms.Label()
        Me.lblPGNM = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.rdoSOKINKBN_01 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoSOKINKBN_02 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.txtKANYUSYA_KN1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.LabelEx20 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx22 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtBANK_ACCOUNT = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx18 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cmbBANK_ACCOUNT_SBT = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx19 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx17 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cmbKINYUKIKAN_SBT = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtKINYUKIKAN_CD = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtSHITEN_NM = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx23 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtKINYUKIKAN_NM = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtSHITEN_CD = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx14 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtKANYUSYA_KN2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx21 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtKANYUSYA_NM = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx13 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.cmbMatomeUse = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.LabelEx12 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.cmbTax_rate_kbn = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.lblShohizeiTyushaku = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rdoTAX_KBN_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoTAX_KBN_0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.rdoTAX_CALC_KBN_0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoTAX_CALC_KBN_1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoTAX_CALC_KBN_3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoTAX_CALC_KBN_2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.LabelEx1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LabelEx15 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtSOGO_ACCOUNT3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbDAIBIKI_SOKIN_KBN = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.DropDown()
        Me.txtSOGO_ACCOUNT2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx8 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtSOGO_ACCOUNT1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx9 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx5 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtFURIKAE_ACCOUNT3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.txtFURIKAE_ACCOUNT2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx7 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.txtFURIKAE_ACCOUNT1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.EditText()
        Me.LabelEx6 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx4 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.rdoMatomeTaxCalcKbn0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoMatomeTaxCalcKbn2 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoMatomeTaxCalcKbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoMatomeTaxCalcKbn3 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.rdoMatomeUse1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoMatomeUse0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.lblMatomeUse = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rdoMatomeTaxKbn1 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.rdoMatomeTaxKbn0 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.RadioButtonEx()
        Me.LabelEx11 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx10 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.LabelEx16 = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.LabelEx()
        Me.btnCancel = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.btnSubmit = New jp.pelrora.LabelPrintClient.Z01I01V01.Controls.FunctionButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupName = New System.Windows.Forms.Label()
        Me.Member = New System.Windows.Forms.Label()
        Me.UserID = New System.Windows.Forms.Label()
        Me.lblLOGIN_USER_NM = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.txtKANYUSYA_KN1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.LabelEx20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBANK_ACCOUNT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKINYUKIKAN_CD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSHITEN_NM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKINYUKIKAN_NM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSHITEN_CD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKANYUSYA_KN2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtKANYUSYA_NM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.lblShohizeiTyushaku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSOGO_ACCOUNT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSOGO_ACCOUNT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSOGO_ACCOUNT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFURIKAE_ACCOUNT3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFURIKAE_ACCOUNT2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFURIKAE_ACCOUNT1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.lblMatomeUse, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LabelEx16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUserNM
        '
        Me.lblUserNM.AutoSize = True
        Me.lblUserNM.Location = New System.Drawing.Point(22, 81)
        Me.lblUserNM.Name = "lblUserNM"
        Me.lblUserNM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblUserNM.Size = New System.Drawing.Size(54, 15)
        Me.lblUserNM.TabIndex = 14
        Me.lblUserNM.Text = "ユーザー："
        '
        'lblMemberID
        '
        Me.lblMemberID.AutoSize = True
        Me.lblMemberID.Location = New System.Drawing.Point(22, 40)
        Me.lblMemberID.Name = "lblMemberID"
        Me.lblMemberID.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblMemberID.Size = New System.Drawing.Size(49, 15)
        Me.lblMemberID.TabIndex = 13
        Me.lblMemberID.Text = "会員ID："
        '
        'lblGroup
        '
        Me.lblGroup.AutoSize = True
        Me.lblGroup.Location = New System.Drawing.Point(22, 61)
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
        Me.lblPGNM.Size = New System.Drawing.Size(195, 24)
        Me.lblPGNM.TabIndex = 11
        Me.lblPGNM.Text = FORM_NM
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Panel7)
        Me.GroupBox1.Controls.Add(Me.txtKANYUSYA_KN1)
        Me.GroupBox1.Controls.Add(Me.GroupBox6)
        Me.GroupBox1.Controls.Add(Me.LabelEx14)
        Me.GroupBox1.Controls.Add(Me.txtKANYUSYA_KN2)
        Me.GroupBox1.Controls.Add(Me.LabelEx21)
        Me.GroupBox1.Controls.Add(Me.txtKANYUSYA_NM)
        Me.GroupBox1.Controls.Add(Me.LabelEx13)
        Me.GroupBox1.Controls.Add(Me.cmbMatomeUse)
        Me.GroupBox1.Controls.Add(Me.LabelEx12)
        Me.GroupBox1.Controls.Add(Me.GroupBox5)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 135)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 505)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "代金引換の設定"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(25, 455)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(461, 12)
        Me.Label5.TabIndex = 107
        Me.Label5.Text = "【総合口座番号記載例】(キャッシュカード又は通帳に記載されている記号番号をご確認ください。)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(20, 475)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(514, 24)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = " ＜再発行無しの場合の口座番号記載例＞" & Global.Microsoft.VisualBasic.ChrW(12288) & "12345-12345678    ⇒「C/D再発行」欄は｢0｣にしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " ＜再発行有りの場合の口座番号記載例＞" & Global.Microsoft.VisualBasic.ChrW(12288) & "12345-1-12345678 ⇒「C/D再発行」欄は｢1｣にしてください。"
        '
        'Panel7
        '
        Me.Panel7.Controls.Add(Me.rdoSOKINKBN_01)
        Me.Panel7.Controls.Add(Me.rdoSOKINKBN_02)
        Me.Panel7.Location = New System.Drawing.Point(160, 284)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(276, 30)
        Me.Panel7.TabIndex = 5
        '
        'rdoSOKINKBN_01
        '
        Me.rdoSOKINKBN_01.AutoSize = True
        Me.rdoSOKINKBN_01.CanCustomilze = True
        Me.rdoSOKINKBN_01.Checked = True
        Me.rdoSOKINKBN_01.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoSOKINKBN_01.GuideText = Nothing
        Me.rdoSOKINKBN_01.Location = New System.Drawing.Point(17, 10)
        Me.rdoSOKINKBN_01.Name = "rdoSOKINKBN_01"
        Me.rdoSOKINKBN_01.Size = New System.Drawing.Size(80, 16)
        Me.rdoSOKINKBN_01.TabIndex = 1
        Me.rdoSOKINKBN_01.TabStop = True
        Me.rdoSOKINKBN_01.Text = "ゆうちょ銀行"
        Me.rdoSOKINKBN_01.UseVisualStyleBackColor = True
        Me.rdoSOKINKBN_01.Value = True
        '
        'rdoSOKINKBN_02
        '
        Me.rdoSOKINKBN_02.AutoSize = True
        Me.rdoSOKINKBN_02.CanCustomilze = True
        Me.rdoSOKINKBN_02.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoSOKINKBN_02.GuideText = Nothing
        Me.rdoSOKINKBN_02.Location = New System.Drawing.Point(141, 10)
        Me.rdoSOKINKBN_02.Name = "rdoSOKINKBN_02"
        Me.rdoSOKINKBN_02.Size = New System.Drawing.Size(104, 16)
        Me.rdoSOKINKBN_02.TabIndex = 2
        Me.rdoSOKINKBN_02.Text = "ゆうちょ銀行以外"
        Me.rdoSOKINKBN_02.UseVisualStyleBackColor = True
        Me.rdoSOKINKBN_02.Value = False
        '
        'txtKANYUSYA_KN1
        '
        Me.txtKANYUSYA_KN1.AllowSpace = False
        Me.txtKANYUSYA_KN1.BackColor = System.Drawing.Color.White
        Me.txtKANYUSYA_KN1.BgColor = System.Drawing.Color.White
        Me.txtKANYUSYA_KN1.CanCustomilze = True
        Me.txtKANYUSYA_KN1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKANYUSYA_KN1.Format = Nothing
        Me.txtKANYUSYA_KN1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKANYUSYA_KN1.GuideText = Nothing
        Me.txtKANYUSYA_KN1.HighLightText = True
        Me.txtKANYUSYA_KN1.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKANYUSYA_KN1.IsRequired = False
        Me.txtKANYUSYA_KN1.LinkLabelControl = Nothing
        Me.txtKANYUSYA_KN1.Location = New System.Drawing.Point(122, 232)
        Me.txtKANYUSYA_KN1.MaxLength = 15
        Me.txtKANYUSYA_KN1.Name = "txtKANYUSYA_KN1"
        Me.txtKANYUSYA_KN1.Size = New System.Drawing.Size(199, 19)
        Me.txtKANYUSYA_KN1.TabIndex = 3
        Me.txtKANYUSYA_KN1.Value = ""
        '
        'GroupBox6
        '
        Me.GroupBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox6.Controls.Add(Me.Panel6)
        Me.GroupBox6.Location = New System.Drawing.Point(385, 331)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(609, 115)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "ゆうちょ銀行以外"
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.LabelEx20)
        Me.Panel6.Controls.Add(Me.LabelEx22)
        Me.Panel6.Controls.Add(Me.txtBANK_ACCOUNT)
        Me.Panel6.Controls.Add(Me.LabelEx18)
        Me.Panel6.Controls.Add(Me.cmbBANK_ACCOUNT_SBT)
        Me.Panel6.Controls.Add(Me.LabelEx3)
        Me.Panel6.Controls.Add(Me.LabelEx19)
        Me.Panel6.Controls.Add(Me.LabelEx17)
        Me.Panel6.Controls.Add(Me.cmbKINYUKIKAN_SBT)
        Me.Panel6.Controls.Add(Me.txtKINYUKIKAN_CD)
        Me.Panel6.Controls.Add(Me.txtSHITEN_NM)
        Me.Panel6.Controls.Add(Me.LabelEx23)
        Me.Panel6.Controls.Add(Me.txtKINYUKIKAN_NM)
        Me.Panel6.Controls.Add(Me.txtSHITEN_CD)
        Me.Panel6.Location = New System.Drawing.Point(3, 16)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(580, 86)
        Me.Panel6.TabIndex = 90
        '
        'LabelEx20
        '
        Me.LabelEx20.AutoSize = True
        Me.LabelEx20.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx20.GuideText = Nothing
        Me.LabelEx20.Location = New System.Drawing.Point(346, 61)
        Me.LabelEx20.Name = "LabelEx20"
        Me.LabelEx20.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx20.TabIndex = 52
        Me.LabelEx20.Text = "口座番号"
        Me.LabelEx20.Value = "口座番号"
        '
        'LabelEx22
        '
        Me.LabelEx22.AutoSize = True
        Me.LabelEx22.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx22.GuideText = Nothing
        Me.LabelEx22.Location = New System.Drawing.Point(198, 35)
        Me.LabelEx22.Name = "LabelEx22"
        Me.LabelEx22.Size = New System.Drawing.Size(41, 12)
        Me.LabelEx22.TabIndex = 48
        Me.LabelEx22.Text = "支店名"
        Me.LabelEx22.Value = "支店名"
        '
        'txtBANK_ACCOUNT
        '
        Me.txtBANK_ACCOUNT.AllowSpace = False
        Me.txtBANK_ACCOUNT.BackColor = System.Drawing.Color.White
        Me.txtBANK_ACCOUNT.BgColor = System.Drawing.Color.White
        Me.txtBANK_ACCOUNT.CanCustomilze = True
        Me.txtBANK_ACCOUNT.FocusColor = System.Drawing.Color.LightBlue
        Me.txtBANK_ACCOUNT.Format = ""
        Me.txtBANK_ACCOUNT.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtBANK_ACCOUNT.GuideText = Nothing
        Me.txtBANK_ACCOUNT.HighLightText = True
        Me.txtBANK_ACCOUNT.IsRequired = False
        Me.txtBANK_ACCOUNT.LinkLabelControl = Nothing
        Me.txtBANK_ACCOUNT.Location = New System.Drawing.Point(416, 58)
        Me.txtBANK_ACCOUNT.MaxLength = 7
        Me.txtBANK_ACCOUNT.Name = "txtBANK_ACCOUNT"
        Me.txtBANK_ACCOUNT.Size = New System.Drawing.Size(58, 19)
        Me.txtBANK_ACCOUNT.TabIndex = 25
        Me.txtBANK_ACCOUNT.Tag = "9"
        Me.txtBANK_ACCOUNT.Value = ""
        '
        'LabelEx18
        '
        Me.LabelEx18.AutoSize = True
        Me.LabelEx18.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx18.GuideText = Nothing
        Me.LabelEx18.Location = New System.Drawing.Point(6, 11)
        Me.LabelEx18.Name = "LabelEx18"
        Me.LabelEx18.Size = New System.Drawing.Size(80, 12)
        Me.LabelEx18.TabIndex = 36
        Me.LabelEx18.Text = "金融機関コード"
        Me.LabelEx18.Value = "金融機関コード"
        '
        'cmbBANK_ACCOUNT_SBT
        '
        Me.cmbBANK_ACCOUNT_SBT.BackColor = System.Drawing.Color.White
        Me.cmbBANK_ACCOUNT_SBT.BgColor = System.Drawing.Color.White
        Me.cmbBANK_ACCOUNT_SBT.CanCustomilze = True
        Me.cmbBANK_ACCOUNT_SBT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBANK_ACCOUNT_SBT.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbBANK_ACCOUNT_SBT.FormattingEnabled = True
        Me.cmbBANK_ACCOUNT_SBT.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbBANK_ACCOUNT_SBT.GuideText = ""
        Me.cmbBANK_ACCOUNT_SBT.IsRequired = False
        Me.cmbBANK_ACCOUNT_SBT.KBN_NAME = "口座種別"
        Me.cmbBANK_ACCOUNT_SBT.Location = New System.Drawing.Point(274, 56)
        Me.cmbBANK_ACCOUNT_SBT.Name = "cmbBANK_ACCOUNT_SBT"
        Me.cmbBANK_ACCOUNT_SBT.Size = New System.Drawing.Size(50, 20)
        Me.cmbBANK_ACCOUNT_SBT.TabIndex = 24
        Me.cmbBANK_ACCOUNT_SBT.Value = ""
        '
        'LabelEx3
        '
        Me.LabelEx3.AutoSize = True
        Me.LabelEx3.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx3.GuideText = Nothing
        Me.LabelEx3.Location = New System.Drawing.Point(6, 35)
        Me.LabelEx3.Name = "LabelEx3"
        Me.LabelEx3.Size = New System.Drawing.Size(56, 12)
        Me.LabelEx3.TabIndex = 37
        Me.LabelEx3.Text = "支店コード"
        Me.LabelEx3.Value = "支店コード"
        '
        'LabelEx19
        '
        Me.LabelEx19.AutoSize = True
        Me.LabelEx19.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx19.GuideText = Nothing
        Me.LabelEx19.Location = New System.Drawing.Point(198, 60)
        Me.LabelEx19.Name = "LabelEx19"
        Me.LabelEx19.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx19.TabIndex = 49
        Me.LabelEx19.Text = "口座種別"
        Me.LabelEx19.Value = "口座種別"
        '
        'LabelEx17
        '
        Me.LabelEx17.AutoSize = True
        Me.LabelEx17.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx17.GuideText = Nothing
        Me.LabelEx17.Location = New System.Drawing.Point(6, 60)
        Me.LabelEx17.Name = "LabelEx17"
        Me.LabelEx17.Size = New System.Drawing.Size(77, 12)
        Me.LabelEx17.TabIndex = 38
        Me.LabelEx17.Text = "金融機関種別"
        Me.LabelEx17.Value = "金融機関種別"
        '
        'cmbKINYUKIKAN_SBT
        '
        Me.cmbKINYUKIKAN_SBT.BackColor = System.Drawing.Color.White
        Me.cmbKINYUKIKAN_SBT.BgColor = System.Drawing.Color.White
        Me.cmbKINYUKIKAN_SBT.CanCustomilze = True
        Me.cmbKINYUKIKAN_SBT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbKINYUKIKAN_SBT.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbKINYUKIKAN_SBT.FormattingEnabled = True
        Me.cmbKINYUKIKAN_SBT.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbKINYUKIKAN_SBT.GuideText = ""
        Me.cmbKINYUKIKAN_SBT.IsRequired = False
        Me.cmbKINYUKIKAN_SBT.KBN_NAME = "金融機関種別"
        Me.cmbKINYUKIKAN_SBT.Location = New System.Drawing.Point(103, 56)
        Me.cmbKINYUKIKAN_SBT.Name = "cmbKINYUKIKAN_SBT"
        Me.cmbKINYUKIKAN_SBT.Size = New System.Drawing.Size(60, 20)
        Me.cmbKINYUKIKAN_SBT.TabIndex = 23
        Me.cmbKINYUKIKAN_SBT.Value = ""
        '
        'txtKINYUKIKAN_CD
        '
        Me.txtKINYUKIKAN_CD.AllowSpace = False
        Me.txtKINYUKIKAN_CD.BackColor = System.Drawing.Color.White
        Me.txtKINYUKIKAN_CD.BgColor = System.Drawing.Color.White
        Me.txtKINYUKIKAN_CD.CanCustomilze = True
        Me.txtKINYUKIKAN_CD.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKINYUKIKAN_CD.Format = ""
        Me.txtKINYUKIKAN_CD.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKINYUKIKAN_CD.GuideText = Nothing
        Me.txtKINYUKIKAN_CD.HighLightText = True
        Me.txtKINYUKIKAN_CD.IsRequired = False
        Me.txtKINYUKIKAN_CD.LinkLabelControl = Nothing
        Me.txtKINYUKIKAN_CD.Location = New System.Drawing.Point(103, 8)
        Me.txtKINYUKIKAN_CD.MaxLength = 4
        Me.txtKINYUKIKAN_CD.Name = "txtKINYUKIKAN_CD"
        Me.txtKINYUKIKAN_CD.Size = New System.Drawing.Size(38, 19)
        Me.txtKINYUKIKAN_CD.TabIndex = 19
        Me.txtKINYUKIKAN_CD.Tag = "9"
        Me.txtKINYUKIKAN_CD.Value = ""
        '
        'txtSHITEN_NM
        '
        Me.txtSHITEN_NM.AllowSpace = False
        Me.txtSHITEN_NM.BackColor = System.Drawing.Color.White
        Me.txtSHITEN_NM.BgColor = System.Drawing.Color.White
        Me.txtSHITEN_NM.CanCustomilze = True
        Me.txtSHITEN_NM.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSHITEN_NM.Format = Nothing
        Me.txtSHITEN_NM.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSHITEN_NM.GuideText = Nothing
        Me.txtSHITEN_NM.HighLightText = True
        Me.txtSHITEN_NM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSHITEN_NM.IsRequired = False
        Me.txtSHITEN_NM.LinkLabelControl = Nothing
        Me.txtSHITEN_NM.Location = New System.Drawing.Point(274, 32)
        Me.txtSHITEN_NM.MaxLength = 40
        Me.txtSHITEN_NM.Name = "txtSHITEN_NM"
        Me.txtSHITEN_NM.Size = New System.Drawing.Size(200, 19)
        Me.txtSHITEN_NM.TabIndex = 22
        Me.txtSHITEN_NM.Value = ""
        '
        'LabelEx23
        '
        Me.LabelEx23.AutoSize = True
        Me.LabelEx23.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx23.GuideText = Nothing
        Me.LabelEx23.Location = New System.Drawing.Point(198, 11)
        Me.LabelEx23.Name = "LabelEx23"
        Me.LabelEx23.Size = New System.Drawing.Size(65, 12)
        Me.LabelEx23.TabIndex = 45
        Me.LabelEx23.Text = "金融機関名"
        Me.LabelEx23.Value = "金融機関名"
        '
        'txtKINYUKIKAN_NM
        '
        Me.txtKINYUKIKAN_NM.AllowSpace = False
        Me.txtKINYUKIKAN_NM.BackColor = System.Drawing.Color.White
        Me.txtKINYUKIKAN_NM.BgColor = System.Drawing.Color.White
        Me.txtKINYUKIKAN_NM.CanCustomilze = True
        Me.txtKINYUKIKAN_NM.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKINYUKIKAN_NM.Format = Nothing
        Me.txtKINYUKIKAN_NM.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKINYUKIKAN_NM.GuideText = Nothing
        Me.txtKINYUKIKAN_NM.HighLightText = True
        Me.txtKINYUKIKAN_NM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKINYUKIKAN_NM.IsRequired = False
        Me.txtKINYUKIKAN_NM.LinkLabelControl = Nothing
        Me.txtKINYUKIKAN_NM.Location = New System.Drawing.Point(274, 8)
        Me.txtKINYUKIKAN_NM.MaxLength = 40
        Me.txtKINYUKIKAN_NM.Name = "txtKINYUKIKAN_NM"
        Me.txtKINYUKIKAN_NM.Size = New System.Drawing.Size(200, 19)
        Me.txtKINYUKIKAN_NM.TabIndex = 20
        Me.txtKINYUKIKAN_NM.Value = ""
        '
        'txtSHITEN_CD
        '
        Me.txtSHITEN_CD.AllowSpace = False
        Me.txtSHITEN_CD.BackColor = System.Drawing.Color.White
        Me.txtSHITEN_CD.BgColor = System.Drawing.Color.White
        Me.txtSHITEN_CD.CanCustomilze = True
        Me.txtSHITEN_CD.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSHITEN_CD.Format = ""
        Me.txtSHITEN_CD.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSHITEN_CD.GuideText = Nothing
        Me.txtSHITEN_CD.HighLightText = True
        Me.txtSHITEN_CD.IsRequired = False
        Me.txtSHITEN_CD.LinkLabelControl = Nothing
        Me.txtSHITEN_CD.Location = New System.Drawing.Point(103, 32)
        Me.txtSHITEN_CD.MaxLength = 3
        Me.txtSHITEN_CD.Name = "txtSHITEN_CD"
        Me.txtSHITEN_CD.Size = New System.Drawing.Size(28, 19)
        Me.txtSHITEN_CD.TabIndex = 21
        Me.txtSHITEN_CD.Tag = "9"
        Me.txtSHITEN_CD.Value = ""
        '
        'LabelEx14
        '
        Me.LabelEx14.AutoSize = True
        Me.LabelEx14.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx14.GuideText = Nothing
        Me.LabelEx14.Location = New System.Drawing.Point(21, 293)
        Me.LabelEx14.Name = "LabelEx14"
        Me.LabelEx14.Size = New System.Drawing.Size(41, 12)
        Me.LabelEx14.TabIndex = 64
        Me.LabelEx14.Text = "送金先"
        Me.LabelEx14.Value = "送金先"
        '
        'txtKANYUSYA_KN2
        '
        Me.txtKANYUSYA_KN2.AllowSpace = False
        Me.txtKANYUSYA_KN2.BackColor = System.Drawing.Color.White
        Me.txtKANYUSYA_KN2.BgColor = System.Drawing.Color.White
        Me.txtKANYUSYA_KN2.CanCustomilze = True
        Me.txtKANYUSYA_KN2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKANYUSYA_KN2.Format = Nothing
        Me.txtKANYUSYA_KN2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKANYUSYA_KN2.GuideText = Nothing
        Me.txtKANYUSYA_KN2.HighLightText = True
        Me.txtKANYUSYA_KN2.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKANYUSYA_KN2.IsRequired = False
        Me.txtKANYUSYA_KN2.LinkLabelControl = Nothing
        Me.txtKANYUSYA_KN2.Location = New System.Drawing.Point(122, 257)
        Me.txtKANYUSYA_KN2.MaxLength = 15
        Me.txtKANYUSYA_KN2.Name = "txtKANYUSYA_KN2"
        Me.txtKANYUSYA_KN2.Size = New System.Drawing.Size(199, 19)
        Me.txtKANYUSYA_KN2.TabIndex = 4
        Me.txtKANYUSYA_KN2.Value = ""
        '
        'LabelEx21
        '
        Me.LabelEx21.AutoSize = True
        Me.LabelEx21.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx21.GuideText = Nothing
        Me.LabelEx21.Location = New System.Drawing.Point(17, 235)
        Me.LabelEx21.Name = "LabelEx21"
        Me.LabelEx21.Size = New System.Drawing.Size(104, 12)
        Me.LabelEx21.TabIndex = 100
        Me.LabelEx21.Text = "加入者名（半角ｶﾅ）"
        Me.LabelEx21.Value = "加入者名（半角ｶﾅ）"
        '
        'txtKANYUSYA_NM
        '
        Me.txtKANYUSYA_NM.AllowSpace = False
        Me.txtKANYUSYA_NM.BackColor = System.Drawing.Color.White
        Me.txtKANYUSYA_NM.BgColor = System.Drawing.Color.White
        Me.txtKANYUSYA_NM.CanCustomilze = True
        Me.txtKANYUSYA_NM.FocusColor = System.Drawing.Color.LightBlue
        Me.txtKANYUSYA_NM.Format = Nothing
        Me.txtKANYUSYA_NM.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtKANYUSYA_NM.GuideText = Nothing
        Me.txtKANYUSYA_NM.HighLightText = True
        Me.txtKANYUSYA_NM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKANYUSYA_NM.IsRequired = False
        Me.txtKANYUSYA_NM.LinkLabelControl = Nothing
        Me.txtKANYUSYA_NM.Location = New System.Drawing.Point(122, 208)
        Me.txtKANYUSYA_NM.MaxLength = 100
        Me.txtKANYUSYA_NM.Name = "txtKANYUSYA_NM"
        Me.txtKANYUSYA_NM.Size = New System.Drawing.Size(467, 19)
        Me.txtKANYUSYA_NM.TabIndex = 2
        Me.txtKANYUSYA_NM.Value = ""
        '
        'LabelEx13
        '
        Me.LabelEx13.AutoSize = True
        Me.LabelEx13.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx13.GuideText = Nothing
        Me.LabelEx13.Location = New System.Drawing.Point(17, 211)
        Me.LabelEx13.Name = "LabelEx13"
        Me.LabelEx13.Size = New System.Drawing.Size(89, 12)
        Me.LabelEx13.TabIndex = 104
        Me.LabelEx13.Text = "加入者名（漢字）"
        Me.LabelEx13.Value = "加入者名（漢字）"
        '
        'cmbMatomeUse
        '
        Me.cmbMatomeUse.BackColor = System.Drawing.Color.White
        Me.cmbMatomeUse.BgColor = System.Drawing.Color.White
        Me.cmbMatomeUse.CanCustomilze = True
        Me.cmbMatomeUse.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMatomeUse.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbMatomeUse.FormattingEnabled = True
        Me.cmbMatomeUse.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbMatomeUse.GuideText = ""
        Me.cmbMatomeUse.IsRequired = False
        Me.cmbMatomeUse.KBN_NAME = "代引送金方法区分"
        Me.cmbMatomeUse.Location = New System.Drawing.Point(22, 51)
        Me.cmbMatomeUse.Name = "cmbMatomeUse"
        Me.cmbMatomeUse.Size = New System.Drawing.Size(278, 20)
        Me.cmbMatomeUse.TabIndex = 0
        Me.cmbMatomeUse.Value = ""
        '
        'LabelEx12
        '
        Me.LabelEx12.AutoSize = True
        Me.LabelEx12.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx12.GuideText = Nothing
        Me.LabelEx12.Location = New System.Drawing.Point(22, 28)
        Me.LabelEx12.Name = "LabelEx12"
        Me.LabelEx12.Size = New System.Drawing.Size(439, 12)
        Me.LabelEx12.TabIndex = 1
        Me.LabelEx12.Text = "ゆうパック・ゆうメールの代引きまとめの利用（代引まとめの利用は別途申し込みが必要です。）"
        Me.LabelEx12.Value = "ゆうパック・ゆうメールの代引きまとめの利用（代引まとめの利用は別途申し込みが必要です。）"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cmbTax_rate_kbn)
        Me.GroupBox5.Controls.Add(Me.lblShohizeiTyushaku)
        Me.GroupBox5.Controls.Add(Me.Panel1)
        Me.GroupBox5.Controls.Add(Me.Panel4)
        Me.GroupBox5.Controls.Add(Me.LabelEx1)
        Me.GroupBox5.Controls.Add(Me.LabelEx2)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 94)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(982, 94)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "消費税の設定"
        '
        'cmbTax_rate_kbn
        '
        Me.cmbTax_rate_kbn.BackColor = System.Drawing.Color.White
        Me.cmbTax_rate_kbn.BgColor = System.Drawing.Color.White
        Me.cmbTax_rate_kbn.CanCustomilze = True
        Me.cmbTax_rate_kbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTax_rate_kbn.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbTax_rate_kbn.FormattingEnabled = True
        Me.cmbTax_rate_kbn.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbTax_rate_kbn.GuideText = ""
        Me.cmbTax_rate_kbn.IsRequired = False
        Me.cmbTax_rate_kbn.KBN_NAME = "消費税率区分"
        Me.cmbTax_rate_kbn.Location = New System.Drawing.Point(157, 27)
        Me.cmbTax_rate_kbn.Name = "cmbTax_rate_kbn"
        Me.cmbTax_rate_kbn.Size = New System.Drawing.Size(65, 20)
        Me.cmbTax_rate_kbn.TabIndex = 1
        Me.cmbTax_rate_kbn.Value = ""
        '
        'lblShohizeiTyushaku
        '
        Me.lblShohizeiTyushaku.AutoSize = True
        Me.lblShohizeiTyushaku.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblShohizeiTyushaku.GuideText = Nothing
        Me.lblShohizeiTyushaku.Location = New System.Drawing.Point(471, 24)
        Me.lblShohizeiTyushaku.Name = "lblShohizeiTyushaku"
        Me.lblShohizeiTyushaku.Size = New System.Drawing.Size(323, 24)
        Me.lblShohizeiTyushaku.TabIndex = 3
        Me.lblShohizeiTyushaku.Text = "※消費税計算の設定は、発送データ編集画面の代金引換消費税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金額にのみ使用されます。"
        Me.lblShohizeiTyushaku.Value = "※消費税計算の設定は、発送データ編集画面の代金引換消費税" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "金額にのみ使用されます。"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rdoTAX_KBN_1)
        Me.Panel1.Controls.Add(Me.rdoTAX_KBN_0)
        Me.Panel1.Enabled = False
        Me.Panel1.Location = New System.Drawing.Point(370, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(174, 30)
        Me.Panel1.TabIndex = 1
        Me.Panel1.Visible = False
        '
        'rdoTAX_KBN_1
        '
        Me.rdoTAX_KBN_1.AutoSize = True
        Me.rdoTAX_KBN_1.CanCustomilze = True
        Me.rdoTAX_KBN_1.Checked = True
        Me.rdoTAX_KBN_1.Enabled = False
        Me.rdoTAX_KBN_1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoTAX_KBN_1.GuideText = Nothing
        Me.rdoTAX_KBN_1.Location = New System.Drawing.Point(10, 10)
        Me.rdoTAX_KBN_1.Name = "rdoTAX_KBN_1"
        Me.rdoTAX_KBN_1.Size = New System.Drawing.Size(47, 16)
        Me.rdoTAX_KBN_1.TabIndex = 1
        Me.rdoTAX_KBN_1.TabStop = True
        Me.rdoTAX_KBN_1.Text = "課税"
        Me.rdoTAX_KBN_1.UseVisualStyleBackColor = True
        Me.rdoTAX_KBN_1.Value = True
        Me.rdoTAX_KBN_1.Visible = False
        '
        'rdoTAX_KBN_0
        '
        Me.rdoTAX_KBN_0.AutoSize = True
        Me.rdoTAX_KBN_0.CanCustomilze = True
        Me.rdoTAX_KBN_0.Enabled = False
        Me.rdoTAX_KBN_0.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoTAX_KBN_0.GuideText = Nothing
        Me.rdoTAX_KBN_0.Location = New System.Drawing.Point(103, 10)
        Me.rdoTAX_KBN_0.Name = "rdoTAX_KBN_0"
        Me.rdoTAX_KBN_0.Size = New System.Drawing.Size(59, 16)
        Me.rdoTAX_KBN_0.TabIndex = 2
        Me.rdoTAX_KBN_0.Text = "非課税"
        Me.rdoTAX_KBN_0.UseVisualStyleBackColor = True
        Me.rdoTAX_KBN_0.Value = False
        Me.rdoTAX_KBN_0.Visible = False
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.rdoTAX_CALC_KBN_0)
        Me.Panel4.Controls.Add(Me.rdoTAX_CALC_KBN_1)
        Me.Panel4.Controls.Add(Me.rdoTAX_CALC_KBN_3)
        Me.Panel4.Controls.Add(Me.rdoTAX_CALC_KBN_2)
        Me.Panel4.Location = New System.Drawing.Point(157, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(387, 29)
        Me.Panel4.TabIndex = 3
        '
        'rdoTAX_CALC_KBN_0
        '
        Me.rdoTAX_CALC_KBN_0.AutoSize = True
        Me.rdoTAX_CALC_KBN_0.CanCustomilze = True
        Me.rdoTAX_CALC_KBN_0.Checked = True
        Me.rdoTAX_CALC_KBN_0.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoTAX_CALC_KBN_0.GuideText = Nothing
        Me.rdoTAX_CALC_KBN_0.Location = New System.Drawing.Point(9, 4)
        Me.rdoTAX_CALC_KBN_0.Name = "rdoTAX_CALC_KBN_0"
        Me.rdoTAX_CALC_KBN_0.Size = New System.Drawing.Size(56, 16)
        Me.rdoTAX_CALC_KBN_0.TabIndex = 3
        Me.rdoTAX_CALC_KBN_0.TabStop = True
        Me.rdoTAX_CALC_KBN_0.Text = "切捨て"
        Me.rdoTAX_CALC_KBN_0.UseVisualStyleBackColor = True
        Me.rdoTAX_CALC_KBN_0.Value = True
        '
        'rdoTAX_CALC_KBN_1
        '
        Me.rdoTAX_CALC_KBN_1.AutoSize = True
        Me.rdoTAX_CALC_KBN_1.CanCustomilze = True
        Me.rdoTAX_CALC_KBN_1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoTAX_CALC_KBN_1.GuideText = Nothing
        Me.rdoTAX_CALC_KBN_1.Location = New System.Drawing.Point(103, 4)
        Me.rdoTAX_CALC_KBN_1.Name = "rdoTAX_CALC_KBN_1"
        Me.rdoTAX_CALC_KBN_1.Size = New System.Drawing.Size(71, 16)
        Me.rdoTAX_CALC_KBN_1.TabIndex = 4
        Me.rdoTAX_CALC_KBN_1.Text = "四捨五入"
        Me.rdoTAX_CALC_KBN_1.UseVisualStyleBackColor = True
        Me.rdoTAX_CALC_KBN_1.Value = False
        '
        'rdoTAX_CALC_KBN_3
        '
        Me.rdoTAX_CALC_KBN_3.AutoSize = True
        Me.rdoTAX_CALC_KBN_3.CanCustomilze = True
        Me.rdoTAX_CALC_KBN_3.Enabled = False
        Me.rdoTAX_CALC_KBN_3.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoTAX_CALC_KBN_3.GuideText = Nothing
        Me.rdoTAX_CALC_KBN_3.Location = New System.Drawing.Point(292, 4)
        Me.rdoTAX_CALC_KBN_3.Name = "rdoTAX_CALC_KBN_3"
        Me.rdoTAX_CALC_KBN_3.Size = New System.Drawing.Size(52, 16)
        Me.rdoTAX_CALC_KBN_3.TabIndex = 6
        Me.rdoTAX_CALC_KBN_3.Text = "しない"
        Me.rdoTAX_CALC_KBN_3.UseVisualStyleBackColor = True
        Me.rdoTAX_CALC_KBN_3.Value = False
        Me.rdoTAX_CALC_KBN_3.Visible = False
        '
        'rdoTAX_CALC_KBN_2
        '
        Me.rdoTAX_CALC_KBN_2.AutoSize = True
        Me.rdoTAX_CALC_KBN_2.CanCustomilze = True
        Me.rdoTAX_CALC_KBN_2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoTAX_CALC_KBN_2.GuideText = Nothing
        Me.rdoTAX_CALC_KBN_2.Location = New System.Drawing.Point(199, 4)
        Me.rdoTAX_CALC_KBN_2.Name = "rdoTAX_CALC_KBN_2"
        Me.rdoTAX_CALC_KBN_2.Size = New System.Drawing.Size(57, 16)
        Me.rdoTAX_CALC_KBN_2.TabIndex = 5
        Me.rdoTAX_CALC_KBN_2.Text = "切上げ"
        Me.rdoTAX_CALC_KBN_2.UseVisualStyleBackColor = True
        Me.rdoTAX_CALC_KBN_2.Value = False
        '
        'LabelEx1
        '
        Me.LabelEx1.AutoSize = True
        Me.LabelEx1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx1.GuideText = Nothing
        Me.LabelEx1.Location = New System.Drawing.Point(7, 30)
        Me.LabelEx1.Name = "LabelEx1"
        Me.LabelEx1.Size = New System.Drawing.Size(65, 12)
        Me.LabelEx1.TabIndex = 1
        Me.LabelEx1.Text = "消費税課税"
        Me.LabelEx1.Value = "消費税課税"
        '
        'LabelEx2
        '
        Me.LabelEx2.AutoSize = True
        Me.LabelEx2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx2.GuideText = Nothing
        Me.LabelEx2.Location = New System.Drawing.Point(7, 56)
        Me.LabelEx2.Name = "LabelEx2"
        Me.LabelEx2.Size = New System.Drawing.Size(65, 12)
        Me.LabelEx2.TabIndex = 1
        Me.LabelEx2.Text = "消費税計算"
        Me.LabelEx2.Value = "消費税計算"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.LabelEx15)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.txtSOGO_ACCOUNT3)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cmbDAIBIKI_SOKIN_KBN)
        Me.GroupBox2.Controls.Add(Me.txtSOGO_ACCOUNT2)
        Me.GroupBox2.Controls.Add(Me.LabelEx8)
        Me.GroupBox2.Controls.Add(Me.txtSOGO_ACCOUNT1)
        Me.GroupBox2.Controls.Add(Me.LabelEx9)
        Me.GroupBox2.Controls.Add(Me.LabelEx5)
        Me.GroupBox2.Controls.Add(Me.txtFURIKAE_ACCOUNT3)
        Me.GroupBox2.Controls.Add(Me.txtFURIKAE_ACCOUNT2)
        Me.GroupBox2.Controls.Add(Me.LabelEx7)
        Me.GroupBox2.Controls.Add(Me.txtFURIKAE_ACCOUNT1)
        Me.GroupBox2.Controls.Add(Me.LabelEx6)
        Me.GroupBox2.Controls.Add(Me.LabelEx4)
        Me.GroupBox2.Controls.Add(Me.ShapeContainer2)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 331)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(346, 115)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "ゆうちょ銀行"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(241, 96)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(27, 11)
        Me.Label3.TabIndex = 107
        Me.Label3.Text = "番号"
        '
        'LabelEx15
        '
        Me.LabelEx15.AutoSize = True
        Me.LabelEx15.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx15.GuideText = Nothing
        Me.LabelEx15.Location = New System.Drawing.Point(11, 26)
        Me.LabelEx15.Name = "LabelEx15"
        Me.LabelEx15.Size = New System.Drawing.Size(135, 12)
        Me.LabelEx15.TabIndex = 29
        Me.LabelEx15.Text = "代金引換送金の送金方法"
        Me.LabelEx15.Value = "代金引換送金の送金方法"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(162, 96)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 11)
        Me.Label2.TabIndex = 106
        Me.Label2.Text = "C/D再発行"
        '
        'txtSOGO_ACCOUNT3
        '
        Me.txtSOGO_ACCOUNT3.AllowSpace = False
        Me.txtSOGO_ACCOUNT3.BackColor = System.Drawing.Color.White
        Me.txtSOGO_ACCOUNT3.BgColor = System.Drawing.Color.White
        Me.txtSOGO_ACCOUNT3.CanCustomilze = True
        Me.txtSOGO_ACCOUNT3.Enabled = False
        Me.txtSOGO_ACCOUNT3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSOGO_ACCOUNT3.Format = ""
        Me.txtSOGO_ACCOUNT3.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSOGO_ACCOUNT3.GuideText = Nothing
        Me.txtSOGO_ACCOUNT3.HighLightText = True
        Me.txtSOGO_ACCOUNT3.IsRequired = False
        Me.txtSOGO_ACCOUNT3.LinkLabelControl = Nothing
        Me.txtSOGO_ACCOUNT3.Location = New System.Drawing.Point(227, 75)
        Me.txtSOGO_ACCOUNT3.MaxLength = 8
        Me.txtSOGO_ACCOUNT3.Name = "txtSOGO_ACCOUNT3"
        Me.txtSOGO_ACCOUNT3.Size = New System.Drawing.Size(58, 19)
        Me.txtSOGO_ACCOUNT3.TabIndex = 14
        Me.txtSOGO_ACCOUNT3.Tag = "9"
        Me.txtSOGO_ACCOUNT3.Text = "99999999"
        Me.txtSOGO_ACCOUNT3.Value = "99999999"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(99, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 11)
        Me.Label1.TabIndex = 105
        Me.Label1.Text = "口座記号"
        '
        'cmbDAIBIKI_SOKIN_KBN
        '
        Me.cmbDAIBIKI_SOKIN_KBN.BackColor = System.Drawing.Color.White
        Me.cmbDAIBIKI_SOKIN_KBN.BgColor = System.Drawing.Color.White
        Me.cmbDAIBIKI_SOKIN_KBN.CanCustomilze = True
        Me.cmbDAIBIKI_SOKIN_KBN.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDAIBIKI_SOKIN_KBN.FocusColor = System.Drawing.Color.LightBlue
        Me.cmbDAIBIKI_SOKIN_KBN.FormattingEnabled = True
        Me.cmbDAIBIKI_SOKIN_KBN.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.cmbDAIBIKI_SOKIN_KBN.GuideText = ""
        Me.cmbDAIBIKI_SOKIN_KBN.IsRequired = False
        Me.cmbDAIBIKI_SOKIN_KBN.KBN_NAME = "代引送金方法区分"
        Me.cmbDAIBIKI_SOKIN_KBN.Location = New System.Drawing.Point(152, 22)
        Me.cmbDAIBIKI_SOKIN_KBN.Name = "cmbDAIBIKI_SOKIN_KBN"
        Me.cmbDAIBIKI_SOKIN_KBN.Size = New System.Drawing.Size(133, 20)
        Me.cmbDAIBIKI_SOKIN_KBN.TabIndex = 8
        Me.cmbDAIBIKI_SOKIN_KBN.Value = ""
        '
        'txtSOGO_ACCOUNT2
        '
        Me.txtSOGO_ACCOUNT2.AllowSpace = False
        Me.txtSOGO_ACCOUNT2.BackColor = System.Drawing.Color.White
        Me.txtSOGO_ACCOUNT2.BgColor = System.Drawing.Color.White
        Me.txtSOGO_ACCOUNT2.CanCustomilze = True
        Me.txtSOGO_ACCOUNT2.Enabled = False
        Me.txtSOGO_ACCOUNT2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSOGO_ACCOUNT2.Format = ""
        Me.txtSOGO_ACCOUNT2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSOGO_ACCOUNT2.GuideText = Nothing
        Me.txtSOGO_ACCOUNT2.HighLightText = True
        Me.txtSOGO_ACCOUNT2.IsRequired = False
        Me.txtSOGO_ACCOUNT2.LinkLabelControl = Nothing
        Me.txtSOGO_ACCOUNT2.Location = New System.Drawing.Point(182, 75)
        Me.txtSOGO_ACCOUNT2.MaxLength = 1
        Me.txtSOGO_ACCOUNT2.Name = "txtSOGO_ACCOUNT2"
        Me.txtSOGO_ACCOUNT2.Size = New System.Drawing.Size(13, 19)
        Me.txtSOGO_ACCOUNT2.TabIndex = 13
        Me.txtSOGO_ACCOUNT2.Tag = "9"
        Me.txtSOGO_ACCOUNT2.Text = "9"
        Me.txtSOGO_ACCOUNT2.Value = "9"
        '
        'LabelEx8
        '
        Me.LabelEx8.AutoSize = True
        Me.LabelEx8.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx8.GuideText = Nothing
        Me.LabelEx8.Location = New System.Drawing.Point(207, 78)
        Me.LabelEx8.Name = "LabelEx8"
        Me.LabelEx8.Size = New System.Drawing.Size(11, 12)
        Me.LabelEx8.TabIndex = 28
        Me.LabelEx8.Text = "-"
        Me.LabelEx8.Value = "-"
        '
        'txtSOGO_ACCOUNT1
        '
        Me.txtSOGO_ACCOUNT1.AllowSpace = False
        Me.txtSOGO_ACCOUNT1.BackColor = System.Drawing.Color.White
        Me.txtSOGO_ACCOUNT1.BgColor = System.Drawing.Color.White
        Me.txtSOGO_ACCOUNT1.CanCustomilze = True
        Me.txtSOGO_ACCOUNT1.Enabled = False
        Me.txtSOGO_ACCOUNT1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtSOGO_ACCOUNT1.Format = ""
        Me.txtSOGO_ACCOUNT1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtSOGO_ACCOUNT1.GuideText = Nothing
        Me.txtSOGO_ACCOUNT1.HighLightText = True
        Me.txtSOGO_ACCOUNT1.IsRequired = False
        Me.txtSOGO_ACCOUNT1.LinkLabelControl = Nothing
        Me.txtSOGO_ACCOUNT1.Location = New System.Drawing.Point(91, 75)
        Me.txtSOGO_ACCOUNT1.MaxLength = 5
        Me.txtSOGO_ACCOUNT1.Name = "txtSOGO_ACCOUNT1"
        Me.txtSOGO_ACCOUNT1.Size = New System.Drawing.Size(63, 19)
        Me.txtSOGO_ACCOUNT1.TabIndex = 12
        Me.txtSOGO_ACCOUNT1.Tag = "9"
        Me.txtSOGO_ACCOUNT1.Text = "99999"
        Me.txtSOGO_ACCOUNT1.Value = "99999"
        '
        'LabelEx9
        '
        Me.LabelEx9.AutoSize = True
        Me.LabelEx9.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx9.GuideText = Nothing
        Me.LabelEx9.Location = New System.Drawing.Point(161, 78)
        Me.LabelEx9.Name = "LabelEx9"
        Me.LabelEx9.Size = New System.Drawing.Size(11, 12)
        Me.LabelEx9.TabIndex = 27
        Me.LabelEx9.Text = "-"
        Me.LabelEx9.Value = "-"
        '
        'LabelEx5
        '
        Me.LabelEx5.AutoSize = True
        Me.LabelEx5.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx5.GuideText = Nothing
        Me.LabelEx5.Location = New System.Drawing.Point(11, 77)
        Me.LabelEx5.Name = "LabelEx5"
        Me.LabelEx5.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx5.TabIndex = 23
        Me.LabelEx5.Text = "総合口座"
        Me.LabelEx5.Value = "総合口座"
        '
        'txtFURIKAE_ACCOUNT3
        '
        Me.txtFURIKAE_ACCOUNT3.AllowSpace = False
        Me.txtFURIKAE_ACCOUNT3.BackColor = System.Drawing.Color.White
        Me.txtFURIKAE_ACCOUNT3.BgColor = System.Drawing.Color.White
        Me.txtFURIKAE_ACCOUNT3.CanCustomilze = True
        Me.txtFURIKAE_ACCOUNT3.Enabled = False
        Me.txtFURIKAE_ACCOUNT3.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFURIKAE_ACCOUNT3.Format = ""
        Me.txtFURIKAE_ACCOUNT3.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFURIKAE_ACCOUNT3.GuideText = Nothing
        Me.txtFURIKAE_ACCOUNT3.HighLightText = True
        Me.txtFURIKAE_ACCOUNT3.IsRequired = False
        Me.txtFURIKAE_ACCOUNT3.LinkLabelControl = Nothing
        Me.txtFURIKAE_ACCOUNT3.Location = New System.Drawing.Point(227, 50)
        Me.txtFURIKAE_ACCOUNT3.MaxLength = 7
        Me.txtFURIKAE_ACCOUNT3.Name = "txtFURIKAE_ACCOUNT3"
        Me.txtFURIKAE_ACCOUNT3.Size = New System.Drawing.Size(58, 19)
        Me.txtFURIKAE_ACCOUNT3.TabIndex = 11
        Me.txtFURIKAE_ACCOUNT3.Tag = "9"
        Me.txtFURIKAE_ACCOUNT3.Text = "9999999"
        Me.txtFURIKAE_ACCOUNT3.Value = "9999999"
        '
        'txtFURIKAE_ACCOUNT2
        '
        Me.txtFURIKAE_ACCOUNT2.AllowSpace = False
        Me.txtFURIKAE_ACCOUNT2.BackColor = System.Drawing.Color.White
        Me.txtFURIKAE_ACCOUNT2.BgColor = System.Drawing.Color.White
        Me.txtFURIKAE_ACCOUNT2.CanCustomilze = True
        Me.txtFURIKAE_ACCOUNT2.Enabled = False
        Me.txtFURIKAE_ACCOUNT2.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFURIKAE_ACCOUNT2.Format = ""
        Me.txtFURIKAE_ACCOUNT2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFURIKAE_ACCOUNT2.GuideText = Nothing
        Me.txtFURIKAE_ACCOUNT2.HighLightText = True
        Me.txtFURIKAE_ACCOUNT2.IsRequired = False
        Me.txtFURIKAE_ACCOUNT2.LinkLabelControl = Nothing
        Me.txtFURIKAE_ACCOUNT2.Location = New System.Drawing.Point(182, 50)
        Me.txtFURIKAE_ACCOUNT2.MaxLength = 1
        Me.txtFURIKAE_ACCOUNT2.Name = "txtFURIKAE_ACCOUNT2"
        Me.txtFURIKAE_ACCOUNT2.Size = New System.Drawing.Size(13, 19)
        Me.txtFURIKAE_ACCOUNT2.TabIndex = 10
        Me.txtFURIKAE_ACCOUNT2.Tag = "9"
        Me.txtFURIKAE_ACCOUNT2.Text = "9"
        Me.txtFURIKAE_ACCOUNT2.Value = "9"
        '
        'LabelEx7
        '
        Me.LabelEx7.AutoSize = True
        Me.LabelEx7.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx7.GuideText = Nothing
        Me.LabelEx7.Location = New System.Drawing.Point(207, 53)
        Me.LabelEx7.Name = "LabelEx7"
        Me.LabelEx7.Size = New System.Drawing.Size(11, 12)
        Me.LabelEx7.TabIndex = 21
        Me.LabelEx7.Text = "-"
        Me.LabelEx7.Value = "-"
        '
        'txtFURIKAE_ACCOUNT1
        '
        Me.txtFURIKAE_ACCOUNT1.AllowSpace = False
        Me.txtFURIKAE_ACCOUNT1.BackColor = System.Drawing.Color.White
        Me.txtFURIKAE_ACCOUNT1.BgColor = System.Drawing.Color.White
        Me.txtFURIKAE_ACCOUNT1.CanCustomilze = True
        Me.txtFURIKAE_ACCOUNT1.Enabled = False
        Me.txtFURIKAE_ACCOUNT1.FocusColor = System.Drawing.Color.LightBlue
        Me.txtFURIKAE_ACCOUNT1.Format = ""
        Me.txtFURIKAE_ACCOUNT1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.txtFURIKAE_ACCOUNT1.GuideText = Nothing
        Me.txtFURIKAE_ACCOUNT1.HighLightText = True
        Me.txtFURIKAE_ACCOUNT1.IsRequired = False
        Me.txtFURIKAE_ACCOUNT1.LinkLabelControl = Nothing
        Me.txtFURIKAE_ACCOUNT1.Location = New System.Drawing.Point(91, 50)
        Me.txtFURIKAE_ACCOUNT1.MaxLength = 5
        Me.txtFURIKAE_ACCOUNT1.Name = "txtFURIKAE_ACCOUNT1"
        Me.txtFURIKAE_ACCOUNT1.Size = New System.Drawing.Size(63, 19)
        Me.txtFURIKAE_ACCOUNT1.TabIndex = 9
        Me.txtFURIKAE_ACCOUNT1.Tag = "9"
        Me.txtFURIKAE_ACCOUNT1.Text = "99999"
        Me.txtFURIKAE_ACCOUNT1.Value = "99999"
        '
        'LabelEx6
        '
        Me.LabelEx6.AutoSize = True
        Me.LabelEx6.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx6.GuideText = Nothing
        Me.LabelEx6.Location = New System.Drawing.Point(161, 53)
        Me.LabelEx6.Name = "LabelEx6"
        Me.LabelEx6.Size = New System.Drawing.Size(11, 12)
        Me.LabelEx6.TabIndex = 21
        Me.LabelEx6.Text = "-"
        Me.LabelEx6.Value = "-"
        '
        'LabelEx4
        '
        Me.LabelEx4.AutoSize = True
        Me.LabelEx4.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx4.GuideText = Nothing
        Me.LabelEx4.Location = New System.Drawing.Point(11, 53)
        Me.LabelEx4.Name = "LabelEx4"
        Me.LabelEx4.Size = New System.Drawing.Size(53, 12)
        Me.LabelEx4.TabIndex = 21
        Me.LabelEx4.Text = "振替口座"
        Me.LabelEx4.Value = "振替口座"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(3, 15)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(340, 97)
        Me.ShapeContainer2.TabIndex = 108
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 71
        Me.LineShape3.X2 = 86
        Me.LineShape3.Y1 = 86
        Me.LineShape3.Y2 = 86
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 71
        Me.LineShape2.X2 = 71
        Me.LineShape2.Y1 = 69
        Me.LineShape2.Y2 = 86
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 58
        Me.LineShape1.X2 = 88
        Me.LineShape1.Y1 = 68
        Me.LineShape1.Y2 = 68
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Panel5)
        Me.GroupBox3.Controls.Add(Me.Panel3)
        Me.GroupBox3.Controls.Add(Me.lblMatomeUse)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.LabelEx11)
        Me.GroupBox3.Controls.Add(Me.LabelEx10)
        Me.GroupBox3.Controls.Add(Me.LabelEx16)
        Me.GroupBox3.Location = New System.Drawing.Point(181, 61)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(983, 29)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "代引まとめの利用（別途申し込みが必要です。）"
        Me.GroupBox3.Visible = False
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.rdoMatomeTaxCalcKbn0)
        Me.Panel5.Controls.Add(Me.rdoMatomeTaxCalcKbn2)
        Me.Panel5.Controls.Add(Me.rdoMatomeTaxCalcKbn1)
        Me.Panel5.Controls.Add(Me.rdoMatomeTaxCalcKbn3)
        Me.Panel5.Location = New System.Drawing.Point(157, 82)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(391, 30)
        Me.Panel5.TabIndex = 19
        Me.Panel5.Visible = False
        '
        'rdoMatomeTaxCalcKbn0
        '
        Me.rdoMatomeTaxCalcKbn0.AutoSize = True
        Me.rdoMatomeTaxCalcKbn0.CanCustomilze = True
        Me.rdoMatomeTaxCalcKbn0.Checked = True
        Me.rdoMatomeTaxCalcKbn0.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeTaxCalcKbn0.GuideText = Nothing
        Me.rdoMatomeTaxCalcKbn0.Location = New System.Drawing.Point(10, 7)
        Me.rdoMatomeTaxCalcKbn0.Name = "rdoMatomeTaxCalcKbn0"
        Me.rdoMatomeTaxCalcKbn0.Size = New System.Drawing.Size(56, 16)
        Me.rdoMatomeTaxCalcKbn0.TabIndex = 19
        Me.rdoMatomeTaxCalcKbn0.TabStop = True
        Me.rdoMatomeTaxCalcKbn0.Text = "切捨て"
        Me.rdoMatomeTaxCalcKbn0.UseVisualStyleBackColor = True
        Me.rdoMatomeTaxCalcKbn0.Value = True
        '
        'rdoMatomeTaxCalcKbn2
        '
        Me.rdoMatomeTaxCalcKbn2.AutoSize = True
        Me.rdoMatomeTaxCalcKbn2.CanCustomilze = True
        Me.rdoMatomeTaxCalcKbn2.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeTaxCalcKbn2.GuideText = Nothing
        Me.rdoMatomeTaxCalcKbn2.Location = New System.Drawing.Point(200, 7)
        Me.rdoMatomeTaxCalcKbn2.Name = "rdoMatomeTaxCalcKbn2"
        Me.rdoMatomeTaxCalcKbn2.Size = New System.Drawing.Size(57, 16)
        Me.rdoMatomeTaxCalcKbn2.TabIndex = 21
        Me.rdoMatomeTaxCalcKbn2.Text = "切上げ"
        Me.rdoMatomeTaxCalcKbn2.UseVisualStyleBackColor = True
        Me.rdoMatomeTaxCalcKbn2.Value = False
        '
        'rdoMatomeTaxCalcKbn1
        '
        Me.rdoMatomeTaxCalcKbn1.AutoSize = True
        Me.rdoMatomeTaxCalcKbn1.CanCustomilze = True
        Me.rdoMatomeTaxCalcKbn1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeTaxCalcKbn1.GuideText = Nothing
        Me.rdoMatomeTaxCalcKbn1.Location = New System.Drawing.Point(100, 8)
        Me.rdoMatomeTaxCalcKbn1.Name = "rdoMatomeTaxCalcKbn1"
        Me.rdoMatomeTaxCalcKbn1.Size = New System.Drawing.Size(71, 16)
        Me.rdoMatomeTaxCalcKbn1.TabIndex = 20
        Me.rdoMatomeTaxCalcKbn1.Text = "四捨五入"
        Me.rdoMatomeTaxCalcKbn1.UseVisualStyleBackColor = True
        Me.rdoMatomeTaxCalcKbn1.Value = False
        '
        'rdoMatomeTaxCalcKbn3
        '
        Me.rdoMatomeTaxCalcKbn3.AutoSize = True
        Me.rdoMatomeTaxCalcKbn3.CanCustomilze = True
        Me.rdoMatomeTaxCalcKbn3.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeTaxCalcKbn3.GuideText = Nothing
        Me.rdoMatomeTaxCalcKbn3.Location = New System.Drawing.Point(293, 7)
        Me.rdoMatomeTaxCalcKbn3.Name = "rdoMatomeTaxCalcKbn3"
        Me.rdoMatomeTaxCalcKbn3.Size = New System.Drawing.Size(52, 16)
        Me.rdoMatomeTaxCalcKbn3.TabIndex = 22
        Me.rdoMatomeTaxCalcKbn3.Text = "しない"
        Me.rdoMatomeTaxCalcKbn3.UseVisualStyleBackColor = True
        Me.rdoMatomeTaxCalcKbn3.Value = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.rdoMatomeUse1)
        Me.Panel3.Controls.Add(Me.rdoMatomeUse0)
        Me.Panel3.Location = New System.Drawing.Point(157, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(171, 30)
        Me.Panel3.TabIndex = 15
        Me.Panel3.Visible = False
        '
        'rdoMatomeUse1
        '
        Me.rdoMatomeUse1.AutoSize = True
        Me.rdoMatomeUse1.CanCustomilze = True
        Me.rdoMatomeUse1.Checked = True
        Me.rdoMatomeUse1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeUse1.GuideText = ""
        Me.rdoMatomeUse1.Location = New System.Drawing.Point(10, 10)
        Me.rdoMatomeUse1.Name = "rdoMatomeUse1"
        Me.rdoMatomeUse1.Size = New System.Drawing.Size(42, 16)
        Me.rdoMatomeUse1.TabIndex = 15
        Me.rdoMatomeUse1.TabStop = True
        Me.rdoMatomeUse1.Text = "する"
        Me.rdoMatomeUse1.UseVisualStyleBackColor = True
        Me.rdoMatomeUse1.Value = True
        '
        'rdoMatomeUse0
        '
        Me.rdoMatomeUse0.AutoSize = True
        Me.rdoMatomeUse0.CanCustomilze = True
        Me.rdoMatomeUse0.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeUse0.GuideText = ""
        Me.rdoMatomeUse0.Location = New System.Drawing.Point(100, 8)
        Me.rdoMatomeUse0.Name = "rdoMatomeUse0"
        Me.rdoMatomeUse0.Size = New System.Drawing.Size(52, 16)
        Me.rdoMatomeUse0.TabIndex = 16
        Me.rdoMatomeUse0.Text = "しない"
        Me.rdoMatomeUse0.UseVisualStyleBackColor = True
        Me.rdoMatomeUse0.Value = False
        '
        'lblMatomeUse
        '
        Me.lblMatomeUse.AutoSize = True
        Me.lblMatomeUse.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.lblMatomeUse.GuideText = Nothing
        Me.lblMatomeUse.Location = New System.Drawing.Point(161, 30)
        Me.lblMatomeUse.Name = "lblMatomeUse"
        Me.lblMatomeUse.Size = New System.Drawing.Size(0, 12)
        Me.lblMatomeUse.TabIndex = 19
        Me.lblMatomeUse.Value = ""
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.rdoMatomeTaxKbn1)
        Me.Panel2.Controls.Add(Me.rdoMatomeTaxKbn0)
        Me.Panel2.Location = New System.Drawing.Point(157, 50)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(174, 30)
        Me.Panel2.TabIndex = 17
        Me.Panel2.Visible = False
        '
        'rdoMatomeTaxKbn1
        '
        Me.rdoMatomeTaxKbn1.AutoSize = True
        Me.rdoMatomeTaxKbn1.CanCustomilze = True
        Me.rdoMatomeTaxKbn1.Checked = True
        Me.rdoMatomeTaxKbn1.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeTaxKbn1.GuideText = Nothing
        Me.rdoMatomeTaxKbn1.Location = New System.Drawing.Point(10, 10)
        Me.rdoMatomeTaxKbn1.Name = "rdoMatomeTaxKbn1"
        Me.rdoMatomeTaxKbn1.Size = New System.Drawing.Size(47, 16)
        Me.rdoMatomeTaxKbn1.TabIndex = 17
        Me.rdoMatomeTaxKbn1.TabStop = True
        Me.rdoMatomeTaxKbn1.Text = "課税"
        Me.rdoMatomeTaxKbn1.UseVisualStyleBackColor = True
        Me.rdoMatomeTaxKbn1.Value = True
        '
        'rdoMatomeTaxKbn0
        '
        Me.rdoMatomeTaxKbn0.AutoSize = True
        Me.rdoMatomeTaxKbn0.CanCustomilze = True
        Me.rdoMatomeTaxKbn0.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.rdoMatomeTaxKbn0.GuideText = Nothing
        Me.rdoMatomeTaxKbn0.Location = New System.Drawing.Point(100, 10)
        Me.rdoMatomeTaxKbn0.Name = "rdoMatomeTaxKbn0"
        Me.rdoMatomeTaxKbn0.Size = New System.Drawing.Size(59, 16)
        Me.rdoMatomeTaxKbn0.TabIndex = 18
        Me.rdoMatomeTaxKbn0.Text = "非課税"
        Me.rdoMatomeTaxKbn0.UseVisualStyleBackColor = True
        Me.rdoMatomeTaxKbn0.Value = False
        '
        'LabelEx11
        '
        Me.LabelEx11.AutoSize = True
        Me.LabelEx11.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx11.GuideText = Nothing
        Me.LabelEx11.Location = New System.Drawing.Point(50, 92)
        Me.LabelEx11.Name = "LabelEx11"
        Me.LabelEx11.Size = New System.Drawing.Size(95, 12)
        Me.LabelEx11.TabIndex = 19
        Me.LabelEx11.Text = "消費税計算方法："
        Me.LabelEx11.Value = "消費税計算方法："
        Me.LabelEx11.Visible = False
        '
        'LabelEx10
        '
        Me.LabelEx10.AutoSize = True
        Me.LabelEx10.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx10.GuideText = Nothing
        Me.LabelEx10.Location = New System.Drawing.Point(75, 62)
        Me.LabelEx10.Name = "LabelEx10"
        Me.LabelEx10.Size = New System.Drawing.Size(71, 12)
        Me.LabelEx10.TabIndex = 19
        Me.LabelEx10.Text = "消費税課税："
        Me.LabelEx10.Value = "消費税課税："
        Me.LabelEx10.Visible = False
        '
        'LabelEx16
        '
        Me.LabelEx16.AutoSize = True
        Me.LabelEx16.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.LabelEx16.GuideText = Nothing
        Me.LabelEx16.Location = New System.Drawing.Point(50, 30)
        Me.LabelEx16.Name = "LabelEx16"
        Me.LabelEx16.Size = New System.Drawing.Size(96, 12)
        Me.LabelEx16.TabIndex = 19
        Me.LabelEx16.Text = "代引まとめの利用："
        Me.LabelEx16.Value = "代引まとめの利用："
        '
        'btnCancel
        '
        Me.btnCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCancel.Assembly = ""
        Me.btnCancel.CanCustomilze = True
        Me.btnCancel.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnCancel.GuideText = Nothing
        Me.btnCancel.Location = New System.Drawing.Point(8, 646)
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
        Me.btnSubmit.Group = CType(0, jp.pelrora.LabelPrintClient.Z01I01V01.Controls.GroupKey)
        Me.btnSubmit.GuideText = Nothing
        Me.btnSubmit.Location = New System.Drawing.Point(929, 646)
        Me.btnSubmit.Method = ""
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Parameter = ""
        Me.btnSubmit.Size = New System.Drawing.Size(75, 31)
        Me.btnSubmit.TabIndex = 23
        Me.btnSubmit.Text = "適用"
        Me.btnSubmit.UseVisualStyleBackColor = True
        Me.btnSubmit.Value = Nothing
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Location = New System.Drawing.Point(16, 135)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(982, 457)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        '
        'GroupName
        '
        Me.GroupName.AutoSize = True
        Me.GroupName.Location = New System.Drawing.Point(82, 61)
        Me.GroupName.Name = "GroupName"
        Me.GroupName.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.GroupName.Size = New System.Drawing.Size(80, 15)
        Me.GroupName.TabIndex = 12
        Me.GroupName.Text = "Login_group_id"
        '
        'Member
        '
        Me.Member.AutoSize = True
        Me.Member.Location = New System.Drawing.Point(82, 40)
        Me.Member.Name = "Member"
        Me.Member.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Member.Size = New System.Drawing.Size(88, 15)
        Me.Member.TabIndex = 13
        Me.Member.Text = "Com_member_id"
        '
        'UserID
        '
        Me.UserID.AutoSize = True
        Me.UserID.Location = New System.Drawing.Point(82, 81)
        Me.UserID.Name = "UserID"
        Me.UserID.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.UserID.Size = New System.Drawing.Size(74, 15)
        Me.UserID.TabIndex = 14
        Me.UserID.Text = "Login_user_id"
        '
        'lblLOGIN_USER_NM
        '
        Me.lblLOGIN_USER_NM.AutoSize = True
        Me.lblLOGIN_USER_NM.Location = New System.Drawing.Point(130, 113)
        Me.lblLOGIN_USER_NM.Name = "lblLOGIN_USER_NM"
        Me.lblLOGIN_USER_NM.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.lblLOGIN_USER_NM.Size = New System.Drawing.Size(80, 15)
        Me.lblLOGIN_USER_NM.TabIndex = 24
        Me.lblLOGIN_USER_NM.Text = "Login_user_nm"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(22, 113)
        Me.Label14.Name = "Label14"
        Me.Label14.Padding = New System.Windows.Forms.Padding(3, 3, 0, 0)
        Me.Label14.Size = New System.Drawing.Size(102, 15)
        Me.Label14.TabIndex = 23
        Me.Label14.Text = "ログインユーザー名："
        '
        'CodSettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 689)
        Me.Controls.Add(Me.GroupBox1)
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
        Me.Controls.Add(Me.GroupBox3)
        Me.MaximizeBox = False
        Me.Name = "Frm420107M25P01V01"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.txtKANYUSYA_KN1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.LabelEx20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBANK_ACCOUNT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKINYUKIKAN_CD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSHITEN_NM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKINYUKIKAN_NM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSHITEN_CD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKANYUSYA_KN2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtKANYUSYA_NM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.lblShohizeiTyushaku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.LabelEx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.LabelEx15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSOGO_ACCOUNT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSOGO_ACCOUNT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSOGO_ACCOUNT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFURIKAE_ACCOUNT3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFURIKAE_ACCOUNT2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFURIKAE_ACCOUNT1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.lblMatomeUse, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.LabelEx11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LabelEx16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnCancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSubmit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
