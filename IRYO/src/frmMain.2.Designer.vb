<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits IXTADOR.FormBase2

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
		Me.Label20 = New System.Windows.Forms.Label
		Me.lblKensu = New System.Windows.Forms.Label
		Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.dgtxtInputableKonpou = New System.Windows.Forms.DataGridTextBoxColumn
		Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.Label40 = New System.Windows.Forms.Label
		Me.Label41 = New System.Windows.Forms.Label
		Me.Label38 = New System.Windows.Forms.Label
		Me.Label37 = New System.Windows.Forms.Label
		Me.Label33 = New System.Windows.Forms.Label
		Me.Label32 = New System.Windows.Forms.Label
		Me.Label21 = New System.Windows.Forms.Label
		Me.Label30 = New System.Windows.Forms.Label
		Me.Label62 = New System.Windows.Forms.Label
		Me.Label63 = New System.Windows.Forms.Label
		Me.Label64 = New System.Windows.Forms.Label
		Me.Label65 = New System.Windows.Forms.Label
		Me.Label66 = New System.Windows.Forms.Label
		Me.Label68 = New System.Windows.Forms.Label
		Me.Label24 = New System.Windows.Forms.Label
		Me.Label25 = New System.Windows.Forms.Label
		Me.Label27 = New System.Windows.Forms.Label
		Me.Label29 = New System.Windows.Forms.Label
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.Label10 = New System.Windows.Forms.Label
		Me.lblGoukei = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.Label19 = New System.Windows.Forms.Label
		Me.dgMain = New DorvaVex.DataGrid
		Me.Label28 = New System.Windows.Forms.Label
		Me.GrpKanjya = New System.Windows.Forms.GroupBox
		Me.Label55 = New System.Windows.Forms.Label
		Me.Label54 = New System.Windows.Forms.Label
		Me.Label53 = New System.Windows.Forms.Label
		Me.Label52 = New System.Windows.Forms.Label
		Me.Label51 = New System.Windows.Forms.Label
		Me.cmbClr = New System.Windows.Forms.Button
		Me.Label50 = New System.Windows.Forms.Label
		Me.txtBirthDay = New System.Windows.Forms.TextBox
		Me.Label49 = New System.Windows.Forms.Label
		Me.txtDD = New System.Windows.Forms.TextBox
		Me.Label46 = New System.Windows.Forms.Label
		Me.txtMM = New System.Windows.Forms.TextBox
		Me.Label42 = New System.Windows.Forms.Label
		Me.txtYY = New System.Windows.Forms.TextBox
		Me.cmb年号 = New System.Windows.Forms.ComboBox
		Me.txtKana = New System.Windows.Forms.TextBox
		Me.Label44 = New System.Windows.Forms.Label
		Me.txtPost = New System.Windows.Forms.TextBox
		Me.Label35 = New System.Windows.Forms.Label
		Me.txtJob = New System.Windows.Forms.TextBox
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Button3 = New System.Windows.Forms.Button
		Me.Button1 = New System.Windows.Forms.Button
		Me.Label34 = New System.Windows.Forms.Label
		Me.txtCode = New System.Windows.Forms.TextBox
		Me.Label31 = New System.Windows.Forms.Label
		Me.txtTel = New System.Windows.Forms.TextBox
		Me.Label26 = New System.Windows.Forms.Label
		Me.pnlSex = New System.Windows.Forms.Panel
		Me.rbtWoman = New System.Windows.Forms.RadioButton
		Me.rbtMen = New System.Windows.Forms.RadioButton
		Me.lblBirthday = New System.Windows.Forms.Label
		Me.txtAddress = New System.Windows.Forms.TextBox
		Me.txtName = New System.Windows.Forms.TextBox
		Me.lblName = New System.Windows.Forms.Label
		Me.lblAddress = New System.Windows.Forms.Label
		Me.txtAge = New System.Windows.Forms.TextBox
		Me.cmbKanjya = New System.Windows.Forms.Button
		Me.Label11 = New System.Windows.Forms.Label
		Me.GrpMoto = New System.Windows.Forms.GroupBox
		Me.cmbMst4 = New System.Windows.Forms.Button
		Me.cmbIryoDr = New System.Windows.Forms.ComboBox
		Me.cmbMst2 = New System.Windows.Forms.Button
		Me.Label15 = New System.Windows.Forms.Label
		Me.txtIryoFax = New System.Windows.Forms.TextBox
		Me.Label5 = New System.Windows.Forms.Label
		Me.Label22 = New System.Windows.Forms.Label
		Me.txtIryoNM = New System.Windows.Forms.TextBox
		Me.Label18 = New System.Windows.Forms.Label
		Me.cmbMst1 = New System.Windows.Forms.Button
		Me.txtIryoTel = New System.Windows.Forms.TextBox
		Me.Label16 = New System.Windows.Forms.Label
		Me.txtIryoAdr = New System.Windows.Forms.TextBox
		Me.Label17 = New System.Windows.Forms.Label
		Me.TextBox1 = New System.Windows.Forms.TextBox
		Me.TextBox2 = New System.Windows.Forms.TextBox
		Me.TextBox3 = New System.Windows.Forms.TextBox
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.TextBox4 = New System.Windows.Forms.TextBox
		Me.Label8 = New System.Windows.Forms.Label
		Me.Label13 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me.txtShindan1 = New System.Windows.Forms.TextBox
		Me.txtShindan2 = New System.Windows.Forms.TextBox
		Me.txtHasshoDate3 = New System.Windows.Forms.TextBox
		Me.txtShindan3 = New System.Windows.Forms.TextBox
		Me.Label97 = New System.Windows.Forms.Label
		Me.Label12 = New System.Windows.Forms.Label
		Me.txtHasshoDate2 = New System.Windows.Forms.TextBox
		Me.Label39 = New System.Windows.Forms.Label
		Me.Label94 = New System.Windows.Forms.Label
		Me.Label43 = New System.Windows.Forms.Label
		Me.txtHasshoDate1 = New System.Windows.Forms.TextBox
		Me.Label88 = New System.Windows.Forms.Label
		Me.Label91 = New System.Windows.Forms.Label
		Me.PnlMain = New System.Windows.Forms.Panel
		Me.Label48 = New System.Windows.Forms.Label
		Me.Label47 = New System.Windows.Forms.Label
		Me.Label45 = New System.Windows.Forms.Label
		Me.cmdCp = New System.Windows.Forms.Button
		Me.cmdDel = New System.Windows.Forms.Button
		Me.cmdNew = New System.Windows.Forms.Button
		Me.Label14 = New System.Windows.Forms.Label
		Me.Label23 = New System.Windows.Forms.Label
		Me.Label36 = New System.Windows.Forms.Label
		Me.dgBunsho = New DorvaVex.DataGrid
		Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
		Me.BUNSHO_NO = New System.Windows.Forms.DataGridTextBoxColumn
		Me.KANJA_NO = New System.Windows.Forms.DataGridTextBoxColumn
		Me.記入日 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.書類名 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.区分 = New System.Windows.Forms.DataGridTextBoxColumn
		Me.SAKI_NAME = New System.Windows.Forms.DataGridTextBoxColumn
		Me.SAKI_ISHI = New System.Windows.Forms.DataGridTextBoxColumn
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
		CType(Me.dgMain, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GrpKanjya.SuspendLayout()
		Me.Panel1.SuspendLayout()
		Me.pnlSex.SuspendLayout()
		Me.GrpMoto.SuspendLayout()
		Me.PnlMain.SuspendLayout()
		CType(Me.dgBunsho, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'Label20
		'
		Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label20.Location = New System.Drawing.Point(44, 20)
		Me.Label20.Name = "Label20"
		Me.Label20.Size = New System.Drawing.Size(84, 20)
		Me.Label20.TabIndex = 234
		Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblKensu
		'
		Me.lblKensu.BackColor = System.Drawing.Color.White
		Me.lblKensu.Location = New System.Drawing.Point(96, 312)
		Me.lblKensu.Name = "lblKensu"
		Me.lblKensu.Size = New System.Drawing.Size(92, 20)
		Me.lblKensu.TabIndex = 198
		Me.lblKensu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'DataGridTextBoxColumn1
		'
		Me.DataGridTextBoxColumn1.Format = ""
		Me.DataGridTextBoxColumn1.FormatInfo = Nothing
		Me.DataGridTextBoxColumn1.HeaderText = "受注管理番号"
		Me.DataGridTextBoxColumn1.MappingName = "受注管理番号"
		Me.DataGridTextBoxColumn1.NullText = ""
		Me.DataGridTextBoxColumn1.ReadOnly = True
		Me.DataGridTextBoxColumn1.Width = 70
		'
		'DataGridTextBoxColumn2
		'
		Me.DataGridTextBoxColumn2.Format = ""
		Me.DataGridTextBoxColumn2.FormatInfo = Nothing
		Me.DataGridTextBoxColumn2.HeaderText = "得意先"
		Me.DataGridTextBoxColumn2.MappingName = "略称"
		Me.DataGridTextBoxColumn2.NullText = ""
		Me.DataGridTextBoxColumn2.ReadOnly = True
		Me.DataGridTextBoxColumn2.Width = 160
		'
		'DataGridTextBoxColumn3
		'
		Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn3.Format = "#,0"
		Me.DataGridTextBoxColumn3.FormatInfo = Nothing
		Me.DataGridTextBoxColumn3.HeaderText = "受注数量"
		Me.DataGridTextBoxColumn3.MappingName = "受注数量"
		Me.DataGridTextBoxColumn3.NullText = ""
		Me.DataGridTextBoxColumn3.ReadOnly = True
		Me.DataGridTextBoxColumn3.Width = 70
		'
		'DataGridTextBoxColumn4
		'
		Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn4.Format = "#,0"
		Me.DataGridTextBoxColumn4.FormatInfo = Nothing
		Me.DataGridTextBoxColumn4.HeaderText = "在庫引当"
		Me.DataGridTextBoxColumn4.MappingName = "在庫引当数"
		Me.DataGridTextBoxColumn4.NullText = ""
		Me.DataGridTextBoxColumn4.ReadOnly = True
		Me.DataGridTextBoxColumn4.Width = 70
		'
		'DataGridTextBoxColumn5
		'
		Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn5.Format = "#,0"
		Me.DataGridTextBoxColumn5.FormatInfo = Nothing
		Me.DataGridTextBoxColumn5.HeaderText = "出荷数量"
		Me.DataGridTextBoxColumn5.MappingName = "出荷数量"
		Me.DataGridTextBoxColumn5.NullText = ""
		Me.DataGridTextBoxColumn5.ReadOnly = True
		Me.DataGridTextBoxColumn5.Width = 70
		'
		'DataGridTextBoxColumn6
		'
		Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Right
		Me.DataGridTextBoxColumn6.Format = "#,0"
		Me.DataGridTextBoxColumn6.FormatInfo = Nothing
		Me.DataGridTextBoxColumn6.HeaderText = "注残数"
		Me.DataGridTextBoxColumn6.MappingName = "注残数量"
		Me.DataGridTextBoxColumn6.NullText = ""
		Me.DataGridTextBoxColumn6.ReadOnly = True
		Me.DataGridTextBoxColumn6.Width = 70
		'
		'DataGridTextBoxColumn7
		'
		Me.DataGridTextBoxColumn7.Format = ""
		Me.DataGridTextBoxColumn7.FormatInfo = Nothing
		Me.DataGridTextBoxColumn7.HeaderText = "納期"
		Me.DataGridTextBoxColumn7.MappingName = "指定納期"
		Me.DataGridTextBoxColumn7.NullText = ""
		Me.DataGridTextBoxColumn7.ReadOnly = True
		Me.DataGridTextBoxColumn7.Width = 80
		'
		'DataGridTextBoxColumn9
		'
		Me.DataGridTextBoxColumn9.Format = ""
		Me.DataGridTextBoxColumn9.FormatInfo = Nothing
		Me.DataGridTextBoxColumn9.HeaderText = "指定納期"
		Me.DataGridTextBoxColumn9.MappingName = "顧客指定納期"
		Me.DataGridTextBoxColumn9.NullText = ""
		Me.DataGridTextBoxColumn9.ReadOnly = True
		Me.DataGridTextBoxColumn9.Width = 80
		'
		'DataGridTextBoxColumn8
		'
		Me.DataGridTextBoxColumn8.Format = ""
		Me.DataGridTextBoxColumn8.FormatInfo = Nothing
		Me.DataGridTextBoxColumn8.HeaderText = "梱包"
		Me.DataGridTextBoxColumn8.MappingName = "進捗情報"
		Me.DataGridTextBoxColumn8.NullText = ""
		Me.DataGridTextBoxColumn8.ReadOnly = True
		Me.DataGridTextBoxColumn8.Width = 30
		'
		'dgtxtInputableKonpou
		'
		Me.dgtxtInputableKonpou.Format = ""
		Me.dgtxtInputableKonpou.FormatInfo = Nothing
		Me.dgtxtInputableKonpou.HeaderText = "梱包"
		Me.dgtxtInputableKonpou.MappingName = "入力進捗情報"
		Me.dgtxtInputableKonpou.NullText = ""
		Me.dgtxtInputableKonpou.Width = 20
		'
		'DataGridTextBoxColumn10
		'
		Me.DataGridTextBoxColumn10.Format = ""
		Me.DataGridTextBoxColumn10.FormatInfo = Nothing
		Me.DataGridTextBoxColumn10.HeaderText = "担当G"
		Me.DataGridTextBoxColumn10.MappingName = "担当G"
		Me.DataGridTextBoxColumn10.NullText = ""
		Me.DataGridTextBoxColumn10.ReadOnly = True
		Me.DataGridTextBoxColumn10.Width = 50
		'
		'Label40
		'
		Me.Label40.BackColor = System.Drawing.Color.Blue
		Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label40.Location = New System.Drawing.Point(848, 60)
		Me.Label40.Name = "Label40"
		Me.Label40.Size = New System.Drawing.Size(64, 3)
		Me.Label40.TabIndex = 114
		'
		'Label41
		'
		Me.Label41.BackColor = System.Drawing.Color.Blue
		Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label41.Location = New System.Drawing.Point(912, 60)
		Me.Label41.Name = "Label41"
		Me.Label41.Size = New System.Drawing.Size(56, 3)
		Me.Label41.TabIndex = 113
		'
		'Label38
		'
		Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label38.Location = New System.Drawing.Point(852, 40)
		Me.Label38.Name = "Label38"
		Me.Label38.Size = New System.Drawing.Size(56, 18)
		Me.Label38.TabIndex = 112
		Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label37
		'
		Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label37.Location = New System.Drawing.Point(912, 40)
		Me.Label37.Name = "Label37"
		Me.Label37.Size = New System.Drawing.Size(60, 18)
		Me.Label37.TabIndex = 111
		Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label33
		'
		Me.Label33.BackColor = System.Drawing.Color.Blue
		Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label33.Location = New System.Drawing.Point(488, 60)
		Me.Label33.Name = "Label33"
		Me.Label33.Size = New System.Drawing.Size(84, 3)
		Me.Label33.TabIndex = 110
		'
		'Label32
		'
		Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label32.Location = New System.Drawing.Point(404, 40)
		Me.Label32.Name = "Label32"
		Me.Label32.Size = New System.Drawing.Size(88, 18)
		Me.Label32.TabIndex = 109
		Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label21
		'
		Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label21.Location = New System.Drawing.Point(12, 312)
		Me.Label21.Name = "Label21"
		Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.Label21.Size = New System.Drawing.Size(86, 18)
		Me.Label21.TabIndex = 75
		Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label30
		'
		Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label30.Location = New System.Drawing.Point(8, 308)
		Me.Label30.Name = "Label30"
		Me.Label30.Size = New System.Drawing.Size(184, 28)
		Me.Label30.TabIndex = 77
		'
		'Label62
		'
		Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label62.Location = New System.Drawing.Point(44, 40)
		Me.Label62.Name = "Label62"
		Me.Label62.Size = New System.Drawing.Size(84, 18)
		Me.Label62.TabIndex = 9
		Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label63
		'
		Me.Label63.BackColor = System.Drawing.Color.Blue
		Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label63.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label63.Location = New System.Drawing.Point(44, 60)
		Me.Label63.Name = "Label63"
		Me.Label63.Size = New System.Drawing.Size(84, 3)
		Me.Label63.TabIndex = 20
		'
		'Label64
		'
		Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label64.Location = New System.Drawing.Point(148, 40)
		Me.Label64.Name = "Label64"
		Me.Label64.Size = New System.Drawing.Size(152, 18)
		Me.Label64.TabIndex = 8
		Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label65
		'
		Me.Label65.BackColor = System.Drawing.Color.Blue
		Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label65.Location = New System.Drawing.Point(128, 60)
		Me.Label65.Name = "Label65"
		Me.Label65.Size = New System.Drawing.Size(192, 3)
		Me.Label65.TabIndex = 17
		'
		'Label66
		'
		Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label66.Location = New System.Drawing.Point(320, 40)
		Me.Label66.Name = "Label66"
		Me.Label66.Size = New System.Drawing.Size(88, 18)
		Me.Label66.TabIndex = 7
		Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label68
		'
		Me.Label68.BackColor = System.Drawing.Color.Blue
		Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label68.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label68.Location = New System.Drawing.Point(320, 60)
		Me.Label68.Name = "Label68"
		Me.Label68.Size = New System.Drawing.Size(84, 3)
		Me.Label68.TabIndex = 21
		'
		'Label24
		'
		Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label24.Location = New System.Drawing.Point(488, 40)
		Me.Label24.Name = "Label24"
		Me.Label24.Size = New System.Drawing.Size(88, 18)
		Me.Label24.TabIndex = 7
		Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label25
		'
		Me.Label25.BackColor = System.Drawing.Color.Blue
		Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label25.Location = New System.Drawing.Point(404, 60)
		Me.Label25.Name = "Label25"
		Me.Label25.Size = New System.Drawing.Size(84, 3)
		Me.Label25.TabIndex = 21
		'
		'Label27
		'
		Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label27.Location = New System.Drawing.Point(572, 40)
		Me.Label27.Name = "Label27"
		Me.Label27.Size = New System.Drawing.Size(88, 18)
		Me.Label27.TabIndex = 7
		Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label29
		'
		Me.Label29.BackColor = System.Drawing.Color.Blue
		Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label29.Location = New System.Drawing.Point(572, 60)
		Me.Label29.Name = "Label29"
		Me.Label29.Size = New System.Drawing.Size(84, 3)
		Me.Label29.TabIndex = 21
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label3.Location = New System.Drawing.Point(664, 40)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(84, 18)
		Me.Label3.TabIndex = 7
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label4
		'
		Me.Label4.BackColor = System.Drawing.Color.Blue
		Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label4.Location = New System.Drawing.Point(656, 60)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(96, 3)
		Me.Label4.TabIndex = 21
		'
		'Label9
		'
		Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label9.Location = New System.Drawing.Point(476, 309)
		Me.Label9.Name = "Label9"
		Me.Label9.Size = New System.Drawing.Size(88, 18)
		Me.Label9.TabIndex = 7
		Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label10
		'
		Me.Label10.BackColor = System.Drawing.Color.Blue
		Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label10.Location = New System.Drawing.Point(472, 327)
		Me.Label10.Name = "Label10"
		Me.Label10.Size = New System.Drawing.Size(93, 3)
		Me.Label10.TabIndex = 21
		'
		'lblGoukei
		'
		Me.lblGoukei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lblGoukei.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblGoukei.Location = New System.Drawing.Point(566, 304)
		Me.lblGoukei.Name = "lblGoukei"
		Me.lblGoukei.Size = New System.Drawing.Size(90, 26)
		Me.lblGoukei.TabIndex = 196
		Me.lblGoukei.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(756, 40)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(88, 18)
		Me.Label1.TabIndex = 232
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label19
		'
		Me.Label19.BackColor = System.Drawing.Color.Blue
		Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label19.Location = New System.Drawing.Point(752, 60)
		Me.Label19.Name = "Label19"
		Me.Label19.Size = New System.Drawing.Size(96, 3)
		Me.Label19.TabIndex = 233
		'
		'dgMain
		'
		Me.dgMain.AllowSorting = False
		Me.dgMain.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold)
		Me.dgMain.CaptionVisible = False
		Me.dgMain.ColumnHeadersVisible = False
		Me.dgMain.DataMember = ""
		Me.dgMain.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgMain.Location = New System.Drawing.Point(8, 64)
		Me.dgMain.Name = "dgMain"
		Me.dgMain.RowSelectMode = False
		Me.dgMain.Size = New System.Drawing.Size(964, 236)
		Me.dgMain.TabIndex = 197
		'
		'Label28
		'
		Me.Label28.AutoEllipsis = True
		Me.Label28.BackColor = System.Drawing.Color.White
		Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label28.ForeColor = System.Drawing.Color.White
		Me.Label28.Image = CType(resources.GetObject("Label28.Image"), System.Drawing.Image)
		Me.Label28.Location = New System.Drawing.Point(-2, 2)
		Me.Label28.Name = "Label28"
		Me.Label28.Size = New System.Drawing.Size(526, 51)
		Me.Label28.TabIndex = 251
		Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GrpKanjya
		'
		Me.GrpKanjya.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.GrpKanjya.Controls.Add(Me.Label55)
		Me.GrpKanjya.Controls.Add(Me.Label54)
		Me.GrpKanjya.Controls.Add(Me.Label53)
		Me.GrpKanjya.Controls.Add(Me.Label52)
		Me.GrpKanjya.Controls.Add(Me.Label51)
		Me.GrpKanjya.Controls.Add(Me.cmbClr)
		Me.GrpKanjya.Controls.Add(Me.Label50)
		Me.GrpKanjya.Controls.Add(Me.txtBirthDay)
		Me.GrpKanjya.Controls.Add(Me.Label49)
		Me.GrpKanjya.Controls.Add(Me.txtDD)
		Me.GrpKanjya.Controls.Add(Me.Label46)
		Me.GrpKanjya.Controls.Add(Me.txtMM)
		Me.GrpKanjya.Controls.Add(Me.Label42)
		Me.GrpKanjya.Controls.Add(Me.txtYY)
		Me.GrpKanjya.Controls.Add(Me.cmb年号)
		Me.GrpKanjya.Controls.Add(Me.txtKana)
		Me.GrpKanjya.Controls.Add(Me.Label44)
		Me.GrpKanjya.Controls.Add(Me.txtPost)
		Me.GrpKanjya.Controls.Add(Me.Label35)
		Me.GrpKanjya.Controls.Add(Me.txtJob)
		Me.GrpKanjya.Controls.Add(Me.Panel1)
		Me.GrpKanjya.Controls.Add(Me.Label34)
		Me.GrpKanjya.Controls.Add(Me.txtCode)
		Me.GrpKanjya.Controls.Add(Me.Label31)
		Me.GrpKanjya.Controls.Add(Me.txtTel)
		Me.GrpKanjya.Controls.Add(Me.Label26)
		Me.GrpKanjya.Controls.Add(Me.pnlSex)
		Me.GrpKanjya.Controls.Add(Me.lblBirthday)
		Me.GrpKanjya.Controls.Add(Me.txtAddress)
		Me.GrpKanjya.Controls.Add(Me.txtName)
		Me.GrpKanjya.Controls.Add(Me.lblName)
		Me.GrpKanjya.Controls.Add(Me.lblAddress)
		Me.GrpKanjya.Controls.Add(Me.txtAge)
		Me.GrpKanjya.Controls.Add(Me.cmbKanjya)
		Me.GrpKanjya.Controls.Add(Me.Label11)
		Me.GrpKanjya.Location = New System.Drawing.Point(14, 235)
		Me.GrpKanjya.Name = "GrpKanjya"
		Me.GrpKanjya.Size = New System.Drawing.Size(493, 218)
		Me.GrpKanjya.TabIndex = 293
		Me.GrpKanjya.TabStop = False
		Me.GrpKanjya.Text = "患者情報"
		'
		'Label55
		'
		Me.Label55.AutoSize = True
		Me.Label55.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label55.ForeColor = System.Drawing.Color.Red
		Me.Label55.Location = New System.Drawing.Point(355, 73)
		Me.Label55.Name = "Label55"
		Me.Label55.Size = New System.Drawing.Size(11, 11)
		Me.Label55.TabIndex = 415
		Me.Label55.Text = "*"
		'
		'Label54
		'
		Me.Label54.AutoSize = True
		Me.Label54.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label54.ForeColor = System.Drawing.Color.Red
		Me.Label54.Location = New System.Drawing.Point(78, 110)
		Me.Label54.Name = "Label54"
		Me.Label54.Size = New System.Drawing.Size(11, 11)
		Me.Label54.TabIndex = 414
		Me.Label54.Text = "*"
		'
		'Label53
		'
		Me.Label53.AutoSize = True
		Me.Label53.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label53.ForeColor = System.Drawing.Color.Red
		Me.Label53.Location = New System.Drawing.Point(78, 86)
		Me.Label53.Name = "Label53"
		Me.Label53.Size = New System.Drawing.Size(11, 11)
		Me.Label53.TabIndex = 413
		Me.Label53.Text = "*"
		'
		'Label52
		'
		Me.Label52.AutoSize = True
		Me.Label52.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label52.ForeColor = System.Drawing.Color.Red
		Me.Label52.Location = New System.Drawing.Point(78, 63)
		Me.Label52.Name = "Label52"
		Me.Label52.Size = New System.Drawing.Size(11, 11)
		Me.Label52.TabIndex = 412
		Me.Label52.Text = "*"
		'
		'Label51
		'
		Me.Label51.AutoSize = True
		Me.Label51.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label51.ForeColor = System.Drawing.Color.Red
		Me.Label51.Location = New System.Drawing.Point(78, 27)
		Me.Label51.Name = "Label51"
		Me.Label51.Size = New System.Drawing.Size(11, 11)
		Me.Label51.TabIndex = 411
		Me.Label51.Text = "*"
		'
		'cmbClr
		'
		Me.cmbClr.Location = New System.Drawing.Point(300, 18)
		Me.cmbClr.Name = "cmbClr"
		Me.cmbClr.Size = New System.Drawing.Size(61, 28)
		Me.cmbClr.TabIndex = 410
		Me.cmbClr.TabStop = False
		Me.cmbClr.Text = "クリア"
		Me.cmbClr.UseVisualStyleBackColor = True
		'
		'Label50
		'
		Me.Label50.AutoSize = True
		Me.Label50.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label50.Location = New System.Drawing.Point(366, 71)
		Me.Label50.Name = "Label50"
		Me.Label50.Size = New System.Drawing.Size(35, 13)
		Me.Label50.TabIndex = 409
		Me.Label50.Text = "性別"
		'
		'txtBirthDay
		'
		Me.txtBirthDay.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtBirthDay.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtBirthDay.Location = New System.Drawing.Point(249, 129)
		Me.txtBirthDay.Name = "txtBirthDay"
		Me.txtBirthDay.Size = New System.Drawing.Size(66, 20)
		Me.txtBirthDay.TabIndex = 408
		Me.txtBirthDay.TabStop = False
		Me.txtBirthDay.Visible = False
		'
		'Label49
		'
		Me.Label49.AutoSize = True
		Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label49.Location = New System.Drawing.Point(273, 108)
		Me.Label49.Name = "Label49"
		Me.Label49.Size = New System.Drawing.Size(21, 13)
		Me.Label49.TabIndex = 407
		Me.Label49.Text = "日"
		'
		'txtDD
		'
		Me.txtDD.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtDD.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtDD.Location = New System.Drawing.Point(249, 105)
		Me.txtDD.MaxLength = 2
		Me.txtDD.Name = "txtDD"
		Me.txtDD.Size = New System.Drawing.Size(22, 20)
		Me.txtDD.TabIndex = 6
		'
		'Label46
		'
		Me.Label46.AutoSize = True
		Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label46.Location = New System.Drawing.Point(225, 108)
		Me.Label46.Name = "Label46"
		Me.Label46.Size = New System.Drawing.Size(21, 13)
		Me.Label46.TabIndex = 405
		Me.Label46.Text = "月"
		'
		'txtMM
		'
		Me.txtMM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtMM.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtMM.Location = New System.Drawing.Point(201, 105)
		Me.txtMM.MaxLength = 2
		Me.txtMM.Name = "txtMM"
		Me.txtMM.Size = New System.Drawing.Size(22, 20)
		Me.txtMM.TabIndex = 5
		'
		'Label42
		'
		Me.Label42.AutoSize = True
		Me.Label42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label42.Location = New System.Drawing.Point(177, 108)
		Me.Label42.Name = "Label42"
		Me.Label42.Size = New System.Drawing.Size(21, 13)
		Me.Label42.TabIndex = 403
		Me.Label42.Text = "年"
		'
		'txtYY
		'
		Me.txtYY.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtYY.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtYY.Location = New System.Drawing.Point(153, 105)
		Me.txtYY.MaxLength = 2
		Me.txtYY.Name = "txtYY"
		Me.txtYY.Size = New System.Drawing.Size(22, 20)
		Me.txtYY.TabIndex = 4
		'
		'cmb年号
		'
		Me.cmb年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cmb年号.FormattingEnabled = True
		Me.cmb年号.Items.AddRange(New Object() {"", "明治", "大正", "昭和", "平成", "令和"})
		Me.cmb年号.Location = New System.Drawing.Point(92, 105)
		Me.cmb年号.Name = "cmb年号"
		Me.cmb年号.Size = New System.Drawing.Size(55, 20)
		Me.cmb年号.TabIndex = 3
		'
		'txtKana
		'
		Me.txtKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
		Me.txtKana.Location = New System.Drawing.Point(92, 81)
		Me.txtKana.Name = "txtKana"
		Me.txtKana.Size = New System.Drawing.Size(260, 20)
		Me.txtKana.TabIndex = 2
		'
		'Label44
		'
		Me.Label44.AutoSize = True
		Me.Label44.Location = New System.Drawing.Point(13, 85)
		Me.Label44.Name = "Label44"
		Me.Label44.Size = New System.Drawing.Size(53, 12)
		Me.Label44.TabIndex = 400
		Me.Label44.Text = "カナ氏名"
		'
		'txtPost
		'
		Me.txtPost.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtPost.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtPost.Location = New System.Drawing.Point(92, 130)
		Me.txtPost.Name = "txtPost"
		Me.txtPost.Size = New System.Drawing.Size(66, 20)
		Me.txtPost.TabIndex = 10
		'
		'Label35
		'
		Me.Label35.AutoSize = True
		Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label35.Location = New System.Drawing.Point(65, 133)
		Me.Label35.Name = "Label35"
		Me.Label35.Size = New System.Drawing.Size(21, 13)
		Me.Label35.TabIndex = 290
		Me.Label35.Text = "〒"
		'
		'txtJob
		'
		Me.txtJob.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtJob.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtJob.Location = New System.Drawing.Point(338, 191)
		Me.txtJob.Name = "txtJob"
		Me.txtJob.Size = New System.Drawing.Size(149, 20)
		Me.txtJob.TabIndex = 13
		'
		'Panel1
		'
		Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
		Me.Panel1.Controls.Add(Me.Button3)
		Me.Panel1.Controls.Add(Me.Button1)
		Me.Panel1.Location = New System.Drawing.Point(370, 9)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.Size = New System.Drawing.Size(112, 39)
		Me.Panel1.TabIndex = 248
		'
		'Button3
		'
		Me.Button3.Location = New System.Drawing.Point(4, 6)
		Me.Button3.Name = "Button3"
		Me.Button3.Size = New System.Drawing.Size(49, 28)
		Me.Button3.TabIndex = 298
		Me.Button3.TabStop = False
		Me.Button3.Text = "保存"
		Me.Button3.UseVisualStyleBackColor = True
		'
		'Button1
		'
		Me.Button1.Location = New System.Drawing.Point(57, 6)
		Me.Button1.Name = "Button1"
		Me.Button1.Size = New System.Drawing.Size(49, 28)
		Me.Button1.TabIndex = 296
		Me.Button1.TabStop = False
		Me.Button1.Text = "取込"
		Me.Button1.UseVisualStyleBackColor = True
		'
		'Label34
		'
		Me.Label34.AutoSize = True
		Me.Label34.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label34.Location = New System.Drawing.Point(286, 194)
		Me.Label34.Name = "Label34"
		Me.Label34.Size = New System.Drawing.Size(35, 13)
		Me.Label34.TabIndex = 289
		Me.Label34.Text = "職業"
		'
		'txtCode
		'
		Me.txtCode.BackColor = System.Drawing.SystemColors.Window
		Me.txtCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtCode.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtCode.Location = New System.Drawing.Point(92, 23)
		Me.txtCode.Name = "txtCode"
		Me.txtCode.Size = New System.Drawing.Size(135, 20)
		Me.txtCode.TabIndex = 0
		Me.ToolTip1.SetToolTip(Me.txtCode, "入力後Enterキーを押してください")
		'
		'Label31
		'
		Me.Label31.AutoSize = True
		Me.Label31.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label31.Location = New System.Drawing.Point(12, 26)
		Me.Label31.Name = "Label31"
		Me.Label31.Size = New System.Drawing.Size(63, 13)
		Me.Label31.TabIndex = 287
		Me.Label31.Text = "患者番号"
		'
		'txtTel
		'
		Me.txtTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtTel.Location = New System.Drawing.Point(92, 191)
		Me.txtTel.Name = "txtTel"
		Me.txtTel.Size = New System.Drawing.Size(149, 20)
		Me.txtTel.TabIndex = 12
		'
		'Label26
		'
		Me.Label26.AutoSize = True
		Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label26.Location = New System.Drawing.Point(12, 194)
		Me.Label26.Name = "Label26"
		Me.Label26.Size = New System.Drawing.Size(63, 13)
		Me.Label26.TabIndex = 285
		Me.Label26.Text = "電話番号"
		'
		'pnlSex
		'
		Me.pnlSex.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.pnlSex.Controls.Add(Me.rbtWoman)
		Me.pnlSex.Controls.Add(Me.rbtMen)
		Me.pnlSex.Location = New System.Drawing.Point(401, 64)
		Me.pnlSex.Name = "pnlSex"
		Me.pnlSex.Size = New System.Drawing.Size(86, 27)
		Me.pnlSex.TabIndex = 2
		Me.pnlSex.TabStop = True
		'
		'rbtWoman
		'
		Me.rbtWoman.AutoSize = True
		Me.rbtWoman.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.rbtWoman.Location = New System.Drawing.Point(44, 4)
		Me.rbtWoman.Name = "rbtWoman"
		Me.rbtWoman.Size = New System.Drawing.Size(39, 17)
		Me.rbtWoman.TabIndex = 1
		Me.rbtWoman.TabStop = True
		Me.rbtWoman.Text = "女"
		Me.rbtWoman.UseVisualStyleBackColor = True
		'
		'rbtMen
		'
		Me.rbtMen.AutoSize = True
		Me.rbtMen.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.rbtMen.Location = New System.Drawing.Point(5, 4)
		Me.rbtMen.Name = "rbtMen"
		Me.rbtMen.Size = New System.Drawing.Size(39, 17)
		Me.rbtMen.TabIndex = 0
		Me.rbtMen.TabStop = True
		Me.rbtMen.Text = "男"
		Me.rbtMen.UseVisualStyleBackColor = True
		'
		'lblBirthday
		'
		Me.lblBirthday.AutoSize = True
		Me.lblBirthday.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblBirthday.Location = New System.Drawing.Point(12, 108)
		Me.lblBirthday.Name = "lblBirthday"
		Me.lblBirthday.Size = New System.Drawing.Size(63, 13)
		Me.lblBirthday.TabIndex = 282
		Me.lblBirthday.Text = "生年月日"
		'
		'txtAddress
		'
		Me.txtAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtAddress.Location = New System.Drawing.Point(92, 153)
		Me.txtAddress.Multiline = True
		Me.txtAddress.Name = "txtAddress"
		Me.txtAddress.Size = New System.Drawing.Size(395, 33)
		Me.txtAddress.TabIndex = 11
		'
		'txtName
		'
		Me.txtName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtName.Location = New System.Drawing.Point(92, 58)
		Me.txtName.Name = "txtName"
		Me.txtName.Size = New System.Drawing.Size(260, 20)
		Me.txtName.TabIndex = 1
		'
		'lblName
		'
		Me.lblName.AutoSize = True
		Me.lblName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblName.Location = New System.Drawing.Point(12, 61)
		Me.lblName.Name = "lblName"
		Me.lblName.Size = New System.Drawing.Size(35, 13)
		Me.lblName.TabIndex = 277
		Me.lblName.Text = "氏名"
		'
		'lblAddress
		'
		Me.lblAddress.AutoSize = True
		Me.lblAddress.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblAddress.Location = New System.Drawing.Point(12, 156)
		Me.lblAddress.Name = "lblAddress"
		Me.lblAddress.Size = New System.Drawing.Size(35, 13)
		Me.lblAddress.TabIndex = 278
		Me.lblAddress.Text = "住所"
		'
		'txtAge
		'
		Me.txtAge.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.txtAge.BorderStyle = System.Windows.Forms.BorderStyle.None
		Me.txtAge.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtAge.Location = New System.Drawing.Point(339, 108)
		Me.txtAge.Name = "txtAge"
		Me.txtAge.ReadOnly = True
		Me.txtAge.Size = New System.Drawing.Size(23, 13)
		Me.txtAge.TabIndex = 283
		Me.txtAge.TabStop = False
		Me.txtAge.Text = "999"
		Me.txtAge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
		'
		'cmbKanjya
		'
		Me.cmbKanjya.Location = New System.Drawing.Point(233, 18)
		Me.cmbKanjya.Name = "cmbKanjya"
		Me.cmbKanjya.Size = New System.Drawing.Size(61, 28)
		Me.cmbKanjya.TabIndex = 175
		Me.cmbKanjya.TabStop = False
		Me.cmbKanjya.Text = "検　索"
		Me.cmbKanjya.UseVisualStyleBackColor = True
		'
		'Label11
		'
		Me.Label11.AutoSize = True
		Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label11.Location = New System.Drawing.Point(326, 108)
		Me.Label11.Name = "Label11"
		Me.Label11.Size = New System.Drawing.Size(63, 13)
		Me.Label11.TabIndex = 281
		Me.Label11.Text = "(    歳)"
		'
		'GrpMoto
		'
		Me.GrpMoto.BackColor = System.Drawing.Color.Silver
		Me.GrpMoto.Controls.Add(Me.cmbMst4)
		Me.GrpMoto.Controls.Add(Me.cmbIryoDr)
		Me.GrpMoto.Controls.Add(Me.cmbMst2)
		Me.GrpMoto.Controls.Add(Me.Label15)
		Me.GrpMoto.Controls.Add(Me.txtIryoFax)
		Me.GrpMoto.Controls.Add(Me.Label5)
		Me.GrpMoto.Controls.Add(Me.Label22)
		Me.GrpMoto.Controls.Add(Me.txtIryoNM)
		Me.GrpMoto.Controls.Add(Me.Label18)
		Me.GrpMoto.Controls.Add(Me.cmbMst1)
		Me.GrpMoto.Controls.Add(Me.txtIryoTel)
		Me.GrpMoto.Controls.Add(Me.Label16)
		Me.GrpMoto.Controls.Add(Me.txtIryoAdr)
		Me.GrpMoto.Controls.Add(Me.Label17)
		Me.GrpMoto.Location = New System.Drawing.Point(14, 56)
		Me.GrpMoto.Name = "GrpMoto"
		Me.GrpMoto.Size = New System.Drawing.Size(493, 171)
		Me.GrpMoto.TabIndex = 292
		Me.GrpMoto.TabStop = False
		Me.GrpMoto.Text = "紹介元"
		'
		'cmbMst4
		'
		Me.cmbMst4.Location = New System.Drawing.Point(392, 128)
		Me.cmbMst4.Name = "cmbMst4"
		Me.cmbMst4.Size = New System.Drawing.Size(89, 26)
		Me.cmbMst4.TabIndex = 185
		Me.cmbMst4.TabStop = False
		Me.cmbMst4.Text = "紹介先マスタ"
		Me.cmbMst4.UseVisualStyleBackColor = True
		'
		'cmbIryoDr
		'
		Me.cmbIryoDr.FormattingEnabled = True
		Me.cmbIryoDr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.cmbIryoDr.Location = New System.Drawing.Point(101, 131)
		Me.cmbIryoDr.Name = "cmbIryoDr"
		Me.cmbIryoDr.Size = New System.Drawing.Size(149, 20)
		Me.cmbIryoDr.TabIndex = 184
		Me.cmbIryoDr.TabStop = False
		'
		'cmbMst2
		'
		Me.cmbMst2.Location = New System.Drawing.Point(295, 128)
		Me.cmbMst2.Name = "cmbMst2"
		Me.cmbMst2.Size = New System.Drawing.Size(89, 26)
		Me.cmbMst2.TabIndex = 183
		Me.cmbMst2.TabStop = False
		Me.cmbMst2.Text = "医師マスタ"
		Me.cmbMst2.UseVisualStyleBackColor = True
		'
		'Label15
		'
		Me.Label15.AutoSize = True
		Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label15.Location = New System.Drawing.Point(14, 135)
		Me.Label15.Name = "Label15"
		Me.Label15.Size = New System.Drawing.Size(63, 13)
		Me.Label15.TabIndex = 181
		Me.Label15.Text = "医師氏名"
		'
		'txtIryoFax
		'
		Me.txtIryoFax.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtIryoFax.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtIryoFax.Location = New System.Drawing.Point(101, 103)
		Me.txtIryoFax.Name = "txtIryoFax"
		Me.txtIryoFax.Size = New System.Drawing.Size(149, 20)
		Me.txtIryoFax.TabIndex = 180
		Me.txtIryoFax.TabStop = False
		'
		'Label5
		'
		Me.Label5.AutoSize = True
		Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label5.Location = New System.Drawing.Point(14, 106)
		Me.Label5.Name = "Label5"
		Me.Label5.Size = New System.Drawing.Size(28, 13)
		Me.Label5.TabIndex = 179
		Me.Label5.Text = "FAX"
		'
		'Label22
		'
		Me.Label22.AutoSize = True
		Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label22.Location = New System.Drawing.Point(14, 52)
		Me.Label22.Name = "Label22"
		Me.Label22.Size = New System.Drawing.Size(49, 13)
		Me.Label22.TabIndex = 178
		Me.Label22.Text = "名　称"
		'
		'txtIryoNM
		'
		Me.txtIryoNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtIryoNM.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtIryoNM.Location = New System.Drawing.Point(101, 49)
		Me.txtIryoNM.Name = "txtIryoNM"
		Me.txtIryoNM.Size = New System.Drawing.Size(260, 20)
		Me.txtIryoNM.TabIndex = 177
		Me.txtIryoNM.TabStop = False
		'
		'Label18
		'
		Me.Label18.AutoSize = True
		Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label18.Location = New System.Drawing.Point(14, 26)
		Me.Label18.Name = "Label18"
		Me.Label18.Size = New System.Drawing.Size(49, 13)
		Me.Label18.TabIndex = 176
		Me.Label18.Text = "所在地"
		'
		'cmbMst1
		'
		Me.cmbMst1.Location = New System.Drawing.Point(295, 93)
		Me.cmbMst1.Name = "cmbMst1"
		Me.cmbMst1.Size = New System.Drawing.Size(89, 26)
		Me.cmbMst1.TabIndex = 175
		Me.cmbMst1.TabStop = False
		Me.cmbMst1.Text = "変　更"
		Me.cmbMst1.UseVisualStyleBackColor = True
		'
		'txtIryoTel
		'
		Me.txtIryoTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtIryoTel.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtIryoTel.Location = New System.Drawing.Point(101, 76)
		Me.txtIryoTel.Name = "txtIryoTel"
		Me.txtIryoTel.Size = New System.Drawing.Size(149, 20)
		Me.txtIryoTel.TabIndex = 169
		Me.txtIryoTel.TabStop = False
		'
		'Label16
		'
		Me.Label16.AutoSize = True
		Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label16.Location = New System.Drawing.Point(14, 79)
		Me.Label16.Name = "Label16"
		Me.Label16.Size = New System.Drawing.Size(63, 13)
		Me.Label16.TabIndex = 168
		Me.Label16.Text = "電話番号"
		'
		'txtIryoAdr
		'
		Me.txtIryoAdr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtIryoAdr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtIryoAdr.Location = New System.Drawing.Point(101, 23)
		Me.txtIryoAdr.Name = "txtIryoAdr"
		Me.txtIryoAdr.Size = New System.Drawing.Size(344, 20)
		Me.txtIryoAdr.TabIndex = 167
		Me.txtIryoAdr.TabStop = False
		'
		'Label17
		'
		Me.Label17.AutoSize = True
		Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label17.Location = New System.Drawing.Point(13, 52)
		Me.Label17.Name = "Label17"
		Me.Label17.Size = New System.Drawing.Size(0, 13)
		Me.Label17.TabIndex = 166
		'
		'TextBox1
		'
		Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.TextBox1.Location = New System.Drawing.Point(40, 108)
		Me.TextBox1.Name = "TextBox1"
		Me.TextBox1.Size = New System.Drawing.Size(287, 20)
		Me.TextBox1.TabIndex = 313
		'
		'TextBox2
		'
		Me.TextBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox2.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox2.Location = New System.Drawing.Point(355, 129)
		Me.TextBox2.Name = "TextBox2"
		Me.TextBox2.Size = New System.Drawing.Size(77, 20)
		Me.TextBox2.TabIndex = 316
		'
		'TextBox3
		'
		Me.TextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.TextBox3.Location = New System.Drawing.Point(40, 129)
		Me.TextBox3.Name = "TextBox3"
		Me.TextBox3.Size = New System.Drawing.Size(287, 20)
		Me.TextBox3.TabIndex = 315
		'
		'Label6
		'
		Me.Label6.AutoSize = True
		Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label6.Location = New System.Drawing.Point(435, 135)
		Me.Label6.Name = "Label6"
		Me.Label6.Size = New System.Drawing.Size(21, 13)
		Me.Label6.TabIndex = 318
		Me.Label6.Text = "頃"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label7.Location = New System.Drawing.Point(13, 111)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(21, 13)
		Me.Label7.TabIndex = 311
		Me.Label7.Text = "4."
		'
		'TextBox4
		'
		Me.TextBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.TextBox4.Location = New System.Drawing.Point(355, 108)
		Me.TextBox4.Name = "TextBox4"
		Me.TextBox4.Size = New System.Drawing.Size(77, 20)
		Me.TextBox4.TabIndex = 314
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label8.Location = New System.Drawing.Point(13, 132)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(21, 13)
		Me.Label8.TabIndex = 312
		Me.Label8.Text = "5."
		'
		'Label13
		'
		Me.Label13.AutoSize = True
		Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label13.Location = New System.Drawing.Point(435, 113)
		Me.Label13.Name = "Label13"
		Me.Label13.Size = New System.Drawing.Size(21, 13)
		Me.Label13.TabIndex = 317
		Me.Label13.Text = "頃"
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label2.Location = New System.Drawing.Point(133, 19)
		Me.Label2.Name = "Label2"
		Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label2.Size = New System.Drawing.Size(35, 13)
		Me.Label2.TabIndex = 310
		Me.Label2.Text = "病名"
		'
		'txtShindan1
		'
		Me.txtShindan1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShindan1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtShindan1.Location = New System.Drawing.Point(40, 45)
		Me.txtShindan1.Name = "txtShindan1"
		Me.txtShindan1.Size = New System.Drawing.Size(287, 20)
		Me.txtShindan1.TabIndex = 298
		'
		'txtShindan2
		'
		Me.txtShindan2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShindan2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtShindan2.Location = New System.Drawing.Point(40, 66)
		Me.txtShindan2.Name = "txtShindan2"
		Me.txtShindan2.Size = New System.Drawing.Size(287, 20)
		Me.txtShindan2.TabIndex = 300
		'
		'txtHasshoDate3
		'
		Me.txtHasshoDate3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtHasshoDate3.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtHasshoDate3.Location = New System.Drawing.Point(355, 87)
		Me.txtHasshoDate3.Name = "txtHasshoDate3"
		Me.txtHasshoDate3.Size = New System.Drawing.Size(77, 20)
		Me.txtHasshoDate3.TabIndex = 305
		'
		'txtShindan3
		'
		Me.txtShindan3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtShindan3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtShindan3.Location = New System.Drawing.Point(40, 87)
		Me.txtShindan3.Name = "txtShindan3"
		Me.txtShindan3.Size = New System.Drawing.Size(287, 20)
		Me.txtShindan3.TabIndex = 303
		'
		'Label97
		'
		Me.Label97.AutoSize = True
		Me.Label97.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label97.Location = New System.Drawing.Point(435, 93)
		Me.Label97.Name = "Label97"
		Me.Label97.Size = New System.Drawing.Size(21, 13)
		Me.Label97.TabIndex = 309
		Me.Label97.Text = "頃"
		'
		'Label12
		'
		Me.Label12.AutoSize = True
		Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label12.Location = New System.Drawing.Point(13, 69)
		Me.Label12.Name = "Label12"
		Me.Label12.Size = New System.Drawing.Size(21, 13)
		Me.Label12.TabIndex = 295
		Me.Label12.Text = "2."
		'
		'txtHasshoDate2
		'
		Me.txtHasshoDate2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtHasshoDate2.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtHasshoDate2.Location = New System.Drawing.Point(355, 66)
		Me.txtHasshoDate2.Name = "txtHasshoDate2"
		Me.txtHasshoDate2.Size = New System.Drawing.Size(77, 20)
		Me.txtHasshoDate2.TabIndex = 302
		'
		'Label39
		'
		Me.Label39.AutoSize = True
		Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label39.Location = New System.Drawing.Point(13, 90)
		Me.Label39.Name = "Label39"
		Me.Label39.Size = New System.Drawing.Size(21, 13)
		Me.Label39.TabIndex = 297
		Me.Label39.Text = "3."
		'
		'Label94
		'
		Me.Label94.AutoSize = True
		Me.Label94.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label94.Location = New System.Drawing.Point(435, 71)
		Me.Label94.Name = "Label94"
		Me.Label94.Size = New System.Drawing.Size(21, 13)
		Me.Label94.TabIndex = 308
		Me.Label94.Text = "頃"
		'
		'Label43
		'
		Me.Label43.AutoSize = True
		Me.Label43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label43.Location = New System.Drawing.Point(13, 48)
		Me.Label43.Name = "Label43"
		Me.Label43.Size = New System.Drawing.Size(21, 13)
		Me.Label43.TabIndex = 296
		Me.Label43.Text = "1."
		'
		'txtHasshoDate1
		'
		Me.txtHasshoDate1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtHasshoDate1.ImeMode = System.Windows.Forms.ImeMode.Off
		Me.txtHasshoDate1.Location = New System.Drawing.Point(355, 45)
		Me.txtHasshoDate1.Name = "txtHasshoDate1"
		Me.txtHasshoDate1.Size = New System.Drawing.Size(77, 20)
		Me.txtHasshoDate1.TabIndex = 299
		'
		'Label88
		'
		Me.Label88.AutoSize = True
		Me.Label88.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label88.Location = New System.Drawing.Point(352, 21)
		Me.Label88.Name = "Label88"
		Me.Label88.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label88.Size = New System.Drawing.Size(77, 13)
		Me.Label88.TabIndex = 301
		Me.Label88.Text = "発症年月日"
		'
		'Label91
		'
		Me.Label91.AutoSize = True
		Me.Label91.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label91.Location = New System.Drawing.Point(435, 49)
		Me.Label91.Name = "Label91"
		Me.Label91.Size = New System.Drawing.Size(21, 13)
		Me.Label91.TabIndex = 307
		Me.Label91.Text = "頃"
		'
		'PnlMain
		'
		Me.PnlMain.Controls.Add(Me.Label48)
		Me.PnlMain.Controls.Add(Me.Label47)
		Me.PnlMain.Controls.Add(Me.Label45)
		Me.PnlMain.Controls.Add(Me.cmdCp)
		Me.PnlMain.Controls.Add(Me.cmdDel)
		Me.PnlMain.Controls.Add(Me.cmdNew)
		Me.PnlMain.Controls.Add(Me.Label14)
		Me.PnlMain.Controls.Add(Me.Label23)
		Me.PnlMain.Controls.Add(Me.Label36)
		Me.PnlMain.Controls.Add(Me.dgBunsho)
		Me.PnlMain.Location = New System.Drawing.Point(5, 459)
		Me.PnlMain.Name = "PnlMain"
		Me.PnlMain.Size = New System.Drawing.Size(511, 187)
		Me.PnlMain.TabIndex = 294
		'
		'Label48
		'
		Me.Label48.BackColor = System.Drawing.Color.LightGreen
		Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label48.ForeColor = System.Drawing.Color.Black
		Me.Label48.Location = New System.Drawing.Point(391, 40)
		Me.Label48.Name = "Label48"
		Me.Label48.Size = New System.Drawing.Size(90, 20)
		Me.Label48.TabIndex = 345
		Me.Label48.Text = "医師"
		Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label47
		'
		Me.Label47.BackColor = System.Drawing.Color.LightGreen
		Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label47.ForeColor = System.Drawing.Color.Black
		Me.Label47.Location = New System.Drawing.Point(64, 40)
		Me.Label47.Name = "Label47"
		Me.Label47.Size = New System.Drawing.Size(120, 20)
		Me.Label47.TabIndex = 344
		Me.Label47.Text = "記入日"
		Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label45
		'
		Me.Label45.AutoSize = True
		Me.Label45.BackColor = System.Drawing.SystemColors.Control
		Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label45.ForeColor = System.Drawing.Color.Blue
		Me.Label45.Location = New System.Drawing.Point(7, 14)
		Me.Label45.Name = "Label45"
		Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label45.Size = New System.Drawing.Size(198, 19)
		Me.Label45.TabIndex = 339
		Me.Label45.Text = "情報提供書／診断書"
		'
		'cmdCp
		'
		Me.cmdCp.Location = New System.Drawing.Point(345, 11)
		Me.cmdCp.Name = "cmdCp"
		Me.cmdCp.Size = New System.Drawing.Size(72, 28)
		Me.cmdCp.TabIndex = 31
		Me.cmdCp.TabStop = False
		Me.cmdCp.Text = "参照作成"
		Me.cmdCp.UseVisualStyleBackColor = True
		'
		'cmdDel
		'
		Me.cmdDel.Location = New System.Drawing.Point(423, 11)
		Me.cmdDel.Name = "cmdDel"
		Me.cmdDel.Size = New System.Drawing.Size(72, 28)
		Me.cmdDel.TabIndex = 32
		Me.cmdDel.TabStop = False
		Me.cmdDel.Text = "削除"
		Me.cmdDel.UseVisualStyleBackColor = True
		'
		'cmdNew
		'
		Me.cmdNew.Location = New System.Drawing.Point(267, 11)
		Me.cmdNew.Name = "cmdNew"
		Me.cmdNew.Size = New System.Drawing.Size(72, 28)
		Me.cmdNew.TabIndex = 30
		Me.cmdNew.TabStop = False
		Me.cmdNew.Text = "新規作成"
		Me.cmdNew.UseVisualStyleBackColor = True
		'
		'Label14
		'
		Me.Label14.BackColor = System.Drawing.Color.LightGreen
		Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label14.ForeColor = System.Drawing.Color.Black
		Me.Label14.Location = New System.Drawing.Point(185, 40)
		Me.Label14.Name = "Label14"
		Me.Label14.Size = New System.Drawing.Size(75, 20)
		Me.Label14.TabIndex = 331
		Me.Label14.Text = "書類種別"
		Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label23
		'
		Me.Label23.BackColor = System.Drawing.Color.LightGreen
		Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label23.ForeColor = System.Drawing.Color.Black
		Me.Label23.Location = New System.Drawing.Point(12, 40)
		Me.Label23.Name = "Label23"
		Me.Label23.Size = New System.Drawing.Size(50, 20)
		Me.Label23.TabIndex = 330
		Me.Label23.Text = "文書№"
		Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'Label36
		'
		Me.Label36.BackColor = System.Drawing.Color.LightGreen
		Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label36.ForeColor = System.Drawing.Color.Black
		Me.Label36.Location = New System.Drawing.Point(261, 40)
		Me.Label36.Name = "Label36"
		Me.Label36.Size = New System.Drawing.Size(129, 20)
		Me.Label36.TabIndex = 329
		Me.Label36.Text = "病院"
		Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'dgBunsho
		'
		Me.dgBunsho.BackgroundColor = System.Drawing.Color.Silver
		Me.dgBunsho.CaptionBackColor = System.Drawing.SystemColors.MenuHighlight
		Me.dgBunsho.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.dgBunsho.CaptionVisible = False
		Me.dgBunsho.CausesValidation = False
		Me.dgBunsho.ColumnHeadersVisible = False
		Me.dgBunsho.DataMember = ""
		Me.dgBunsho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.dgBunsho.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.dgBunsho.Location = New System.Drawing.Point(11, 63)
		Me.dgBunsho.Name = "dgBunsho"
		Me.dgBunsho.ParentRowsVisible = False
		Me.dgBunsho.ReadOnly = True
		Me.dgBunsho.RowHeadersVisible = False
		Me.dgBunsho.RowSelectMode = False
		Me.dgBunsho.Size = New System.Drawing.Size(493, 116)
		Me.dgBunsho.TabIndex = 33
		Me.dgBunsho.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
		Me.dgBunsho.TabStop = False
		'
		'DataGridTableStyle1
		'
		Me.DataGridTableStyle1.DataGrid = Me.dgBunsho
		Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.BUNSHO_NO, Me.KANJA_NO, Me.記入日, Me.書類名, Me.区分, Me.SAKI_NAME, Me.SAKI_ISHI})
		Me.DataGridTableStyle1.GridLineColor = System.Drawing.Color.Gray
		Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
		Me.DataGridTableStyle1.MappingName = "TableBunsho"
		Me.DataGridTableStyle1.ReadOnly = True
		Me.DataGridTableStyle1.RowHeadersVisible = False
		Me.DataGridTableStyle1.SelectionBackColor = System.Drawing.Color.Blue
		Me.DataGridTableStyle1.SelectionForeColor = System.Drawing.Color.White
		'
		'BUNSHO_NO
		'
		Me.BUNSHO_NO.Alignment = System.Windows.Forms.HorizontalAlignment.Center
		Me.BUNSHO_NO.Format = ""
		Me.BUNSHO_NO.FormatInfo = Nothing
		Me.BUNSHO_NO.MappingName = "BUNSHO_NO"
		Me.BUNSHO_NO.ReadOnly = True
		Me.BUNSHO_NO.Width = 51
		'
		'KANJA_NO
		'
		Me.KANJA_NO.Format = ""
		Me.KANJA_NO.FormatInfo = Nothing
		Me.KANJA_NO.MappingName = "KANJA_NO"
		Me.KANJA_NO.ReadOnly = True
		Me.KANJA_NO.Width = 0
		'
		'記入日
		'
		Me.記入日.Format = ""
		Me.記入日.FormatInfo = Nothing
		Me.記入日.MappingName = "記入日"
		Me.記入日.ReadOnly = True
		Me.記入日.Width = 121
		'
		'書類名
		'
		Me.書類名.Format = ""
		Me.書類名.FormatInfo = Nothing
		Me.書類名.MappingName = "書類名"
		Me.書類名.ReadOnly = True
		Me.書類名.Width = 76
		'
		'区分
		'
		Me.区分.Format = ""
		Me.区分.FormatInfo = Nothing
		Me.区分.MappingName = "区分"
		Me.区分.ReadOnly = True
		Me.区分.Width = 0
		'
		'SAKI_NAME
		'
		Me.SAKI_NAME.Format = ""
		Me.SAKI_NAME.FormatInfo = Nothing
		Me.SAKI_NAME.MappingName = "SAKI_NAME"
		Me.SAKI_NAME.NullText = ""
		Me.SAKI_NAME.ReadOnly = True
		Me.SAKI_NAME.Width = 130
		'
		'SAKI_ISHI
		'
		Me.SAKI_ISHI.Format = ""
		Me.SAKI_ISHI.FormatInfo = Nothing
		Me.SAKI_ISHI.MappingName = "SAKI_ISHI"
		Me.SAKI_ISHI.NullText = ""
		Me.SAKI_ISHI.ReadOnly = True
		Me.SAKI_ISHI.Width = 90
		'
		'frmMain
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 12)
		Me.ClientSize = New System.Drawing.Size(523, 703)
		Me.Controls.Add(Me.PnlMain)
		Me.Controls.Add(Me.GrpKanjya)
		Me.Controls.Add(Me.GrpMoto)
		Me.Controls.Add(Me.Label28)
		Me.F10Text = "取消"
		Me.F12Text = "終了"
		Me.F1Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.F1Text = "ﾊﾞｯｸｱｯﾌﾟ"
		Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MinimizeBox = True
		Me.Name = "frmMain"
		Me.Text = "診断書作成ソフト(Ver5.5)"
		Me.Controls.SetChildIndex(Me.Label28, 0)
		Me.Controls.SetChildIndex(Me.GrpMoto, 0)
		Me.Controls.SetChildIndex(Me.GrpKanjya, 0)
		Me.Controls.SetChildIndex(Me.PnlMain, 0)
		CType(Me.dgMain, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GrpKanjya.ResumeLayout(False)
		Me.GrpKanjya.PerformLayout()
		Me.Panel1.ResumeLayout(False)
		Me.pnlSex.ResumeLayout(False)
		Me.pnlSex.PerformLayout()
		Me.GrpMoto.ResumeLayout(False)
		Me.GrpMoto.PerformLayout()
		Me.PnlMain.ResumeLayout(False)
		Me.PnlMain.PerformLayout()
		CType(Me.dgBunsho, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)

	End Sub
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents lblKensu As System.Windows.Forms.Label
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn9 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn8 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents dgtxtInputableKonpou As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn10 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents dgMain As DorvaVex.DataGrid
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents cmbClr As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txtBirthDay As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents cmbMst4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtShindan1 As System.Windows.Forms.TextBox
    Friend WithEvents txtShindan2 As System.Windows.Forms.TextBox
    Friend WithEvents txtHasshoDate3 As System.Windows.Forms.TextBox
    Friend WithEvents txtShindan3 As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtHasshoDate2 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtHasshoDate1 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents PnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents cmdCp As System.Windows.Forms.Button
    Friend WithEvents cmdDel As System.Windows.Forms.Button
    Friend WithEvents cmdNew As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents dgBunsho As DorvaVex.DataGrid
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents BUNSHO_NO As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents KANJA_NO As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents 記入日 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents 書類名 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents 区分 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SAKI_NAME As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents SAKI_ISHI As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
