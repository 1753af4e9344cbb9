Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmENTRY001
    Inherits IXTADOR.FormBase
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmENTRY001))
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblKensu = New System.Windows.Forms.Label()
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn9 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn8 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.dgtxtInputableKonpou = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.DataGridTextBoxColumn10 = New System.Windows.Forms.DataGridTextBoxColumn()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lblGoukei = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.pnlKey = New System.Windows.Forms.Panel()
        Me.txtCopyBunsho = New System.Windows.Forms.TextBox()
        Me.lblCopyBunsho = New System.Windows.Forms.Label()
        Me.txtBunsho = New System.Windows.Forms.TextBox()
        Me.lblBunsho = New System.Windows.Forms.Label()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.dgMain = New DorvaVex.DataGrid()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtKinyubi = New System.Windows.Forms.DateTimePicker()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.cmdB7 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtKEIKA = New System.Windows.Forms.TextBox()
        Me.cmdB6 = New System.Windows.Forms.Button()
        Me.cmdB5 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtSYOHO = New System.Windows.Forms.TextBox()
        Me.txtBiko = New System.Windows.Forms.TextBox()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.cmdB4 = New System.Windows.Forms.Button()
        Me.cmdB3 = New System.Windows.Forms.Button()
        Me.cmdB2 = New System.Windows.Forms.Button()
        Me.cmdB1 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtGYO = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.cmbTITLE2 = New System.Windows.Forms.ComboBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cmbTITLE1 = New System.Windows.Forms.ComboBox()
        Me.txtBYOJO = New System.Windows.Forms.TextBox()
        Me.txtREKI = New System.Windows.Forms.TextBox()
        Me.txtBYOMEI = New System.Windows.Forms.TextBox()
        Me.txtMOKUTEKI = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmbKEI2 = New System.Windows.Forms.ComboBox()
        Me.cmbKEI1 = New System.Windows.Forms.ComboBox()
        Me.cmbSAKI_KA = New System.Windows.Forms.ComboBox()
        Me.cmbMst5 = New System.Windows.Forms.Button()
        Me.txtSAKI_ISHI = New System.Windows.Forms.TextBox()
        Me.cmbMst4 = New System.Windows.Forms.Button()
        Me.cmbMst3 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtSAKI_NAME = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Tab = New System.Windows.Forms.TabControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.cmbIryoDr = New System.Windows.Forms.ComboBox()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.lblKANNAME = New System.Windows.Forms.Label()
        Me.lblKANID = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlKey.SuspendLayout
        CType(Me.dgMain,System.ComponentModel.ISupportInitialize).BeginInit
        Me.TabPage2.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.GroupBox1.SuspendLayout
        Me.Tab.SuspendLayout
        CType(Me.PictureBox45,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox44,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox47,System.ComponentModel.ISupportInitialize).BeginInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.DataGridTextBoxColumn1.ReadOnly = true
        Me.DataGridTextBoxColumn1.Width = 70
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = "得意先"
        Me.DataGridTextBoxColumn2.MappingName = "略称"
        Me.DataGridTextBoxColumn2.NullText = ""
        Me.DataGridTextBoxColumn2.ReadOnly = true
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
        Me.DataGridTextBoxColumn3.ReadOnly = true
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
        Me.DataGridTextBoxColumn4.ReadOnly = true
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
        Me.DataGridTextBoxColumn5.ReadOnly = true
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
        Me.DataGridTextBoxColumn6.ReadOnly = true
        Me.DataGridTextBoxColumn6.Width = 70
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = "納期"
        Me.DataGridTextBoxColumn7.MappingName = "指定納期"
        Me.DataGridTextBoxColumn7.NullText = ""
        Me.DataGridTextBoxColumn7.ReadOnly = true
        Me.DataGridTextBoxColumn7.Width = 80
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.HeaderText = "指定納期"
        Me.DataGridTextBoxColumn9.MappingName = "顧客指定納期"
        Me.DataGridTextBoxColumn9.NullText = ""
        Me.DataGridTextBoxColumn9.ReadOnly = true
        Me.DataGridTextBoxColumn9.Width = 80
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.HeaderText = "梱包"
        Me.DataGridTextBoxColumn8.MappingName = "進捗情報"
        Me.DataGridTextBoxColumn8.NullText = ""
        Me.DataGridTextBoxColumn8.ReadOnly = true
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
        Me.DataGridTextBoxColumn10.ReadOnly = true
        Me.DataGridTextBoxColumn10.Width = 50
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Blue
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label40.Location = New System.Drawing.Point(848, 60)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(64, 3)
        Me.Label40.TabIndex = 114
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Blue
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label41.Location = New System.Drawing.Point(912, 60)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 3)
        Me.Label41.TabIndex = 113
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label38.Location = New System.Drawing.Point(852, 40)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(56, 18)
        Me.Label38.TabIndex = 112
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label33.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label33.Location = New System.Drawing.Point(488, 60)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(84, 3)
        Me.Label33.TabIndex = 110
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label32.Location = New System.Drawing.Point(404, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 18)
        Me.Label32.TabIndex = 109
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label30.Location = New System.Drawing.Point(8, 308)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(184, 28)
        Me.Label30.TabIndex = 77
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label63.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label63.Location = New System.Drawing.Point(44, 60)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(84, 3)
        Me.Label63.TabIndex = 20
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label65.Location = New System.Drawing.Point(128, 60)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(192, 3)
        Me.Label65.TabIndex = 17
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label68.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label68.Location = New System.Drawing.Point(320, 60)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(84, 3)
        Me.Label68.TabIndex = 21
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label25.Location = New System.Drawing.Point(404, 60)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(84, 3)
        Me.Label25.TabIndex = 21
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label29.Location = New System.Drawing.Point(572, 60)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 3)
        Me.Label29.TabIndex = 21
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label4.Location = New System.Drawing.Point(656, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 3)
        Me.Label4.TabIndex = 21
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label10.Location = New System.Drawing.Point(472, 327)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 3)
        Me.Label10.TabIndex = 21
        '
        'lblGoukei
        '
        Me.lblGoukei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGoukei.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblGoukei.Location = New System.Drawing.Point(566, 304)
        Me.lblGoukei.Name = "lblGoukei"
        Me.lblGoukei.Size = New System.Drawing.Size(90, 26)
        Me.lblGoukei.TabIndex = 196
        Me.lblGoukei.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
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
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label19.Location = New System.Drawing.Point(752, 60)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 3)
        Me.Label19.TabIndex = 233
        '
        'pnlKey
        '
        Me.pnlKey.BackColor = System.Drawing.SystemColors.Control
        Me.pnlKey.Controls.Add(Me.txtCopyBunsho)
        Me.pnlKey.Controls.Add(Me.lblCopyBunsho)
        Me.pnlKey.Controls.Add(Me.txtBunsho)
        Me.pnlKey.Controls.Add(Me.lblBunsho)
        Me.pnlKey.Location = New System.Drawing.Point(540, 53)
        Me.pnlKey.Name = "pnlKey"
        Me.pnlKey.Size = New System.Drawing.Size(351, 30)
        Me.pnlKey.TabIndex = 0
        '
        'txtCopyBunsho
        '
        Me.txtCopyBunsho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtCopyBunsho.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCopyBunsho.Location = New System.Drawing.Point(261, 3)
        Me.txtCopyBunsho.Name = "txtCopyBunsho"
        Me.txtCopyBunsho.Size = New System.Drawing.Size(83, 20)
        Me.txtCopyBunsho.TabIndex = 2
        '
        'lblCopyBunsho
        '
        Me.lblCopyBunsho.AutoSize = true
        Me.lblCopyBunsho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblCopyBunsho.Location = New System.Drawing.Point(165, 7)
        Me.lblCopyBunsho.Name = "lblCopyBunsho"
        Me.lblCopyBunsho.Size = New System.Drawing.Size(91, 13)
        Me.lblCopyBunsho.TabIndex = 247
        Me.lblCopyBunsho.Text = "参照文書番号"
        '
        'txtBunsho
        '
        Me.txtBunsho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtBunsho.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBunsho.Location = New System.Drawing.Point(68, 3)
        Me.txtBunsho.Name = "txtBunsho"
        Me.txtBunsho.Size = New System.Drawing.Size(83, 20)
        Me.txtBunsho.TabIndex = 1
        '
        'lblBunsho
        '
        Me.lblBunsho.AutoSize = true
        Me.lblBunsho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblBunsho.Location = New System.Drawing.Point(1, 7)
        Me.lblBunsho.Name = "lblBunsho"
        Me.lblBunsho.Size = New System.Drawing.Size(63, 13)
        Me.lblBunsho.TabIndex = 245
        Me.lblBunsho.Text = "文書番号"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgMain
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "DefaultTable"
        '
        'dgMain
        '
        Me.dgMain.AllowSorting = false
        Me.dgMain.CaptionFont = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold)
        Me.dgMain.CaptionVisible = false
        Me.dgMain.ColumnHeadersVisible = false
        Me.dgMain.DataMember = ""
        Me.dgMain.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dgMain.Location = New System.Drawing.Point(8, 64)
        Me.dgMain.Name = "dgMain"
        Me.dgMain.RowSelectMode = false
        Me.dgMain.Size = New System.Drawing.Size(964, 236)
        Me.dgMain.TabIndex = 197
        '
        'Label28
        '
        Me.Label28.AutoEllipsis = true
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(249, 11)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(501, 27)
        Me.Label28.TabIndex = 251
        Me.Label28.Text = "診療情報提供書"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 13)
        Me.Label2.TabIndex = 291
        Me.Label2.Text = "記入日"
        '
        'txtKinyubi
        '
        Me.txtKinyubi.Location = New System.Drawing.Point(84, 60)
        Me.txtKinyubi.Name = "txtKinyubi"
        Me.txtKinyubi.Size = New System.Drawing.Size(138, 20)
        Me.txtKinyubi.TabIndex = 290
        Me.txtKinyubi.TabStop = false
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabPage2.Controls.Add(Me.cmdB7)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.txtKEIKA)
        Me.TabPage2.Controls.Add(Me.cmdB6)
        Me.TabPage2.Controls.Add(Me.cmdB5)
        Me.TabPage2.Controls.Add(Me.Label49)
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.txtSYOHO)
        Me.TabPage2.Controls.Add(Me.txtBiko)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1000, 526)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "２頁目"
        '
        'cmdB7
        '
        Me.cmdB7.Image = CType(resources.GetObject("cmdB7.Image"),System.Drawing.Image)
        Me.cmdB7.Location = New System.Drawing.Point(104, 16)
        Me.cmdB7.Name = "cmdB7"
        Me.cmdB7.Size = New System.Drawing.Size(79, 26)
        Me.cmdB7.TabIndex = 331
        Me.cmdB7.TabStop = false
        Me.cmdB7.UseVisualStyleBackColor = true
        '
        'Label12
        '
        Me.Label12.AutoSize = true
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(17, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(67, 13)
        Me.Label12.TabIndex = 324
        Me.Label12.Text = "治療経過"
        '
        'txtKEIKA
        '
        Me.txtKEIKA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtKEIKA.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtKEIKA.Location = New System.Drawing.Point(20, 45)
        Me.txtKEIKA.Multiline = true
        Me.txtKEIKA.Name = "txtKEIKA"
        Me.txtKEIKA.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtKEIKA.Size = New System.Drawing.Size(673, 112)
        Me.txtKEIKA.TabIndex = 300
        '
        'cmdB6
        '
        Me.cmdB6.Image = CType(resources.GetObject("cmdB6.Image"),System.Drawing.Image)
        Me.cmdB6.Location = New System.Drawing.Point(104, 317)
        Me.cmdB6.Name = "cmdB6"
        Me.cmdB6.Size = New System.Drawing.Size(79, 26)
        Me.cmdB6.TabIndex = 333
        Me.cmdB6.TabStop = false
        Me.cmdB6.UseVisualStyleBackColor = true
        '
        'cmdB5
        '
        Me.cmdB5.Image = CType(resources.GetObject("cmdB5.Image"),System.Drawing.Image)
        Me.cmdB5.Location = New System.Drawing.Point(104, 170)
        Me.cmdB5.Name = "cmdB5"
        Me.cmdB5.Size = New System.Drawing.Size(79, 26)
        Me.cmdB5.TabIndex = 332
        Me.cmdB5.TabStop = false
        Me.cmdB5.UseVisualStyleBackColor = true
        '
        'Label49
        '
        Me.Label49.AutoSize = true
        Me.Label49.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(16, 183)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(82, 13)
        Me.Label49.TabIndex = 313
        Me.Label49.Text = "現在の処方"
        '
        'Label46
        '
        Me.Label46.AutoSize = true
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(17, 330)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(37, 13)
        Me.Label46.TabIndex = 312
        Me.Label46.Text = "備考"
        '
        'txtSYOHO
        '
        Me.txtSYOHO.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtSYOHO.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSYOHO.Location = New System.Drawing.Point(19, 199)
        Me.txtSYOHO.Multiline = true
        Me.txtSYOHO.Name = "txtSYOHO"
        Me.txtSYOHO.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSYOHO.Size = New System.Drawing.Size(673, 99)
        Me.txtSYOHO.TabIndex = 310
        '
        'txtBiko
        '
        Me.txtBiko.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtBiko.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBiko.Location = New System.Drawing.Point(19, 346)
        Me.txtBiko.Multiline = true
        Me.txtBiko.Name = "txtBiko"
        Me.txtBiko.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBiko.Size = New System.Drawing.Size(673, 45)
        Me.txtBiko.TabIndex = 320
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.TabPage1.Controls.Add(Me.cmdB4)
        Me.TabPage1.Controls.Add(Me.cmdB3)
        Me.TabPage1.Controls.Add(Me.cmdB2)
        Me.TabPage1.Controls.Add(Me.cmdB1)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.txtGYO)
        Me.TabPage1.Controls.Add(Me.Label48)
        Me.TabPage1.Controls.Add(Me.cmbTITLE2)
        Me.TabPage1.Controls.Add(Me.Label47)
        Me.TabPage1.Controls.Add(Me.cmbTITLE1)
        Me.TabPage1.Controls.Add(Me.txtBYOJO)
        Me.TabPage1.Controls.Add(Me.txtREKI)
        Me.TabPage1.Controls.Add(Me.txtBYOMEI)
        Me.TabPage1.Controls.Add(Me.txtMOKUTEKI)
        Me.TabPage1.Controls.Add(Me.Label36)
        Me.TabPage1.Controls.Add(Me.Label35)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1000, 525)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "１頁目"
        '
        'cmdB4
        '
        Me.cmdB4.Image = CType(resources.GetObject("cmdB4.Image"),System.Drawing.Image)
        Me.cmdB4.Location = New System.Drawing.Point(194, 316)
        Me.cmdB4.Name = "cmdB4"
        Me.cmdB4.Size = New System.Drawing.Size(79, 26)
        Me.cmdB4.TabIndex = 317
        Me.cmdB4.TabStop = false
        Me.cmdB4.UseVisualStyleBackColor = true
        '
        'cmdB3
        '
        Me.cmdB3.Image = CType(resources.GetObject("cmdB3.Image"),System.Drawing.Image)
        Me.cmdB3.Location = New System.Drawing.Point(194, 229)
        Me.cmdB3.Name = "cmdB3"
        Me.cmdB3.Size = New System.Drawing.Size(79, 26)
        Me.cmdB3.TabIndex = 316
        Me.cmdB3.TabStop = false
        Me.cmdB3.UseVisualStyleBackColor = true
        '
        'cmdB2
        '
        Me.cmdB2.Image = CType(resources.GetObject("cmdB2.Image"),System.Drawing.Image)
        Me.cmdB2.Location = New System.Drawing.Point(91, 147)
        Me.cmdB2.Name = "cmdB2"
        Me.cmdB2.Size = New System.Drawing.Size(79, 26)
        Me.cmdB2.TabIndex = 315
        Me.cmdB2.TabStop = false
        Me.cmdB2.UseVisualStyleBackColor = true
        '
        'cmdB1
        '
        Me.cmdB1.Image = CType(resources.GetObject("cmdB1.Image"),System.Drawing.Image)
        Me.cmdB1.Location = New System.Drawing.Point(91, 89)
        Me.cmdB1.Name = "cmdB1"
        Me.cmdB1.Size = New System.Drawing.Size(79, 26)
        Me.cmdB1.TabIndex = 314
        Me.cmdB1.TabStop = false
        Me.cmdB1.UseVisualStyleBackColor = true
        '
        'Label8
        '
        Me.Label8.AutoSize = true
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label8.Location = New System.Drawing.Point(711, 401)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 313
        Me.Label8.Text = "現在"
        Me.Label8.Visible = false
        '
        'Label5
        '
        Me.Label5.AutoSize = true
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label5.Location = New System.Drawing.Point(739, 420)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 312
        Me.Label5.Text = "行"
        Me.Label5.Visible = false
        '
        'txtGYO
        '
        Me.txtGYO.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtGYO.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtGYO.Location = New System.Drawing.Point(714, 414)
        Me.txtGYO.Name = "txtGYO"
        Me.txtGYO.Size = New System.Drawing.Size(23, 23)
        Me.txtGYO.TabIndex = 311
        Me.txtGYO.TabStop = false
        Me.txtGYO.Visible = false
        '
        'Label48
        '
        Me.Label48.AutoSize = true
        Me.Label48.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label48.Location = New System.Drawing.Point(559, 329)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(133, 13)
        Me.Label48.TabIndex = 310
        Me.Label48.Text = "(18行まで印字可能)"
        Me.Label48.Visible = false
        '
        'cmbTITLE2
        '
        Me.cmbTITLE2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.cmbTITLE2.FormattingEnabled = true
        Me.cmbTITLE2.Items.AddRange(New Object() {"診療情報提供書"})
        Me.cmbTITLE2.Location = New System.Drawing.Point(112, 49)
        Me.cmbTITLE2.Name = "cmbTITLE2"
        Me.cmbTITLE2.Size = New System.Drawing.Size(202, 27)
        Me.cmbTITLE2.TabIndex = 8
        '
        'Label47
        '
        Me.Label47.AutoSize = true
        Me.Label47.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(20, 30)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(67, 13)
        Me.Label47.TabIndex = 307
        Me.Label47.Text = "タイトル"
        '
        'cmbTITLE1
        '
        Me.cmbTITLE1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.cmbTITLE1.FormattingEnabled = true
        Me.cmbTITLE1.Items.AddRange(New Object() {"紹介状", "御依頼", "御返事", "御連絡"})
        Me.cmbTITLE1.Location = New System.Drawing.Point(13, 49)
        Me.cmbTITLE1.Name = "cmbTITLE1"
        Me.cmbTITLE1.Size = New System.Drawing.Size(93, 27)
        Me.cmbTITLE1.TabIndex = 7
        Me.cmbTITLE1.Visible = false
        '
        'txtBYOJO
        '
        Me.txtBYOJO.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtBYOJO.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBYOJO.Location = New System.Drawing.Point(19, 345)
        Me.txtBYOJO.Multiline = true
        Me.txtBYOJO.Name = "txtBYOJO"
        Me.txtBYOJO.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBYOJO.Size = New System.Drawing.Size(673, 140)
        Me.txtBYOJO.TabIndex = 17
        '
        'txtREKI
        '
        Me.txtREKI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtREKI.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtREKI.Location = New System.Drawing.Point(19, 259)
        Me.txtREKI.Multiline = true
        Me.txtREKI.Name = "txtREKI"
        Me.txtREKI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtREKI.Size = New System.Drawing.Size(673, 45)
        Me.txtREKI.TabIndex = 16
        '
        'txtBYOMEI
        '
        Me.txtBYOMEI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtBYOMEI.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBYOMEI.Location = New System.Drawing.Point(19, 118)
        Me.txtBYOMEI.Name = "txtBYOMEI"
        Me.txtBYOMEI.Size = New System.Drawing.Size(652, 20)
        Me.txtBYOMEI.TabIndex = 14
        '
        'txtMOKUTEKI
        '
        Me.txtMOKUTEKI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtMOKUTEKI.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMOKUTEKI.Location = New System.Drawing.Point(19, 176)
        Me.txtMOKUTEKI.Multiline = true
        Me.txtMOKUTEKI.Name = "txtMOKUTEKI"
        Me.txtMOKUTEKI.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtMOKUTEKI.Size = New System.Drawing.Size(673, 45)
        Me.txtMOKUTEKI.TabIndex = 15
        '
        'Label36
        '
        Me.Label36.AutoSize = true
        Me.Label36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(16, 329)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(172, 13)
        Me.Label36.TabIndex = 296
        Me.Label36.Text = "病状経過及び検査結果等"
        '
        'Label35
        '
        Me.Label35.AutoSize = true
        Me.Label35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(16, 243)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(127, 13)
        Me.Label35.TabIndex = 294
        Me.Label35.Text = "既往歴及び家族歴"
        '
        'Label13
        '
        Me.Label13.AutoSize = true
        Me.Label13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(16, 102)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 13)
        Me.Label13.TabIndex = 289
        Me.Label13.Text = "傷病名"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192,Byte),Integer), CType(CType(255,Byte),Integer), CType(CType(192,Byte),Integer))
        Me.GroupBox1.Controls.Add(Me.cmbKEI2)
        Me.GroupBox1.Controls.Add(Me.cmbKEI1)
        Me.GroupBox1.Controls.Add(Me.cmbSAKI_KA)
        Me.GroupBox1.Controls.Add(Me.cmbMst5)
        Me.GroupBox1.Controls.Add(Me.txtSAKI_ISHI)
        Me.GroupBox1.Controls.Add(Me.cmbMst4)
        Me.GroupBox1.Controls.Add(Me.cmbMst3)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.txtSAKI_NAME)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(372, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(623, 90)
        Me.GroupBox1.TabIndex = 274
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "紹介先"
        '
        'cmbKEI2
        '
        Me.cmbKEI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.cmbKEI2.FormattingEnabled = true
        Me.cmbKEI2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbKEI2.Items.AddRange(New Object() {"", "御侍史", "侍史", "机下"})
        Me.cmbKEI2.Location = New System.Drawing.Point(379, 58)
        Me.cmbKEI2.Name = "cmbKEI2"
        Me.cmbKEI2.Size = New System.Drawing.Size(63, 21)
        Me.cmbKEI2.TabIndex = 13
        '
        'cmbKEI1
        '
        Me.cmbKEI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.cmbKEI1.FormattingEnabled = true
        Me.cmbKEI1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbKEI1.Items.AddRange(New Object() {"", "先生", "様", "殿"})
        Me.cmbKEI1.Location = New System.Drawing.Point(326, 58)
        Me.cmbKEI1.Name = "cmbKEI1"
        Me.cmbKEI1.Size = New System.Drawing.Size(50, 21)
        Me.cmbKEI1.TabIndex = 12
        '
        'cmbSAKI_KA
        '
        Me.cmbSAKI_KA.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.cmbSAKI_KA.FormattingEnabled = true
        Me.cmbSAKI_KA.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbSAKI_KA.Items.AddRange(New Object() {"", "内科", "外科", "整形外科", "形成外科", "脳神経外科", "小児科", "産婦人科", "皮膚科", "泌尿器科", "眼科", "耳鼻咽喉科", "リハビリ科", "放射線科", "精神科", "麻酔科", "神経内科", "心臓血管外科"})
        Me.cmbSAKI_KA.Location = New System.Drawing.Point(101, 58)
        Me.cmbSAKI_KA.Name = "cmbSAKI_KA"
        Me.cmbSAKI_KA.Size = New System.Drawing.Size(110, 21)
        Me.cmbSAKI_KA.TabIndex = 10
        '
        'cmbMst5
        '
        Me.cmbMst5.Location = New System.Drawing.Point(456, 53)
        Me.cmbMst5.Name = "cmbMst5"
        Me.cmbMst5.Size = New System.Drawing.Size(72, 28)
        Me.cmbMst5.TabIndex = 177
        Me.cmbMst5.TabStop = false
        Me.cmbMst5.Text = "保　存"
        Me.cmbMst5.UseVisualStyleBackColor = true
        '
        'txtSAKI_ISHI
        '
        Me.txtSAKI_ISHI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtSAKI_ISHI.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSAKI_ISHI.Location = New System.Drawing.Point(216, 58)
        Me.txtSAKI_ISHI.Name = "txtSAKI_ISHI"
        Me.txtSAKI_ISHI.Size = New System.Drawing.Size(107, 20)
        Me.txtSAKI_ISHI.TabIndex = 11
        '
        'cmbMst4
        '
        Me.cmbMst4.Location = New System.Drawing.Point(538, 21)
        Me.cmbMst4.Name = "cmbMst4"
        Me.cmbMst4.Size = New System.Drawing.Size(72, 53)
        Me.cmbMst4.TabIndex = 176
        Me.cmbMst4.TabStop = false
        Me.cmbMst4.Text = "紹介先 マスタ"
        Me.cmbMst4.UseVisualStyleBackColor = true
        '
        'cmbMst3
        '
        Me.cmbMst3.Location = New System.Drawing.Point(450, 21)
        Me.cmbMst3.Name = "cmbMst3"
        Me.cmbMst3.Size = New System.Drawing.Size(82, 28)
        Me.cmbMst3.TabIndex = 175
        Me.cmbMst3.TabStop = false
        Me.cmbMst3.Text = "検索/一覧"
        Me.cmbMst3.UseVisualStyleBackColor = true
        '
        'Label7
        '
        Me.Label7.AutoSize = true
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 61)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 168
        Me.Label7.Text = "担当医師"
        '
        'txtSAKI_NAME
        '
        Me.txtSAKI_NAME.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txtSAKI_NAME.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSAKI_NAME.Location = New System.Drawing.Point(101, 26)
        Me.txtSAKI_NAME.Name = "txtSAKI_NAME"
        Me.txtSAKI_NAME.Size = New System.Drawing.Size(260, 20)
        Me.txtSAKI_NAME.TabIndex = 9
        '
        'Label6
        '
        Me.Label6.AutoSize = true
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 29)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 166
        Me.Label6.Text = "医療機関名"
        '
        'Label23
        '
        Me.Label23.AutoSize = true
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(16, 160)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(67, 13)
        Me.Label23.TabIndex = 291
        Me.Label23.Text = "紹介目的"
        '
        'Tab
        '
        Me.Tab.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.Tab.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.Tab.Controls.Add(Me.TabPage1)
        Me.Tab.Controls.Add(Me.TabPage2)
        Me.Tab.Location = New System.Drawing.Point(4, 91)
        Me.Tab.Multiline = true
        Me.Tab.Name = "Tab"
        Me.Tab.SelectedIndex = 0
        Me.Tab.Size = New System.Drawing.Size(1008, 555)
        Me.Tab.TabIndex = 289
        Me.Tab.TabStop = false
        '
        'Label11
        '
        Me.Label11.AutoSize = true
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label11.Location = New System.Drawing.Point(258, 63)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(63, 13)
        Me.Label11.TabIndex = 295
        Me.Label11.Text = "医師氏名"
        '
        'cmbIryoDr
        '
        Me.cmbIryoDr.FormattingEnabled = true
        Me.cmbIryoDr.Location = New System.Drawing.Point(334, 60)
        Me.cmbIryoDr.Name = "cmbIryoDr"
        Me.cmbIryoDr.Size = New System.Drawing.Size(149, 21)
        Me.cmbIryoDr.TabIndex = 294
        Me.cmbIryoDr.TabStop = false
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.White
        Me.PictureBox45.Location = New System.Drawing.Point(17, 38)
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.Size = New System.Drawing.Size(300, 1)
        Me.PictureBox45.TabIndex = 566
        Me.PictureBox45.TabStop = false
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.White
        Me.PictureBox44.Location = New System.Drawing.Point(17, 4)
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.Size = New System.Drawing.Size(300, 1)
        Me.PictureBox44.TabIndex = 565
        Me.PictureBox44.TabStop = false
        '
        'lblKANNAME
        '
        Me.lblKANNAME.AutoSize = true
        Me.lblKANNAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.lblKANNAME.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblKANNAME.ForeColor = System.Drawing.Color.White
        Me.lblKANNAME.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblKANNAME.Location = New System.Drawing.Point(112, 23)
        Me.lblKANNAME.Name = "lblKANNAME"
        Me.lblKANNAME.Size = New System.Drawing.Size(199, 13)
        Me.lblKANNAME.TabIndex = 562
        Me.lblKANNAME.Text = "XXXXXXXXXXXXXXXXXXXXXXXX"
        Me.lblKANNAME.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblKANID
        '
        Me.lblKANID.AutoSize = true
        Me.lblKANID.BackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.lblKANID.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lblKANID.ForeColor = System.Drawing.Color.White
        Me.lblKANID.Location = New System.Drawing.Point(112, 7)
        Me.lblKANID.Name = "lblKANID"
        Me.lblKANID.Size = New System.Drawing.Size(87, 13)
        Me.lblKANID.TabIndex = 561
        Me.lblKANID.Text = "XXXXXXXXXX"
        Me.lblKANID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.AutoSize = true
        Me.Label109.BackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.Label109.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(24, 23)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(82, 13)
        Me.Label109.TabIndex = 564
        Me.Label109.Text = "氏　　名："
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.AutoSize = true
        Me.Label108.BackColor = System.Drawing.Color.FromArgb(CType(CType(60,Byte),Integer), CType(CType(158,Byte),Integer), CType(CType(249,Byte),Integer))
        Me.Label108.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Label108.ForeColor = System.Drawing.Color.White
        Me.Label108.Location = New System.Drawing.Point(24, 7)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(82, 13)
        Me.Label108.TabIndex = 563
        Me.Label108.Text = "患者番号："
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.White
        Me.PictureBox47.Location = New System.Drawing.Point(17, 4)
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.Size = New System.Drawing.Size(1, 35)
        Me.PictureBox47.TabIndex = 562
        Me.PictureBox47.TabStop = false
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Location = New System.Drawing.Point(317, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1, 35)
        Me.PictureBox1.TabIndex = 563
        Me.PictureBox1.TabStop = false
        '
        'frmENTRY001
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 704)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox45)
        Me.Controls.Add(Me.PictureBox47)
        Me.Controls.Add(Me.PictureBox44)
        Me.Controls.Add(Me.lblKANNAME)
        Me.Controls.Add(Me.lblKANID)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label108)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.cmbIryoDr)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtKinyubi)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.pnlKey)
        Me.Controls.Add(Me.Tab)
        Me.F10Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!)
        Me.F11Text = "保存"
        Me.F12Text = "終了"
        Me.F1Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.F4Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.F5Text = "印刷"
        Me.F6Text = "検索"
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.Name = "frmENTRY001"
        Me.Text = "診断書作成ソフト"
        Me.Controls.SetChildIndex(Me.Tab, 0)
        Me.Controls.SetChildIndex(Me.pnlKey, 0)
        Me.Controls.SetChildIndex(Me.Label28, 0)
        Me.Controls.SetChildIndex(Me.txtKinyubi, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.cmbIryoDr, 0)
        Me.Controls.SetChildIndex(Me.Label11, 0)
        Me.Controls.SetChildIndex(Me.Label108, 0)
        Me.Controls.SetChildIndex(Me.Label109, 0)
        Me.Controls.SetChildIndex(Me.lblKANID, 0)
        Me.Controls.SetChildIndex(Me.lblKANNAME, 0)
        Me.Controls.SetChildIndex(Me.PictureBox44, 0)
        Me.Controls.SetChildIndex(Me.PictureBox47, 0)
        Me.Controls.SetChildIndex(Me.PictureBox45, 0)
        Me.Controls.SetChildIndex(Me.PictureBox1, 0)
        Me.pnlKey.ResumeLayout(false)
        Me.pnlKey.PerformLayout
        CType(Me.dgMain,System.ComponentModel.ISupportInitialize).EndInit
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage2.PerformLayout
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage1.PerformLayout
        Me.GroupBox1.ResumeLayout(false)
        Me.GroupBox1.PerformLayout
        Me.Tab.ResumeLayout(false)
        CType(Me.PictureBox45,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox44,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox47,System.ComponentModel.ISupportInitialize).EndInit
        CType(Me.PictureBox1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub
#End Region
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
    Friend WithEvents cmdB7 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents cmdB6 As System.Windows.Forms.Button
    Friend WithEvents cmdB5 As System.Windows.Forms.Button
    Friend WithEvents cmdB4 As System.Windows.Forms.Button
    Friend WithEvents cmdB3 As System.Windows.Forms.Button
    Friend WithEvents cmdB2 As System.Windows.Forms.Button
    Friend WithEvents cmdB1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
