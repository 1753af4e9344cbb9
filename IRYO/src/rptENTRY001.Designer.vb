Partial Public Class rptENTRY001
    Inherits GrapeCity.ActiveReports.SectionReport

    'メモ:  以下のプロシージャは、デザイナーに必要です。
    'デザイナーを使用して変更可能です。  
    'コード エディターを使って変更しないで下さい。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.txtTITLE1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtTITLE2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSAKI_NAME = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSAKI_KA = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtSAKI_ISHI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtKEI1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtKEI2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMOTO_ADR = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtMOTO_NAME = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtMOTO_TEL = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label2 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtMOTO_FAX = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtMOTO_ISHI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label5 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtSEIBETSU_A = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtBirthday = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label7 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtJOB = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label9 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtADDRESS = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label10 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtTEL = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label11 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtBYOMEI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label12 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtMOKUTEKI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label13 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtREKI = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label14 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtBYOJO = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label15 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtKEIKA = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtSYOHO = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtBIKO = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblSampe = New GrapeCity.ActiveReports.SectionReportModel.Label
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.txtTITLE1, Me.txtTITLE2, Me.txtSAKI_NAME, Me.txtSAKI_KA, Me.txtSAKI_ISHI, Me.txtKEI1, Me.txtKEI2, Me.txtDate, Me.txtMOTO_ADR, Me.txtMOTO_NAME, Me.Label1, Me.txtMOTO_TEL, Me.Label2, Me.txtMOTO_FAX, Me.Label3, Me.txtMOTO_ISHI, Me.Label4, Me.txtName, Me.Label5, Me.txtSEIBETSU_A, Me.Label6, Me.txtBirthday, Me.Label7, Me.txtAge, Me.Label8, Me.txtJOB, Me.Label9, Me.txtADDRESS, Me.Label10, Me.txtTEL, Me.Label11, Me.txtBYOMEI, Me.Label12, Me.txtMOKUTEKI, Me.Label13, Me.txtREKI, Me.Label14, Me.txtBYOJO, Me.Label15, Me.txtKEIKA, Me.Label16, Me.txtSYOHO, Me.Label17, Me.txtBIKO, Me.Line1, Me.lblSampe})
        Me.Detail1.Height = 11.438!
        Me.Detail1.Name = "Detail1"
        '
        'txtTITLE1
        '
        Me.txtTITLE1.DataField = "TITLE1"
        Me.txtTITLE1.Height = 0.25!
        Me.txtTITLE1.Left = 0.6875!
        Me.txtTITLE1.MultiLine = False
        Me.txtTITLE1.Name = "txtTITLE1"
        Me.txtTITLE1.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; ddo-char-set: 128"
        Me.txtTITLE1.Top = 0.5!
        Me.txtTITLE1.Width = 2.0!
        '
        'txtTITLE2
        '
        Me.txtTITLE2.DataField = "TITLE2"
        Me.txtTITLE2.Height = 0.375!
        Me.txtTITLE2.Left = 2.1875!
        Me.txtTITLE2.MultiLine = False
        Me.txtTITLE2.Name = "txtTITLE2"
        Me.txtTITLE2.Style = "font-family: ＭＳ 明朝; font-size: 20.25pt; text-align: center; ddo-char-set: 128"
        Me.txtTITLE2.Top = 0.75!
        Me.txtTITLE2.Width = 3.875!
        '
        'txtSAKI_NAME
        '
        Me.txtSAKI_NAME.DataField = "SAKI_NAME"
        Me.txtSAKI_NAME.Height = 0.25!
        Me.txtSAKI_NAME.Left = 0.6875!
        Me.txtSAKI_NAME.MultiLine = False
        Me.txtSAKI_NAME.Name = "txtSAKI_NAME"
        Me.txtSAKI_NAME.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; ddo-char-set: 128"
        Me.txtSAKI_NAME.Top = 1.4375!
        Me.txtSAKI_NAME.Width = 4.0!
        '
        'txtSAKI_KA
        '
        Me.txtSAKI_KA.DataField = "SAKI_KA"
        Me.txtSAKI_KA.Height = 0.1875!
        Me.txtSAKI_KA.Left = 0.6875!
        Me.txtSAKI_KA.MultiLine = False
        Me.txtSAKI_KA.Name = "txtSAKI_KA"
        Me.txtSAKI_KA.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtSAKI_KA.Top = 1.75!
        Me.txtSAKI_KA.Width = 1.375!
        '
        'txtSAKI_ISHI
        '
        Me.txtSAKI_ISHI.DataField = "SAKI_ISHI"
        Me.txtSAKI_ISHI.Height = 0.25!
        Me.txtSAKI_ISHI.Left = 2.125!
        Me.txtSAKI_ISHI.MultiLine = False
        Me.txtSAKI_ISHI.Name = "txtSAKI_ISHI"
        Me.txtSAKI_ISHI.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; ddo-char-set: 128"
        Me.txtSAKI_ISHI.Top = 1.71875!
        Me.txtSAKI_ISHI.Width = 1.75!
        '
        'txtKEI1
        '
        Me.txtKEI1.DataField = "KEI1"
        Me.txtKEI1.Height = 0.1875!
        Me.txtKEI1.Left = 3.9375!
        Me.txtKEI1.MultiLine = False
        Me.txtKEI1.Name = "txtKEI1"
        Me.txtKEI1.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtKEI1.Top = 1.75!
        Me.txtKEI1.Width = 0.5!
        '
        'txtKEI2
        '
        Me.txtKEI2.DataField = "KEI2"
        Me.txtKEI2.Height = 0.1875!
        Me.txtKEI2.Left = 4.4375!
        Me.txtKEI2.MultiLine = False
        Me.txtKEI2.Name = "txtKEI2"
        Me.txtKEI2.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtKEI2.Top = 1.75!
        Me.txtKEI2.Width = 0.75!
        '
        'txtDate
        '
        Me.txtDate.DataField = "KINYUBI"
        Me.txtDate.Height = 0.1875!
        Me.txtDate.Left = 5.875!
        Me.txtDate.MultiLine = False
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: right; ddo-char-set: 128"
        Me.txtDate.Top = 1.4375!
        Me.txtDate.Width = 1.875!
        '
        'txtMOTO_ADR
        '
        Me.txtMOTO_ADR.DataField = "MOTO_ADR"
        Me.txtMOTO_ADR.Height = 0.1875!
        Me.txtMOTO_ADR.Left = 4.5!
        Me.txtMOTO_ADR.MultiLine = False
        Me.txtMOTO_ADR.Name = "txtMOTO_ADR"
        Me.txtMOTO_ADR.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtMOTO_ADR.Top = 2.125!
        Me.txtMOTO_ADR.Width = 3.375!
        '
        'txtMOTO_NAME
        '
        Me.txtMOTO_NAME.DataField = "MOTO_NAME"
        Me.txtMOTO_NAME.Height = 0.25!
        Me.txtMOTO_NAME.Left = 4.5!
        Me.txtMOTO_NAME.MultiLine = False
        Me.txtMOTO_NAME.Name = "txtMOTO_NAME"
        Me.txtMOTO_NAME.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; ddo-char-set: 128"
        Me.txtMOTO_NAME.Top = 2.375!
        Me.txtMOTO_NAME.Width = 3.375!
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 4.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label1.Text = "T E L"
        Me.Label1.Top = 2.6875!
        Me.Label1.Width = 0.4375!
        '
        'txtMOTO_TEL
        '
        Me.txtMOTO_TEL.DataField = "MOTO_TEL"
        Me.txtMOTO_TEL.Height = 0.1875!
        Me.txtMOTO_TEL.Left = 4.9375!
        Me.txtMOTO_TEL.MultiLine = False
        Me.txtMOTO_TEL.Name = "txtMOTO_TEL"
        Me.txtMOTO_TEL.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtMOTO_TEL.Top = 2.6875!
        Me.txtMOTO_TEL.Width = 1.3125!
        '
        'Label2
        '
        Me.Label2.Height = 0.1875!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 6.3125!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label2.Text = "F A X"
        Me.Label2.Top = 2.6875!
        Me.Label2.Width = 0.4375!
        '
        'txtMOTO_FAX
        '
        Me.txtMOTO_FAX.DataField = "MOTO_FAX"
        Me.txtMOTO_FAX.Height = 0.1875!
        Me.txtMOTO_FAX.Left = 6.75!
        Me.txtMOTO_FAX.MultiLine = False
        Me.txtMOTO_FAX.Name = "txtMOTO_FAX"
        Me.txtMOTO_FAX.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtMOTO_FAX.Top = 2.6875!
        Me.txtMOTO_FAX.Width = 1.125!
        '
        'Label3
        '
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 4.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label3.Text = "医師氏名"
        Me.Label3.Top = 2.9375!
        Me.Label3.Width = 0.75!
        '
        'txtMOTO_ISHI
        '
        Me.txtMOTO_ISHI.DataField = "MOTO_ISHI"
        Me.txtMOTO_ISHI.Height = 0.1875!
        Me.txtMOTO_ISHI.Left = 5.3125!
        Me.txtMOTO_ISHI.MultiLine = False
        Me.txtMOTO_ISHI.Name = "txtMOTO_ISHI"
        Me.txtMOTO_ISHI.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtMOTO_ISHI.Top = 2.9375!
        Me.txtMOTO_ISHI.Width = 2.5625!
        '
        'Label4
        '
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.6875!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label4.Text = "患者氏名"
        Me.Label4.Top = 3.3125!
        Me.Label4.Width = 0.75!
        '
        'txtName
        '
        Me.txtName.DataField = "NAME"
        Me.txtName.Height = 0.1875!
        Me.txtName.Left = 1.5!
        Me.txtName.MultiLine = False
        Me.txtName.Name = "txtName"
        Me.txtName.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtName.Top = 3.3125!
        Me.txtName.Width = 3.0!
        '
        'Label5
        '
        Me.Label5.Height = 0.1875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 4.625!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label5.Text = "性別"
        Me.Label5.Top = 3.3125!
        Me.Label5.Width = 0.375!
        '
        'txtSEIBETSU_A
        '
        Me.txtSEIBETSU_A.DataField = "SEIBETSU_A"
        Me.txtSEIBETSU_A.Height = 0.1875!
        Me.txtSEIBETSU_A.Left = 5.0!
        Me.txtSEIBETSU_A.MultiLine = False
        Me.txtSEIBETSU_A.Name = "txtSEIBETSU_A"
        Me.txtSEIBETSU_A.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtSEIBETSU_A.Top = 3.3125!
        Me.txtSEIBETSU_A.Width = 0.375!
        '
        'Label6
        '
        Me.Label6.Height = 0.1875!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.6875!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label6.Text = "生年月日"
        Me.Label6.Top = 3.5625!
        Me.Label6.Width = 0.75!
        '
        'txtBirthday
        '
        Me.txtBirthday.DataField = "BIRTH"
        Me.txtBirthday.Height = 0.1875!
        Me.txtBirthday.Left = 1.5!
        Me.txtBirthday.MultiLine = False
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtBirthday.Top = 3.5625!
        Me.txtBirthday.Width = 1.78125!
        '
        'Label7
        '
        Me.Label7.Height = 0.1875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 3.28125!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label7.Text = "（     歳)"
        Me.Label7.Top = 3.5625!
        Me.Label7.Width = 0.8125!
        '
        'txtAge
        '
        Me.txtAge.DataField = "NENREI"
        Me.txtAge.Height = 0.1875!
        Me.txtAge.Left = 3.375!
        Me.txtAge.MultiLine = False
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: right; ddo-char-set: 128"
        Me.txtAge.Top = 3.5625!
        Me.txtAge.Width = 0.375!
        '
        'Label8
        '
        Me.Label8.Height = 0.1875!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 4.625!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label8.Text = "職業"
        Me.Label8.Top = 3.5625!
        Me.Label8.Width = 0.375!
        '
        'txtJOB
        '
        Me.txtJOB.DataField = "JOB"
        Me.txtJOB.Height = 0.1875!
        Me.txtJOB.Left = 5.0!
        Me.txtJOB.MultiLine = False
        Me.txtJOB.Name = "txtJOB"
        Me.txtJOB.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtJOB.Top = 3.5625!
        Me.txtJOB.Width = 2.875!
        '
        'Label9
        '
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.6875!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label9.Text = "住所"
        Me.Label9.Top = 3.8125!
        Me.Label9.Width = 0.75!
        '
        'txtADDRESS
        '
        Me.txtADDRESS.DataField = "ADDRESS"
        Me.txtADDRESS.Height = 0.1875!
        Me.txtADDRESS.Left = 1.5!
        Me.txtADDRESS.MultiLine = False
        Me.txtADDRESS.Name = "txtADDRESS"
        Me.txtADDRESS.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtADDRESS.Top = 3.8125!
        Me.txtADDRESS.Width = 6.375!
        '
        'Label10
        '
        Me.Label10.Height = 0.1875!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.6875!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label10.Text = "電話番号"
        Me.Label10.Top = 4.0625!
        Me.Label10.Width = 0.75!
        '
        'txtTEL
        '
        Me.txtTEL.DataField = "TEL"
        Me.txtTEL.Height = 0.1875!
        Me.txtTEL.Left = 1.5!
        Me.txtTEL.MultiLine = False
        Me.txtTEL.Name = "txtTEL"
        Me.txtTEL.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtTEL.Top = 4.0625!
        Me.txtTEL.Width = 2.0!
        '
        'Label11
        '
        Me.Label11.Height = 0.1875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.6875!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set: 128"
        Me.Label11.Text = "傷病名"
        Me.Label11.Top = 4.375!
        Me.Label11.Width = 2.25!
        '
        'txtBYOMEI
        '
        Me.txtBYOMEI.CanGrow = False
        Me.txtBYOMEI.DataField = "BYOMEI"
        Me.txtBYOMEI.Height = 0.375!
        Me.txtBYOMEI.Left = 0.8125!
        Me.txtBYOMEI.Name = "txtBYOMEI"
        Me.txtBYOMEI.ShrinkToFit = True
        Me.txtBYOMEI.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtBYOMEI.Top = 4.5625!
        Me.txtBYOMEI.Width = 7.0625!
        '
        'Label12
        '
        Me.Label12.Height = 0.1875!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.6875!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set: 128"
        Me.Label12.Text = "紹介目的"
        Me.Label12.Top = 5.0!
        Me.Label12.Width = 2.25!
        '
        'txtMOKUTEKI
        '
        Me.txtMOKUTEKI.CanGrow = False
        Me.txtMOKUTEKI.DataField = "MOKUTEKI"
        Me.txtMOKUTEKI.Height = 0.5!
        Me.txtMOKUTEKI.Left = 0.8125!
        Me.txtMOKUTEKI.Name = "txtMOKUTEKI"
        Me.txtMOKUTEKI.ShrinkToFit = True
        Me.txtMOKUTEKI.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtMOKUTEKI.Top = 5.1875!
        Me.txtMOKUTEKI.Width = 7.0625!
        '
        'Label13
        '
        Me.Label13.Height = 0.1875!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 0.6875!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set: 128"
        Me.Label13.Text = "既往歴及び家族歴"
        Me.Label13.Top = 5.75!
        Me.Label13.Width = 2.25!
        '
        'txtREKI
        '
        Me.txtREKI.CanGrow = False
        Me.txtREKI.DataField = "REKI"
        Me.txtREKI.Height = 0.5!
        Me.txtREKI.Left = 0.8125!
        Me.txtREKI.Name = "txtREKI"
        Me.txtREKI.ShrinkToFit = True
        Me.txtREKI.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtREKI.Top = 5.9375!
        Me.txtREKI.Width = 7.0625!
        '
        'Label14
        '
        Me.Label14.Height = 0.1875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 0.6875!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set: 128"
        Me.Label14.Text = "病状経過及び検査結果等"
        Me.Label14.Top = 6.5!
        Me.Label14.Width = 2.25!
        '
        'txtBYOJO
        '
        Me.txtBYOJO.CanGrow = False
        Me.txtBYOJO.DataField = "BYOJO"
        Me.txtBYOJO.Height = 1.5!
        Me.txtBYOJO.Left = 0.8125!
        Me.txtBYOJO.Name = "txtBYOJO"
        Me.txtBYOJO.ShrinkToFit = True
        Me.txtBYOJO.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtBYOJO.Top = 6.6875!
        Me.txtBYOJO.Width = 7.0625!
        '
        'Label15
        '
        Me.Label15.Height = 0.1875!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.6875!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set: 128"
        Me.Label15.Text = "治療経過"
        Me.Label15.Top = 8.25!
        Me.Label15.Width = 2.25!
        '
        'txtKEIKA
        '
        Me.txtKEIKA.CanGrow = False
        Me.txtKEIKA.DataField = "KEIKA"
        Me.txtKEIKA.Height = 0.875!
        Me.txtKEIKA.Left = 0.8125!
        Me.txtKEIKA.Name = "txtKEIKA"
        Me.txtKEIKA.ShrinkToFit = True
        Me.txtKEIKA.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtKEIKA.Top = 8.4375!
        Me.txtKEIKA.Width = 7.0625!
        '
        'Label16
        '
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.6875!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set: 128"
        Me.Label16.Text = "現在の処方"
        Me.Label16.Top = 9.375!
        Me.Label16.Width = 2.25!
        '
        'txtSYOHO
        '
        Me.txtSYOHO.CanGrow = False
        Me.txtSYOHO.DataField = "SYOHO"
        Me.txtSYOHO.Height = 0.875!
        Me.txtSYOHO.Left = 0.8125!
        Me.txtSYOHO.Name = "txtSYOHO"
        Me.txtSYOHO.ShrinkToFit = True
        Me.txtSYOHO.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtSYOHO.Top = 9.5625!
        Me.txtSYOHO.Width = 7.0625!
        '
        'Label17
        '
        Me.Label17.Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.6875!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: underline; ddo-char-set: 128"
        Me.Label17.Text = "備考"
        Me.Label17.Top = 10.5!
        Me.Label17.Width = 2.25!
        '
        'txtBIKO
        '
        Me.txtBIKO.CanGrow = False
        Me.txtBIKO.DataField = "BIKO"
        Me.txtBIKO.Height = 0.5!
        Me.txtBIKO.Left = 0.8125!
        Me.txtBIKO.Name = "txtBIKO"
        Me.txtBIKO.ShrinkToFit = True
        Me.txtBIKO.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtBIKO.Top = 10.6875!
        Me.txtBIKO.Width = 7.0625!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 2.6875!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.15625!
        Me.Line1.Width = 2.875!
        Me.Line1.X1 = 2.6875!
        Me.Line1.X2 = 5.5625!
        Me.Line1.Y1 = 1.15625!
        Me.Line1.Y2 = 1.15625!
        '
        'lblSampe
        '
        Me.lblSampe.Angle = 360
        Me.lblSampe.Height = 5.0625!
        Me.lblSampe.HyperLink = Nothing
        Me.lblSampe.Left = 1.25!
        Me.lblSampe.Name = "lblSampe"
        Me.lblSampe.Style = "color: LightCoral; font-family: ＭＳ ゴシック; font-size: 72pt; font-weight: bold; whit" & _
            "e-space: nowrap; ddo-char-set: 128"
        Me.lblSampe.Text = "Sample  Sample "
        Me.lblSampe.Top = 2.9375!
        Me.lblSampe.Width = 7.0!
        '
        'Me
        '
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = "Select * from"
        Me.DataSource = OleDBDataSource1
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.1875!
        Me.Sections.Add(Me.Detail1)

    End Sub
    Friend WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents txtTITLE1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTITLE2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSAKI_NAME As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSAKI_KA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtSAKI_ISHI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtKEI1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtKEI2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMOTO_ADR As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtMOTO_NAME As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMOTO_TEL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label2 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMOTO_FAX As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMOTO_ISHI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label5 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSEIBETSU_A As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBirthday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label7 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtJOB As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label9 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtADDRESS As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label10 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtTEL As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label11 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBYOMEI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label12 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtMOKUTEKI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label13 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtREKI As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label14 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBYOJO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label15 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtKEIKA As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtSYOHO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBIKO As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblSampe As GrapeCity.ActiveReports.SectionReportModel.Label
End Class
