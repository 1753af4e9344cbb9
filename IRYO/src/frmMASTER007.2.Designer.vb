<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMASTER007
    Inherits IXTADOR.FormBase

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.RadioButton33 = New System.Windows.Forms.RadioButton
        Me.RadioButton36 = New System.Windows.Forms.RadioButton
        Me.RadioButton37 = New System.Windows.Forms.RadioButton
        Me.RadioButton38 = New System.Windows.Forms.RadioButton
        Me.RadioButton39 = New System.Windows.Forms.RadioButton
        Me.RadioButton40 = New System.Windows.Forms.RadioButton
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.RadioButton41 = New System.Windows.Forms.RadioButton
        Me.RadioButton42 = New System.Windows.Forms.RadioButton
        Me.RadioButton43 = New System.Windows.Forms.RadioButton
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.RadioButton44 = New System.Windows.Forms.RadioButton
        Me.RadioButton45 = New System.Windows.Forms.RadioButton
        Me.RadioButton46 = New System.Windows.Forms.RadioButton
        Me.RadioButton47 = New System.Windows.Forms.RadioButton
        Me.Label107 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.RadioButton48 = New System.Windows.Forms.RadioButton
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.CheckBox3 = New System.Windows.Forms.CheckBox
        Me.CheckBox4 = New System.Windows.Forms.CheckBox
        Me.CheckBox5 = New System.Windows.Forms.CheckBox
        Me.CheckBox6 = New System.Windows.Forms.CheckBox
        Me.RadioButton49 = New System.Windows.Forms.RadioButton
        Me.RadioButton50 = New System.Windows.Forms.RadioButton
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.RadioButton77 = New System.Windows.Forms.RadioButton
        Me.RadioButton78 = New System.Windows.Forms.RadioButton
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.RadioButton79 = New System.Windows.Forms.RadioButton
        Me.RadioButton80 = New System.Windows.Forms.RadioButton
        Me.RadioButton81 = New System.Windows.Forms.RadioButton
        Me.RadioButton82 = New System.Windows.Forms.RadioButton
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.RadioButton83 = New System.Windows.Forms.RadioButton
        Me.RadioButton84 = New System.Windows.Forms.RadioButton
        Me.RadioButton85 = New System.Windows.Forms.RadioButton
        Me.RadioButton86 = New System.Windows.Forms.RadioButton
        Me.RadioButton87 = New System.Windows.Forms.RadioButton
        Me.RadioButton88 = New System.Windows.Forms.RadioButton
        Me.RadioButton89 = New System.Windows.Forms.RadioButton
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.RadioButton90 = New System.Windows.Forms.RadioButton
        Me.RadioButton91 = New System.Windows.Forms.RadioButton
        Me.RadioButton92 = New System.Windows.Forms.RadioButton
        Me.RadioButton93 = New System.Windows.Forms.RadioButton
        Me.RadioButton94 = New System.Windows.Forms.RadioButton
        Me.RadioButton95 = New System.Windows.Forms.RadioButton
        Me.RadioButton96 = New System.Windows.Forms.RadioButton
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.RadioButton97 = New System.Windows.Forms.RadioButton
        Me.RadioButton98 = New System.Windows.Forms.RadioButton
        Me.RadioButton99 = New System.Windows.Forms.RadioButton
        Me.RadioButton100 = New System.Windows.Forms.RadioButton
        Me.RadioButton101 = New System.Windows.Forms.RadioButton
        Me.RadioButton102 = New System.Windows.Forms.RadioButton
        Me.RadioButton103 = New System.Windows.Forms.RadioButton
        Me.RadioButton104 = New System.Windows.Forms.RadioButton
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.RadioButton105 = New System.Windows.Forms.RadioButton
        Me.RadioButton106 = New System.Windows.Forms.RadioButton
        Me.RadioButton107 = New System.Windows.Forms.RadioButton
        Me.RadioButton108 = New System.Windows.Forms.RadioButton
        Me.RadioButton109 = New System.Windows.Forms.RadioButton
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.RadioButton110 = New System.Windows.Forms.RadioButton
        Me.RadioButton111 = New System.Windows.Forms.RadioButton
        Me.RadioButton112 = New System.Windows.Forms.RadioButton
        Me.RadioButton113 = New System.Windows.Forms.RadioButton
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.RadioButton114 = New System.Windows.Forms.RadioButton
        Me.RadioButton115 = New System.Windows.Forms.RadioButton
        Me.RadioButton116 = New System.Windows.Forms.RadioButton
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.CheckBox7 = New System.Windows.Forms.CheckBox
        Me.CheckBox8 = New System.Windows.Forms.CheckBox
        Me.CheckBox9 = New System.Windows.Forms.CheckBox
        Me.CheckBox10 = New System.Windows.Forms.CheckBox
        Me.CheckBox11 = New System.Windows.Forms.CheckBox
        Me.CheckBox12 = New System.Windows.Forms.CheckBox
        Me.RadioButton117 = New System.Windows.Forms.RadioButton
        Me.RadioButton118 = New System.Windows.Forms.RadioButton
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.RadioButton11 = New System.Windows.Forms.RadioButton
        Me.RadioButton12 = New System.Windows.Forms.RadioButton
        Me.RadioButton15 = New System.Windows.Forms.RadioButton
        Me.RadioButton16 = New System.Windows.Forms.RadioButton
        Me.CheckBox77 = New System.Windows.Forms.CheckBox
        Me.CheckBox78 = New System.Windows.Forms.CheckBox
        Me.CheckBox79 = New System.Windows.Forms.CheckBox
        Me.CheckBox80 = New System.Windows.Forms.CheckBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.CheckBox81 = New System.Windows.Forms.CheckBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.RadioButton17 = New System.Windows.Forms.RadioButton
        Me.RadioButton18 = New System.Windows.Forms.RadioButton
        Me.Label92 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.RadioButton19 = New System.Windows.Forms.RadioButton
        Me.RadioButton20 = New System.Windows.Forms.RadioButton
        Me.RadioButton21 = New System.Windows.Forms.RadioButton
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.RadioButton22 = New System.Windows.Forms.RadioButton
        Me.RadioButton24 = New System.Windows.Forms.RadioButton
        Me.RadioButton25 = New System.Windows.Forms.RadioButton
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.RadioButton26 = New System.Windows.Forms.RadioButton
        Me.RadioButton27 = New System.Windows.Forms.RadioButton
        Me.RadioButton28 = New System.Windows.Forms.RadioButton
        Me.RadioButton29 = New System.Windows.Forms.RadioButton
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.RadioButton30 = New System.Windows.Forms.RadioButton
        Me.RadioButton31 = New System.Windows.Forms.RadioButton
        Me.RadioButton32 = New System.Windows.Forms.RadioButton
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.RadioButton34 = New System.Windows.Forms.RadioButton
        Me.RadioButton35 = New System.Windows.Forms.RadioButton
        Me.RadioButton51 = New System.Windows.Forms.RadioButton
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.RadioButton52 = New System.Windows.Forms.RadioButton
        Me.RadioButton53 = New System.Windows.Forms.RadioButton
        Me.RadioButton54 = New System.Windows.Forms.RadioButton
        Me.RadioButton55 = New System.Windows.Forms.RadioButton
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.RadioButton56 = New System.Windows.Forms.RadioButton
        Me.RadioButton57 = New System.Windows.Forms.RadioButton
        Me.Label98 = New System.Windows.Forms.Label
        Me.RadioButton58 = New System.Windows.Forms.RadioButton
        Me.RadioButton59 = New System.Windows.Forms.RadioButton
        Me.Label99 = New System.Windows.Forms.Label
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.TextBox108 = New System.Windows.Forms.TextBox
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.RadioButton60 = New System.Windows.Forms.RadioButton
        Me.RadioButton61 = New System.Windows.Forms.RadioButton
        Me.RadioButton62 = New System.Windows.Forms.RadioButton
        Me.RadioButton63 = New System.Windows.Forms.RadioButton
        Me.TextBox109 = New System.Windows.Forms.TextBox
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.pnlBody = New System.Windows.Forms.Panel
        Me.txtJOB = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.pnlSex = New System.Windows.Forms.Panel
        Me.rbtF = New System.Windows.Forms.RadioButton
        Me.rbtM = New System.Windows.Forms.RadioButton
        Me.txtBirth = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.txtPost = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtTel = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtAdr = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtKana = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.txtCode = New System.Windows.Forms.TextBox
        Me.pnlKey = New System.Windows.Forms.Panel
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.dgMain = New DorvaVex.DataGrid
        Me.pnlBody.SuspendLayout()
        Me.pnlSex.SuspendLayout()
        Me.pnlKey.SuspendLayout()
        CType(Me.dgMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(0, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(100, 23)
        Me.Label20.TabIndex = 0
        '
        'lblKensu
        '
        Me.lblKensu.Location = New System.Drawing.Point(0, 0)
        Me.lblKensu.Name = "lblKensu"
        Me.lblKensu.Size = New System.Drawing.Size(100, 23)
        Me.lblKensu.TabIndex = 0
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Format = ""
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.Width = -1
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Format = ""
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.Width = -1
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Format = ""
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.Width = -1
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Format = ""
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.Width = -1
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Format = ""
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.Width = -1
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Format = ""
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.Width = -1
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Format = ""
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.Width = -1
        '
        'DataGridTextBoxColumn9
        '
        Me.DataGridTextBoxColumn9.Format = ""
        Me.DataGridTextBoxColumn9.FormatInfo = Nothing
        Me.DataGridTextBoxColumn9.Width = -1
        '
        'DataGridTextBoxColumn8
        '
        Me.DataGridTextBoxColumn8.Format = ""
        Me.DataGridTextBoxColumn8.FormatInfo = Nothing
        Me.DataGridTextBoxColumn8.Width = -1
        '
        'dgtxtInputableKonpou
        '
        Me.dgtxtInputableKonpou.Format = ""
        Me.dgtxtInputableKonpou.FormatInfo = Nothing
        Me.dgtxtInputableKonpou.Width = -1
        '
        'DataGridTextBoxColumn10
        '
        Me.DataGridTextBoxColumn10.Format = ""
        Me.DataGridTextBoxColumn10.FormatInfo = Nothing
        Me.DataGridTextBoxColumn10.Width = -1
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 23)
        Me.Label40.TabIndex = 0
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(0, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(100, 23)
        Me.Label41.TabIndex = 0
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(0, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(100, 23)
        Me.Label38.TabIndex = 0
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(100, 23)
        Me.Label37.TabIndex = 0
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(100, 23)
        Me.Label33.TabIndex = 0
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 23)
        Me.Label32.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(0, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(100, 23)
        Me.Label21.TabIndex = 0
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(100, 23)
        Me.Label30.TabIndex = 0
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(0, 0)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(100, 23)
        Me.Label62.TabIndex = 0
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(0, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(100, 23)
        Me.Label63.TabIndex = 0
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(0, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(100, 23)
        Me.Label64.TabIndex = 0
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(100, 23)
        Me.Label65.TabIndex = 0
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(0, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(100, 23)
        Me.Label66.TabIndex = 0
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(0, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(100, 23)
        Me.Label68.TabIndex = 0
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 23)
        Me.Label24.TabIndex = 0
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(100, 23)
        Me.Label25.TabIndex = 0
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 23)
        Me.Label27.TabIndex = 0
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(100, 23)
        Me.Label29.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 23)
        Me.Label3.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 23)
        Me.Label4.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 23)
        Me.Label9.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(100, 23)
        Me.Label10.TabIndex = 0
        '
        'lblGoukei
        '
        Me.lblGoukei.Location = New System.Drawing.Point(0, 0)
        Me.lblGoukei.Name = "lblGoukei"
        Me.lblGoukei.Size = New System.Drawing.Size(100, 23)
        Me.lblGoukei.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 23)
        Me.Label19.TabIndex = 0
        '
        'RadioButton33
        '
        Me.RadioButton33.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton33.TabIndex = 0
        '
        'RadioButton36
        '
        Me.RadioButton36.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton36.TabIndex = 0
        '
        'RadioButton37
        '
        Me.RadioButton37.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton37.TabIndex = 0
        '
        'RadioButton38
        '
        Me.RadioButton38.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton38.TabIndex = 0
        '
        'RadioButton39
        '
        Me.RadioButton39.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton39.TabIndex = 0
        '
        'RadioButton40
        '
        Me.RadioButton40.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton40.TabIndex = 0
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(0, 0)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(100, 19)
        Me.TextBox27.TabIndex = 0
        '
        'RadioButton41
        '
        Me.RadioButton41.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton41.TabIndex = 0
        '
        'RadioButton42
        '
        Me.RadioButton42.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton42.TabIndex = 0
        '
        'RadioButton43
        '
        Me.RadioButton43.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton43.TabIndex = 0
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(0, 0)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(100, 19)
        Me.TextBox28.TabIndex = 0
        '
        'RadioButton44
        '
        Me.RadioButton44.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton44.TabIndex = 0
        '
        'RadioButton45
        '
        Me.RadioButton45.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton45.TabIndex = 0
        '
        'RadioButton46
        '
        Me.RadioButton46.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton46.TabIndex = 0
        '
        'RadioButton47
        '
        Me.RadioButton47.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton47.TabIndex = 0
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(0, 0)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(100, 23)
        Me.Label107.TabIndex = 0
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(0, 0)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(100, 19)
        Me.TextBox50.TabIndex = 0
        '
        'RadioButton48
        '
        Me.RadioButton48.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton48.TabIndex = 0
        '
        'Label108
        '
        Me.Label108.Location = New System.Drawing.Point(0, 0)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(100, 23)
        Me.Label108.TabIndex = 0
        '
        'Label109
        '
        Me.Label109.Location = New System.Drawing.Point(0, 0)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(100, 23)
        Me.Label109.TabIndex = 0
        '
        'Label110
        '
        Me.Label110.Location = New System.Drawing.Point(0, 0)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(100, 23)
        Me.Label110.TabIndex = 0
        '
        'Label111
        '
        Me.Label111.Location = New System.Drawing.Point(0, 0)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(100, 23)
        Me.Label111.TabIndex = 0
        '
        'Label112
        '
        Me.Label112.Location = New System.Drawing.Point(0, 0)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(100, 23)
        Me.Label112.TabIndex = 0
        '
        'Label113
        '
        Me.Label113.Location = New System.Drawing.Point(0, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(100, 23)
        Me.Label113.TabIndex = 0
        '
        'Label114
        '
        Me.Label114.Location = New System.Drawing.Point(0, 0)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(100, 23)
        Me.Label114.TabIndex = 0
        '
        'Label115
        '
        Me.Label115.Location = New System.Drawing.Point(0, 0)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(100, 23)
        Me.Label115.TabIndex = 0
        '
        'Label116
        '
        Me.Label116.Location = New System.Drawing.Point(0, 0)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(100, 23)
        Me.Label116.TabIndex = 0
        '
        'Label117
        '
        Me.Label117.Location = New System.Drawing.Point(0, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(100, 23)
        Me.Label117.TabIndex = 0
        '
        'Label118
        '
        Me.Label118.Location = New System.Drawing.Point(0, 0)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(100, 23)
        Me.Label118.TabIndex = 0
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(0, 0)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(100, 23)
        Me.Label119.TabIndex = 0
        '
        'Label120
        '
        Me.Label120.Location = New System.Drawing.Point(0, 0)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(100, 23)
        Me.Label120.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        '
        'Label121
        '
        Me.Label121.Location = New System.Drawing.Point(0, 0)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(100, 23)
        Me.Label121.TabIndex = 0
        '
        'Label122
        '
        Me.Label122.Location = New System.Drawing.Point(0, 0)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(100, 23)
        Me.Label122.TabIndex = 0
        '
        'Label123
        '
        Me.Label123.Location = New System.Drawing.Point(0, 0)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(100, 23)
        Me.Label123.TabIndex = 0
        '
        'Label124
        '
        Me.Label124.Location = New System.Drawing.Point(0, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(100, 23)
        Me.Label124.TabIndex = 0
        '
        'Label125
        '
        Me.Label125.Location = New System.Drawing.Point(0, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(100, 23)
        Me.Label125.TabIndex = 0
        '
        'Label126
        '
        Me.Label126.Location = New System.Drawing.Point(0, 0)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(100, 23)
        Me.Label126.TabIndex = 0
        '
        'Label127
        '
        Me.Label127.Location = New System.Drawing.Point(0, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(100, 23)
        Me.Label127.TabIndex = 0
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(0, 0)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(100, 19)
        Me.TextBox51.TabIndex = 0
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(0, 0)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(100, 19)
        Me.TextBox52.TabIndex = 0
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(0, 0)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(100, 19)
        Me.TextBox53.TabIndex = 0
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(0, 0)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(100, 19)
        Me.TextBox54.TabIndex = 0
        '
        'Label128
        '
        Me.Label128.Location = New System.Drawing.Point(0, 0)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(100, 23)
        Me.Label128.TabIndex = 0
        '
        'Label129
        '
        Me.Label129.Location = New System.Drawing.Point(0, 0)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(100, 23)
        Me.Label129.TabIndex = 0
        '
        'Label130
        '
        Me.Label130.Location = New System.Drawing.Point(0, 0)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(100, 23)
        Me.Label130.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(0, 0)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(100, 19)
        Me.TextBox55.TabIndex = 0
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(0, 0)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(100, 19)
        Me.TextBox56.TabIndex = 0
        '
        'Label131
        '
        Me.Label131.Location = New System.Drawing.Point(0, 0)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(100, 23)
        Me.Label131.TabIndex = 0
        '
        'Label132
        '
        Me.Label132.Location = New System.Drawing.Point(0, 0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(100, 23)
        Me.Label132.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox1.TabIndex = 0
        '
        'CheckBox2
        '
        Me.CheckBox2.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox2.TabIndex = 0
        '
        'CheckBox3
        '
        Me.CheckBox3.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox3.TabIndex = 0
        '
        'CheckBox4
        '
        Me.CheckBox4.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox4.TabIndex = 0
        '
        'CheckBox5
        '
        Me.CheckBox5.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox5.TabIndex = 0
        '
        'CheckBox6
        '
        Me.CheckBox6.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox6.TabIndex = 0
        '
        'RadioButton49
        '
        Me.RadioButton49.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton49.TabIndex = 0
        '
        'RadioButton50
        '
        Me.RadioButton50.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton50.TabIndex = 0
        '
        'Label133
        '
        Me.Label133.Location = New System.Drawing.Point(0, 0)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(100, 23)
        Me.Label133.TabIndex = 0
        '
        'Label134
        '
        Me.Label134.Location = New System.Drawing.Point(0, 0)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(100, 23)
        Me.Label134.TabIndex = 0
        '
        'Label135
        '
        Me.Label135.Location = New System.Drawing.Point(0, 0)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(100, 23)
        Me.Label135.TabIndex = 0
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(0, 0)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(100, 19)
        Me.TextBox61.TabIndex = 0
        '
        'RadioButton77
        '
        Me.RadioButton77.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton77.TabIndex = 0
        '
        'RadioButton78
        '
        Me.RadioButton78.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton78.TabIndex = 0
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(0, 0)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(100, 19)
        Me.TextBox62.TabIndex = 0
        '
        'RadioButton79
        '
        Me.RadioButton79.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton79.TabIndex = 0
        '
        'RadioButton80
        '
        Me.RadioButton80.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton80.Name = "RadioButton80"
        Me.RadioButton80.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton80.TabIndex = 0
        '
        'RadioButton81
        '
        Me.RadioButton81.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton81.Name = "RadioButton81"
        Me.RadioButton81.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton81.TabIndex = 0
        '
        'RadioButton82
        '
        Me.RadioButton82.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton82.Name = "RadioButton82"
        Me.RadioButton82.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton82.TabIndex = 0
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(0, 0)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(100, 19)
        Me.TextBox63.TabIndex = 0
        '
        'RadioButton83
        '
        Me.RadioButton83.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton83.Name = "RadioButton83"
        Me.RadioButton83.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton83.TabIndex = 0
        '
        'RadioButton84
        '
        Me.RadioButton84.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton84.Name = "RadioButton84"
        Me.RadioButton84.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton84.TabIndex = 0
        '
        'RadioButton85
        '
        Me.RadioButton85.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton85.Name = "RadioButton85"
        Me.RadioButton85.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton85.TabIndex = 0
        '
        'RadioButton86
        '
        Me.RadioButton86.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton86.Name = "RadioButton86"
        Me.RadioButton86.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton86.TabIndex = 0
        '
        'RadioButton87
        '
        Me.RadioButton87.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton87.Name = "RadioButton87"
        Me.RadioButton87.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton87.TabIndex = 0
        '
        'RadioButton88
        '
        Me.RadioButton88.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton88.Name = "RadioButton88"
        Me.RadioButton88.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton88.TabIndex = 0
        '
        'RadioButton89
        '
        Me.RadioButton89.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton89.Name = "RadioButton89"
        Me.RadioButton89.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton89.TabIndex = 0
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(0, 0)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(100, 19)
        Me.TextBox64.TabIndex = 0
        '
        'RadioButton90
        '
        Me.RadioButton90.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton90.Name = "RadioButton90"
        Me.RadioButton90.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton90.TabIndex = 0
        '
        'RadioButton91
        '
        Me.RadioButton91.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton91.Name = "RadioButton91"
        Me.RadioButton91.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton91.TabIndex = 0
        '
        'RadioButton92
        '
        Me.RadioButton92.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton92.Name = "RadioButton92"
        Me.RadioButton92.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton92.TabIndex = 0
        '
        'RadioButton93
        '
        Me.RadioButton93.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton93.Name = "RadioButton93"
        Me.RadioButton93.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton93.TabIndex = 0
        '
        'RadioButton94
        '
        Me.RadioButton94.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton94.Name = "RadioButton94"
        Me.RadioButton94.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton94.TabIndex = 0
        '
        'RadioButton95
        '
        Me.RadioButton95.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton95.Name = "RadioButton95"
        Me.RadioButton95.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton95.TabIndex = 0
        '
        'RadioButton96
        '
        Me.RadioButton96.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton96.Name = "RadioButton96"
        Me.RadioButton96.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton96.TabIndex = 0
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(0, 0)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(100, 19)
        Me.TextBox65.TabIndex = 0
        '
        'RadioButton97
        '
        Me.RadioButton97.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton97.Name = "RadioButton97"
        Me.RadioButton97.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton97.TabIndex = 0
        '
        'RadioButton98
        '
        Me.RadioButton98.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton98.Name = "RadioButton98"
        Me.RadioButton98.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton98.TabIndex = 0
        '
        'RadioButton99
        '
        Me.RadioButton99.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton99.Name = "RadioButton99"
        Me.RadioButton99.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton99.TabIndex = 0
        '
        'RadioButton100
        '
        Me.RadioButton100.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton100.Name = "RadioButton100"
        Me.RadioButton100.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton100.TabIndex = 0
        '
        'RadioButton101
        '
        Me.RadioButton101.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton101.Name = "RadioButton101"
        Me.RadioButton101.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton101.TabIndex = 0
        '
        'RadioButton102
        '
        Me.RadioButton102.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton102.Name = "RadioButton102"
        Me.RadioButton102.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton102.TabIndex = 0
        '
        'RadioButton103
        '
        Me.RadioButton103.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton103.Name = "RadioButton103"
        Me.RadioButton103.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton103.TabIndex = 0
        '
        'RadioButton104
        '
        Me.RadioButton104.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton104.Name = "RadioButton104"
        Me.RadioButton104.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton104.TabIndex = 0
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(0, 0)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(100, 19)
        Me.TextBox66.TabIndex = 0
        '
        'RadioButton105
        '
        Me.RadioButton105.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton105.Name = "RadioButton105"
        Me.RadioButton105.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton105.TabIndex = 0
        '
        'RadioButton106
        '
        Me.RadioButton106.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton106.Name = "RadioButton106"
        Me.RadioButton106.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton106.TabIndex = 0
        '
        'RadioButton107
        '
        Me.RadioButton107.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton107.Name = "RadioButton107"
        Me.RadioButton107.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton107.TabIndex = 0
        '
        'RadioButton108
        '
        Me.RadioButton108.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton108.Name = "RadioButton108"
        Me.RadioButton108.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton108.TabIndex = 0
        '
        'RadioButton109
        '
        Me.RadioButton109.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton109.Name = "RadioButton109"
        Me.RadioButton109.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton109.TabIndex = 0
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 23)
        Me.Label58.TabIndex = 0
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(0, 0)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(100, 19)
        Me.TextBox67.TabIndex = 0
        '
        'RadioButton110
        '
        Me.RadioButton110.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton110.Name = "RadioButton110"
        Me.RadioButton110.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton110.TabIndex = 0
        '
        'RadioButton111
        '
        Me.RadioButton111.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton111.Name = "RadioButton111"
        Me.RadioButton111.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton111.TabIndex = 0
        '
        'RadioButton112
        '
        Me.RadioButton112.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton112.Name = "RadioButton112"
        Me.RadioButton112.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton112.TabIndex = 0
        '
        'RadioButton113
        '
        Me.RadioButton113.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton113.Name = "RadioButton113"
        Me.RadioButton113.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton113.TabIndex = 0
        '
        'Label136
        '
        Me.Label136.Location = New System.Drawing.Point(0, 0)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(100, 23)
        Me.Label136.TabIndex = 0
        '
        'Label137
        '
        Me.Label137.Location = New System.Drawing.Point(0, 0)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(100, 23)
        Me.Label137.TabIndex = 0
        '
        'Label138
        '
        Me.Label138.Location = New System.Drawing.Point(0, 0)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(100, 23)
        Me.Label138.TabIndex = 0
        '
        'RadioButton114
        '
        Me.RadioButton114.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton114.Name = "RadioButton114"
        Me.RadioButton114.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton114.TabIndex = 0
        '
        'RadioButton115
        '
        Me.RadioButton115.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton115.Name = "RadioButton115"
        Me.RadioButton115.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton115.TabIndex = 0
        '
        'RadioButton116
        '
        Me.RadioButton116.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton116.Name = "RadioButton116"
        Me.RadioButton116.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton116.TabIndex = 0
        '
        'Label139
        '
        Me.Label139.Location = New System.Drawing.Point(0, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(100, 23)
        Me.Label139.TabIndex = 0
        '
        'Label140
        '
        Me.Label140.Location = New System.Drawing.Point(0, 0)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(100, 23)
        Me.Label140.TabIndex = 0
        '
        'Label141
        '
        Me.Label141.Location = New System.Drawing.Point(0, 0)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(100, 23)
        Me.Label141.TabIndex = 0
        '
        'Label142
        '
        Me.Label142.Location = New System.Drawing.Point(0, 0)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(100, 23)
        Me.Label142.TabIndex = 0
        '
        'Label143
        '
        Me.Label143.Location = New System.Drawing.Point(0, 0)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(100, 23)
        Me.Label143.TabIndex = 0
        '
        'Label144
        '
        Me.Label144.Location = New System.Drawing.Point(0, 0)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(100, 23)
        Me.Label144.TabIndex = 0
        '
        'Label145
        '
        Me.Label145.Location = New System.Drawing.Point(0, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(100, 23)
        Me.Label145.TabIndex = 0
        '
        'Label146
        '
        Me.Label146.Location = New System.Drawing.Point(0, 0)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(100, 23)
        Me.Label146.TabIndex = 0
        '
        'Label147
        '
        Me.Label147.Location = New System.Drawing.Point(0, 0)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(100, 23)
        Me.Label147.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        '
        'Label148
        '
        Me.Label148.Location = New System.Drawing.Point(0, 0)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(100, 23)
        Me.Label148.TabIndex = 0
        '
        'Label149
        '
        Me.Label149.Location = New System.Drawing.Point(0, 0)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(100, 23)
        Me.Label149.TabIndex = 0
        '
        'Label150
        '
        Me.Label150.Location = New System.Drawing.Point(0, 0)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(100, 23)
        Me.Label150.TabIndex = 0
        '
        'Label151
        '
        Me.Label151.Location = New System.Drawing.Point(0, 0)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(100, 23)
        Me.Label151.TabIndex = 0
        '
        'Label152
        '
        Me.Label152.Location = New System.Drawing.Point(0, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(100, 23)
        Me.Label152.TabIndex = 0
        '
        'Label153
        '
        Me.Label153.Location = New System.Drawing.Point(0, 0)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(100, 23)
        Me.Label153.TabIndex = 0
        '
        'Label154
        '
        Me.Label154.Location = New System.Drawing.Point(0, 0)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(100, 23)
        Me.Label154.TabIndex = 0
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(0, 0)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(100, 19)
        Me.TextBox68.TabIndex = 0
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(0, 0)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(100, 19)
        Me.TextBox69.TabIndex = 0
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(0, 0)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(100, 19)
        Me.TextBox70.TabIndex = 0
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(0, 0)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(100, 19)
        Me.TextBox71.TabIndex = 0
        '
        'Label155
        '
        Me.Label155.Location = New System.Drawing.Point(0, 0)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(100, 23)
        Me.Label155.TabIndex = 0
        '
        'Label156
        '
        Me.Label156.Location = New System.Drawing.Point(0, 0)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(100, 23)
        Me.Label156.TabIndex = 0
        '
        'Label157
        '
        Me.Label157.Location = New System.Drawing.Point(0, 0)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(100, 23)
        Me.Label157.TabIndex = 0
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox7.TabIndex = 0
        Me.GroupBox7.TabStop = False
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(0, 0)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(100, 19)
        Me.TextBox72.TabIndex = 0
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(0, 0)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(100, 19)
        Me.TextBox73.TabIndex = 0
        '
        'Label158
        '
        Me.Label158.Location = New System.Drawing.Point(0, 0)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(100, 23)
        Me.Label158.TabIndex = 0
        '
        'Label159
        '
        Me.Label159.Location = New System.Drawing.Point(0, 0)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(100, 23)
        Me.Label159.TabIndex = 0
        '
        'CheckBox7
        '
        Me.CheckBox7.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox7.TabIndex = 0
        '
        'CheckBox8
        '
        Me.CheckBox8.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox8.TabIndex = 0
        '
        'CheckBox9
        '
        Me.CheckBox9.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox9.Name = "CheckBox9"
        Me.CheckBox9.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox9.TabIndex = 0
        '
        'CheckBox10
        '
        Me.CheckBox10.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox10.Name = "CheckBox10"
        Me.CheckBox10.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox10.TabIndex = 0
        '
        'CheckBox11
        '
        Me.CheckBox11.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox11.Name = "CheckBox11"
        Me.CheckBox11.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox11.TabIndex = 0
        '
        'CheckBox12
        '
        Me.CheckBox12.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox12.Name = "CheckBox12"
        Me.CheckBox12.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox12.TabIndex = 0
        '
        'RadioButton117
        '
        Me.RadioButton117.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton117.Name = "RadioButton117"
        Me.RadioButton117.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton117.TabIndex = 0
        '
        'RadioButton118
        '
        Me.RadioButton118.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton118.Name = "RadioButton118"
        Me.RadioButton118.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton118.TabIndex = 0
        '
        'Label160
        '
        Me.Label160.Location = New System.Drawing.Point(0, 0)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(100, 23)
        Me.Label160.TabIndex = 0
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(0, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(100, 23)
        Me.Label161.TabIndex = 0
        '
        'Label162
        '
        Me.Label162.Location = New System.Drawing.Point(0, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(100, 23)
        Me.Label162.TabIndex = 0
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 23)
        Me.Label14.TabIndex = 0
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(0, 0)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 19)
        Me.TextBox19.TabIndex = 0
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(0, 0)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 19)
        Me.TextBox20.TabIndex = 0
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(0, 0)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(100, 19)
        Me.TextBox35.TabIndex = 0
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 23)
        Me.Label28.TabIndex = 0
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(100, 23)
        Me.Label47.TabIndex = 0
        '
        'RadioButton11
        '
        Me.RadioButton11.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton11.TabIndex = 0
        '
        'RadioButton12
        '
        Me.RadioButton12.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton12.TabIndex = 0
        '
        'RadioButton15
        '
        Me.RadioButton15.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton15.TabIndex = 0
        '
        'RadioButton16
        '
        Me.RadioButton16.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton16.TabIndex = 0
        '
        'CheckBox77
        '
        Me.CheckBox77.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox77.Name = "CheckBox77"
        Me.CheckBox77.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox77.TabIndex = 0
        '
        'CheckBox78
        '
        Me.CheckBox78.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox78.Name = "CheckBox78"
        Me.CheckBox78.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox78.TabIndex = 0
        '
        'CheckBox79
        '
        Me.CheckBox79.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox79.Name = "CheckBox79"
        Me.CheckBox79.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox79.TabIndex = 0
        '
        'CheckBox80
        '
        Me.CheckBox80.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox80.Name = "CheckBox80"
        Me.CheckBox80.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox80.TabIndex = 0
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(0, 0)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(100, 19)
        Me.TextBox36.TabIndex = 0
        '
        'CheckBox81
        '
        Me.CheckBox81.Location = New System.Drawing.Point(0, 0)
        Me.CheckBox81.Name = "CheckBox81"
        Me.CheckBox81.Size = New System.Drawing.Size(104, 24)
        Me.CheckBox81.TabIndex = 0
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(0, 0)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(100, 19)
        Me.TextBox37.TabIndex = 0
        '
        'Label81
        '
        Me.Label81.Location = New System.Drawing.Point(0, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(100, 23)
        Me.Label81.TabIndex = 0
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(0, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(100, 23)
        Me.Label82.TabIndex = 0
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(0, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(100, 23)
        Me.Label83.TabIndex = 0
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(0, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(100, 23)
        Me.Label84.TabIndex = 0
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(0, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(100, 23)
        Me.Label85.TabIndex = 0
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(0, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(100, 23)
        Me.Label86.TabIndex = 0
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(0, 0)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(100, 19)
        Me.TextBox38.TabIndex = 0
        '
        'Label87
        '
        Me.Label87.Location = New System.Drawing.Point(0, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(100, 23)
        Me.Label87.TabIndex = 0
        '
        'Label88
        '
        Me.Label88.Location = New System.Drawing.Point(0, 0)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(100, 23)
        Me.Label88.TabIndex = 0
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(0, 0)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(100, 19)
        Me.TextBox39.TabIndex = 0
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(0, 0)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(100, 19)
        Me.TextBox40.TabIndex = 0
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(0, 0)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(100, 19)
        Me.TextBox41.TabIndex = 0
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(0, 0)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(100, 23)
        Me.Label89.TabIndex = 0
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(0, 0)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(100, 23)
        Me.Label90.TabIndex = 0
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(0, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(100, 23)
        Me.Label91.TabIndex = 0
        '
        'RadioButton17
        '
        Me.RadioButton17.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton17.TabIndex = 0
        '
        'RadioButton18
        '
        Me.RadioButton18.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton18.TabIndex = 0
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(0, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(100, 23)
        Me.Label92.TabIndex = 0
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(0, 0)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(100, 19)
        Me.TextBox42.TabIndex = 0
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(0, 0)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(100, 19)
        Me.TextBox43.TabIndex = 0
        '
        'RadioButton19
        '
        Me.RadioButton19.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton19.TabIndex = 0
        '
        'RadioButton20
        '
        Me.RadioButton20.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton20.TabIndex = 0
        '
        'RadioButton21
        '
        Me.RadioButton21.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton21.TabIndex = 0
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(0, 0)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(100, 19)
        Me.TextBox44.TabIndex = 0
        '
        'RadioButton22
        '
        Me.RadioButton22.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton22.TabIndex = 0
        '
        'RadioButton24
        '
        Me.RadioButton24.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton24.TabIndex = 0
        '
        'RadioButton25
        '
        Me.RadioButton25.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton25.TabIndex = 0
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(0, 0)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(100, 19)
        Me.TextBox45.TabIndex = 0
        '
        'RadioButton26
        '
        Me.RadioButton26.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton26.TabIndex = 0
        '
        'RadioButton27
        '
        Me.RadioButton27.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton27.TabIndex = 0
        '
        'RadioButton28
        '
        Me.RadioButton28.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton28.TabIndex = 0
        '
        'RadioButton29
        '
        Me.RadioButton29.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton29.TabIndex = 0
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(0, 0)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(100, 19)
        Me.TextBox46.TabIndex = 0
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(0, 0)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(100, 19)
        Me.TextBox47.TabIndex = 0
        '
        'RadioButton30
        '
        Me.RadioButton30.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton30.TabIndex = 0
        '
        'RadioButton31
        '
        Me.RadioButton31.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton31.TabIndex = 0
        '
        'RadioButton32
        '
        Me.RadioButton32.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton32.TabIndex = 0
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(0, 0)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(100, 19)
        Me.TextBox48.TabIndex = 0
        '
        'RadioButton34
        '
        Me.RadioButton34.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton34.TabIndex = 0
        '
        'RadioButton35
        '
        Me.RadioButton35.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton35.TabIndex = 0
        '
        'RadioButton51
        '
        Me.RadioButton51.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton51.TabIndex = 0
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(0, 0)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(100, 19)
        Me.TextBox49.TabIndex = 0
        '
        'RadioButton52
        '
        Me.RadioButton52.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton52.TabIndex = 0
        '
        'RadioButton53
        '
        Me.RadioButton53.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton53.TabIndex = 0
        '
        'RadioButton54
        '
        Me.RadioButton54.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton54.TabIndex = 0
        '
        'RadioButton55
        '
        Me.RadioButton55.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton55.TabIndex = 0
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(0, 0)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(100, 19)
        Me.TextBox98.TabIndex = 0
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(0, 0)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(100, 19)
        Me.TextBox100.TabIndex = 0
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(0, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(100, 23)
        Me.Label93.TabIndex = 0
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(0, 0)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(100, 19)
        Me.TextBox101.TabIndex = 0
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(0, 0)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(100, 19)
        Me.TextBox104.TabIndex = 0
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(0, 0)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 23)
        Me.Label94.TabIndex = 0
        '
        'Label95
        '
        Me.Label95.Location = New System.Drawing.Point(0, 0)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(100, 23)
        Me.Label95.TabIndex = 0
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(0, 0)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 23)
        Me.Label96.TabIndex = 0
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(0, 0)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(100, 23)
        Me.Label97.TabIndex = 0
        '
        'RadioButton56
        '
        Me.RadioButton56.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton56.TabIndex = 0
        '
        'RadioButton57
        '
        Me.RadioButton57.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton57.TabIndex = 0
        '
        'Label98
        '
        Me.Label98.Location = New System.Drawing.Point(0, 0)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(100, 23)
        Me.Label98.TabIndex = 0
        '
        'RadioButton58
        '
        Me.RadioButton58.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton58.TabIndex = 0
        '
        'RadioButton59
        '
        Me.RadioButton59.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton59.TabIndex = 0
        '
        'Label99
        '
        Me.Label99.Location = New System.Drawing.Point(0, 0)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(100, 23)
        Me.Label99.TabIndex = 0
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(0, 0)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(100, 19)
        Me.TextBox105.TabIndex = 0
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(0, 0)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(100, 19)
        Me.TextBox106.TabIndex = 0
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(0, 0)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(100, 19)
        Me.TextBox107.TabIndex = 0
        '
        'TextBox108
        '
        Me.TextBox108.Location = New System.Drawing.Point(0, 0)
        Me.TextBox108.Name = "TextBox108"
        Me.TextBox108.Size = New System.Drawing.Size(100, 19)
        Me.TextBox108.TabIndex = 0
        '
        'Label184
        '
        Me.Label184.Location = New System.Drawing.Point(0, 0)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(100, 23)
        Me.Label184.TabIndex = 0
        '
        'Label185
        '
        Me.Label185.Location = New System.Drawing.Point(0, 0)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(100, 23)
        Me.Label185.TabIndex = 0
        '
        'RadioButton60
        '
        Me.RadioButton60.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton60.TabIndex = 0
        '
        'RadioButton61
        '
        Me.RadioButton61.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton61.TabIndex = 0
        '
        'RadioButton62
        '
        Me.RadioButton62.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton62.TabIndex = 0
        '
        'RadioButton63
        '
        Me.RadioButton63.Location = New System.Drawing.Point(0, 0)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(104, 24)
        Me.RadioButton63.TabIndex = 0
        '
        'TextBox109
        '
        Me.TextBox109.Location = New System.Drawing.Point(0, 0)
        Me.TextBox109.Name = "TextBox109"
        Me.TextBox109.Size = New System.Drawing.Size(100, 19)
        Me.TextBox109.TabIndex = 0
        '
        'Label186
        '
        Me.Label186.Location = New System.Drawing.Point(0, 0)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(100, 23)
        Me.Label186.TabIndex = 0
        '
        'Label187
        '
        Me.Label187.Location = New System.Drawing.Point(0, 0)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(100, 23)
        Me.Label187.TabIndex = 0
        '
        'Label188
        '
        Me.Label188.Location = New System.Drawing.Point(0, 0)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(100, 23)
        Me.Label188.TabIndex = 0
        '
        'Label189
        '
        Me.Label189.Location = New System.Drawing.Point(0, 0)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(100, 23)
        Me.Label189.TabIndex = 0
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.txtJOB)
        Me.pnlBody.Controls.Add(Me.Label11)
        Me.pnlBody.Controls.Add(Me.pnlSex)
        Me.pnlBody.Controls.Add(Me.txtBirth)
        Me.pnlBody.Controls.Add(Me.Label51)
        Me.pnlBody.Controls.Add(Me.txtPost)
        Me.pnlBody.Controls.Add(Me.Label8)
        Me.pnlBody.Controls.Add(Me.txtTel)
        Me.pnlBody.Controls.Add(Me.Label7)
        Me.pnlBody.Controls.Add(Me.txtAdr)
        Me.pnlBody.Controls.Add(Me.Label6)
        Me.pnlBody.Controls.Add(Me.Label5)
        Me.pnlBody.Controls.Add(Me.txtKana)
        Me.pnlBody.Controls.Add(Me.Label2)
        Me.pnlBody.Controls.Add(Me.txtName)
        Me.pnlBody.Controls.Add(Me.Label181)
        Me.pnlBody.Location = New System.Drawing.Point(21, 134)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(488, 474)
        Me.pnlBody.TabIndex = 249
        '
        'txtJOB
        '
        Me.txtJOB.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtJOB.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJOB.Location = New System.Drawing.Point(172, 288)
        Me.txtJOB.Name = "txtJOB"
        Me.txtJOB.Size = New System.Drawing.Size(288, 20)
        Me.txtJOB.TabIndex = 8
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 295)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(35, 13)
        Me.Label11.TabIndex = 410
        Me.Label11.Text = "職業"
        '
        'pnlSex
        '
        Me.pnlSex.Controls.Add(Me.rbtF)
        Me.pnlSex.Controls.Add(Me.rbtM)
        Me.pnlSex.Location = New System.Drawing.Point(172, 83)
        Me.pnlSex.Name = "pnlSex"
        Me.pnlSex.Size = New System.Drawing.Size(207, 23)
        Me.pnlSex.TabIndex = 3
        Me.pnlSex.TabStop = True
        '
        'rbtF
        '
        Me.rbtF.AutoSize = True
        Me.rbtF.Location = New System.Drawing.Point(66, 3)
        Me.rbtF.Name = "rbtF"
        Me.rbtF.Size = New System.Drawing.Size(39, 17)
        Me.rbtF.TabIndex = 1
        Me.rbtF.TabStop = True
        Me.rbtF.Text = "女"
        Me.rbtF.UseVisualStyleBackColor = True
        '
        'rbtM
        '
        Me.rbtM.AutoSize = True
        Me.rbtM.Location = New System.Drawing.Point(5, 3)
        Me.rbtM.Name = "rbtM"
        Me.rbtM.Size = New System.Drawing.Size(39, 17)
        Me.rbtM.TabIndex = 0
        Me.rbtM.TabStop = True
        Me.rbtM.Text = "男"
        Me.rbtM.UseVisualStyleBackColor = True
        '
        'txtBirth
        '
        Me.txtBirth.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBirth.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtBirth.Location = New System.Drawing.Point(172, 115)
        Me.txtBirth.Name = "txtBirth"
        Me.txtBirth.Size = New System.Drawing.Size(76, 20)
        Me.txtBirth.TabIndex = 4
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(25, 118)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(63, 13)
        Me.Label51.TabIndex = 408
        Me.Label51.Text = "生年月日"
        '
        'txtPost
        '
        Me.txtPost.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPost.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPost.Location = New System.Drawing.Point(172, 145)
        Me.txtPost.Name = "txtPost"
        Me.txtPost.Size = New System.Drawing.Size(66, 20)
        Me.txtPost.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 148)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 406
        Me.Label8.Text = "郵便番号"
        '
        'txtTel
        '
        Me.txtTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTel.Location = New System.Drawing.Point(172, 258)
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(288, 20)
        Me.txtTel.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(25, 265)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 404
        Me.Label7.Text = "電話番号"
        '
        'txtAdr
        '
        Me.txtAdr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAdr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAdr.Location = New System.Drawing.Point(172, 174)
        Me.txtAdr.Multiline = True
        Me.txtAdr.Name = "txtAdr"
        Me.txtAdr.Size = New System.Drawing.Size(288, 74)
        Me.txtAdr.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 402
        Me.Label6.Text = "住所"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(25, 88)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(35, 13)
        Me.Label5.TabIndex = 400
        Me.Label5.Text = "性別"
        '
        'txtKana
        '
        Me.txtKana.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKana.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txtKana.Location = New System.Drawing.Point(172, 55)
        Me.txtKana.Name = "txtKana"
        Me.txtKana.Size = New System.Drawing.Size(288, 20)
        Me.txtKana.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 398
        Me.Label2.Text = "カナ氏名"
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtName.Location = New System.Drawing.Point(172, 25)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(288, 20)
        Me.txtName.TabIndex = 1
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Location = New System.Drawing.Point(25, 29)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(49, 13)
        Me.Label181.TabIndex = 396
        Me.Label181.Text = "患者名"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Location = New System.Drawing.Point(25, 10)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(63, 13)
        Me.Label180.TabIndex = 395
        Me.Label180.Text = "患者番号"
        '
        'txtCode
        '
        Me.txtCode.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCode.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtCode.Location = New System.Drawing.Point(172, 7)
        Me.txtCode.Name = "txtCode"
        Me.txtCode.Size = New System.Drawing.Size(83, 20)
        Me.txtCode.TabIndex = 0
        '
        'pnlKey
        '
        Me.pnlKey.Controls.Add(Me.txtCode)
        Me.pnlKey.Controls.Add(Me.Label180)
        Me.pnlKey.Location = New System.Drawing.Point(21, 98)
        Me.pnlKey.Name = "pnlKey"
        Me.pnlKey.Size = New System.Drawing.Size(488, 34)
        Me.pnlKey.TabIndex = 250
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Me.dgMain
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = "DefaultTable"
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
        'frmMASTER007
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(7, 13)
        Me.ClientSize = New System.Drawing.Size(1016, 704)
        Me.Controls.Add(Me.pnlKey)
        Me.Controls.Add(Me.pnlBody)
        Me.F10Text = "取消"
        Me.F11Text = "保存"
        Me.F12Text = "終了"
        Me.F1Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.F1Text = "新規作成"
        Me.F2Text = "修正"
        Me.F3Text = "削除"
        Me.F4Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.F6Text = "検索"
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "frmMASTER007"
        Me.Text = "患者マスタ"
        Me.Controls.SetChildIndex(Me.pnlBody, 0)
        Me.Controls.SetChildIndex(Me.pnlKey, 0)
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        Me.pnlSex.ResumeLayout(False)
        Me.pnlSex.PerformLayout()
        Me.pnlKey.ResumeLayout(False)
        Me.pnlKey.PerformLayout()
        CType(Me.dgMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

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
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblGoukei As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton80 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton81 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton82 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton83 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton84 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton85 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton86 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton87 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton88 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton89 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton90 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton91 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton92 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton93 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton94 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton95 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton96 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton97 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton98 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton99 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton100 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton101 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton102 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton103 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton104 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton105 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton106 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton107 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton108 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton109 As System.Windows.Forms.RadioButton
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton110 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton111 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton112 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton113 As System.Windows.Forms.RadioButton
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents RadioButton114 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton115 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton116 As System.Windows.Forms.RadioButton
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton117 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton118 As System.Windows.Forms.RadioButton
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox77 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox78 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox79 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox80 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox81 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents dgMain As DorvaVex.DataGrid
End Class
