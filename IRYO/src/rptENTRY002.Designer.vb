Partial Public Class rptENTRY002
    Inherits GrapeCity.ActiveReports.SectionReport

    'セクション レポートは、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
        End If
        MyBase.Dispose(disposing)
    End Sub

    'メモ:  以下のプロシージャは、デザイナーに必要です。
    'デザイナーを使用して変更可能です。  
    'コード エディターを使って変更しないで下さい。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(rptENTRY002))
        Dim OleDBDataSource1 As GrapeCity.ActiveReports.Data.OleDBDataSource = New GrapeCity.ActiveReports.Data.OleDBDataSource
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader
        Me.Detail1 = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.TextBox16 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label4 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtBirthday = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label26 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.txtAge = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtDate = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.txtTel = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox3 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox8 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox9 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label16 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox10 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label17 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox11 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label18 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.TextBox12 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Label3 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Label8 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.TextBox17 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line9 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Label1 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Line10 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line11 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line12 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line13 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.TITLE1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Line1 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line2 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line3 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.Line4 = New GrapeCity.ActiveReports.SectionReportModel.Line
        Me.lblSampe = New GrapeCity.ActiveReports.SectionReportModel.Label
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBirthday, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TITLE1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSampe, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Height = 0
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.TextBox16, Me.txtName, Me.Label4, Me.txtBirthday, Me.Label26, Me.txtAge, Me.txtDate, Me.txtTel, Me.TextBox3, Me.TextBox8, Me.TextBox9, Me.Label16, Me.TextBox10, Me.Label17, Me.TextBox11, Me.Label18, Me.Label6, Me.TextBox2, Me.TextBox12, Me.Label3, Me.Label8, Me.TextBox17, Me.Line9, Me.Label1, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.TITLE1, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.lblSampe})
        Me.Detail1.Height = 11.438!
        Me.Detail1.Name = "Detail1"
        '
        'TextBox16
        '
        Me.TextBox16.CanGrow = False
        Me.TextBox16.DataField = "BYOMEI"
        Me.TextBox16.Height = 1.375!
        Me.TextBox16.Left = 0.65625!
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ShrinkToFit = True
        Me.TextBox16.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; ddo-char-set: 128; ddo-shrin" & _
            "k-to-fit: true"
        Me.TextBox16.Text = "TextBox1"
        Me.TextBox16.Top = 3.75!
        Me.TextBox16.Width = 7.25!
        '
        'txtName
        '
        Me.txtName.CanGrow = False
        Me.txtName.DataField = "NAME"
        Me.txtName.Height = 0.1875!
        Me.txtName.Left = 1.65625!
        Me.txtName.MultiLine = False
        Me.txtName.Name = "txtName"
        Me.txtName.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; ddo-char-set: 128"
        Me.txtName.Text = "TextBox1"
        Me.txtName.Top = 2.1875!
        Me.txtName.Width = 4.1875!
        '
        'Label4
        '
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.8125!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label4.Text = "患者氏名"
        Me.Label4.Top = 2.1875!
        Me.Label4.Width = 0.71875!
        '
        'txtBirthday
        '
        Me.txtBirthday.Height = 0.1875!
        Me.txtBirthday.Left = 1.65625!
        Me.txtBirthday.Name = "txtBirthday"
        Me.txtBirthday.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtBirthday.Text = "昭和99年99月99日生"
        Me.txtBirthday.Top = 2.65625!
        Me.txtBirthday.Width = 1.78125!
        '
        'Label26
        '
        Me.Label26.Height = 0.1875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.4375!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label26.Text = "（     歳)"
        Me.Label26.Top = 2.65625!
        Me.Label26.Width = 0.8125!
        '
        'txtAge
        '
        Me.txtAge.DataField = "NENREI"
        Me.txtAge.Height = 0.1875!
        Me.txtAge.Left = 3.53125!
        Me.txtAge.MultiLine = False
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: right; ddo-char-set: 128"
        Me.txtAge.Text = "999"
        Me.txtAge.Top = 2.65625!
        Me.txtAge.Width = 0.375!
        '
        'txtDate
        '
        Me.txtDate.Height = 0.1875!
        Me.txtDate.Left = 1.6875!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtDate.Text = "平成 99年 99月 99日"
        Me.txtDate.Top = 9.0625!
        Me.txtDate.Width = 1.6875!
        '
        'txtTel
        '
        Me.txtTel.DataField = "MOTO_ADR"
        Me.txtTel.Height = 0.1875!
        Me.txtTel.Left = 3.3125!
        Me.txtTel.MultiLine = False
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.txtTel.Text = "TextBox1"
        Me.txtTel.Top = 9.8125!
        Me.txtTel.Width = 4.5625!
        '
        'TextBox3
        '
        Me.TextBox3.CanGrow = False
        Me.TextBox3.CharacterSpacing = 10.0!
        Me.TextBox3.Height = 0.3125!
        Me.TextBox3.Left = 3.15625!
        Me.TextBox3.MultiLine = False
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Style = "font-family: ＭＳ 明朝; font-size: 20.25pt; text-align: center; ddo-char-set: 128"
        Me.TextBox3.Text = "診断書"
        Me.TextBox3.Top = 0.84375!
        Me.TextBox3.Width = 1.75!
        '
        'TextBox8
        '
        Me.TextBox8.DataField = "MOTO_NAME"
        Me.TextBox8.Height = 0.21875!
        Me.TextBox8.Left = 3.125!
        Me.TextBox8.MultiLine = False
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; ddo-char-set: 128"
        Me.TextBox8.Text = "TextBox1"
        Me.TextBox8.Top = 9.5!
        Me.TextBox8.Width = 3.65625!
        '
        'TextBox9
        '
        Me.TextBox9.DataField = "MOTO_TEL"
        Me.TextBox9.Height = 0.1875!
        Me.TextBox9.Left = 4.0625!
        Me.TextBox9.MultiLine = False
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.TextBox9.Text = "TextBox1"
        Me.TextBox9.Top = 10.125!
        Me.TextBox9.Width = 1.5!
        '
        'Label16
        '
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 3.3125!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label16.Text = "T E L"
        Me.Label16.Top = 10.125!
        Me.Label16.Width = 0.625!
        '
        'TextBox10
        '
        Me.TextBox10.DataField = "MOTO_ISHI"
        Me.TextBox10.Height = 0.1875!
        Me.TextBox10.Left = 4.0625!
        Me.TextBox10.MultiLine = False
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.TextBox10.Text = "TextBox1"
        Me.TextBox10.Top = 10.4375!
        Me.TextBox10.Width = 2.1875!
        '
        'Label17
        '
        Me.Label17.Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 3.3125!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label17.Text = "医師氏名"
        Me.Label17.Top = 10.4375!
        Me.Label17.Width = 0.71875!
        '
        'TextBox11
        '
        Me.TextBox11.DataField = "MOTO_FAX"
        Me.TextBox11.Height = 0.1875!
        Me.TextBox11.Left = 6.375!
        Me.TextBox11.MultiLine = False
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.TextBox11.Text = "TextBox1"
        Me.TextBox11.Top = 10.125!
        Me.TextBox11.Width = 1.5!
        '
        'Label18
        '
        Me.Label18.Height = 0.1875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 5.90625!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label18.Text = "F A X"
        Me.Label18.Top = 10.125!
        Me.Label18.Width = 0.4375!
        '
        'Label6
        '
        Me.Label6.Height = 0.1875!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.8125!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label6.Text = "患者住所"
        Me.Label6.Top = 1.5625!
        Me.Label6.Width = 0.71875!
        '
        'TextBox2
        '
        Me.TextBox2.CanGrow = False
        Me.TextBox2.DataField = "ADDRESS"
        Me.TextBox2.Height = 0.1875!
        Me.TextBox2.Left = 1.65625!
        Me.TextBox2.MultiLine = False
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; ddo-char-set: 128"
        Me.TextBox2.Text = "TextBox1"
        Me.TextBox2.Top = 1.5625!
        Me.TextBox2.Width = 5.5!
        '
        'TextBox12
        '
        Me.TextBox12.CanGrow = False
        Me.TextBox12.DataField = "SEIBETSU_A"
        Me.TextBox12.Height = 0.1875!
        Me.TextBox12.Left = 4.4375!
        Me.TextBox12.MultiLine = False
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; ddo-char-set: 128"
        Me.TextBox12.Text = "TextBox1"
        Me.TextBox12.Top = 2.65625!
        Me.TextBox12.Width = 0.4375!
        '
        'Label3
        '
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.8125!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label3.Text = "生年月日"
        Me.Label3.Top = 2.65625!
        Me.Label3.Width = 0.71875!
        '
        'Label8
        '
        Me.Label8.Height = 0.1875!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.5625!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-decoration: und" & _
            "erline; ddo-char-set: 128"
        Me.Label8.Text = "病　　名"
        Me.Label8.Top = 3.46875!
        Me.Label8.Width = 2.25!
        '
        'TextBox17
        '
        Me.TextBox17.CanGrow = False
        Me.TextBox17.DataField = "NAIYO"
        Me.TextBox17.Height = 2.96875!
        Me.TextBox17.Left = 0.6875!
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ShrinkToFit = True
        Me.TextBox17.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; ddo-char-set: 128; ddo-shrin" & _
            "k-to-fit: true"
        Me.TextBox17.Text = "TextBox1"
        Me.TextBox17.Top = 5.625!
        Me.TextBox17.Width = 7.25!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 3.28125!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 1.15625!
        Me.Line9.Width = 1.4375!
        Me.Line9.X1 = 3.28125!
        Me.Line9.X2 = 4.71875!
        Me.Line9.Y1 = 1.15625!
        Me.Line9.Y2 = 1.15625!
        '
        'Label1
        '
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.6875!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; ddo-char-set: 128"
        Me.Label1.Text = "記　載　日"
        Me.Label1.Top = 9.0625!
        Me.Label1.Width = 0.84375!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.65625!
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 8.625!
        Me.Line10.Width = 7.3125!
        Me.Line10.X1 = 0.65625!
        Me.Line10.X2 = 7.96875!
        Me.Line10.Y1 = 8.625!
        Me.Line10.Y2 = 8.625!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.65625!
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 5.59375!
        Me.Line11.Width = 7.3125!
        Me.Line11.X1 = 0.65625!
        Me.Line11.X2 = 7.96875!
        Me.Line11.Y1 = 5.59375!
        Me.Line11.Y2 = 5.59375!
        '
        'Line12
        '
        Me.Line12.Height = 3.03125!
        Me.Line12.Left = 0.65625!
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 5.59375!
        Me.Line12.Width = 0.0!
        Me.Line12.X1 = 0.65625!
        Me.Line12.X2 = 0.65625!
        Me.Line12.Y1 = 8.625!
        Me.Line12.Y2 = 5.59375!
        '
        'Line13
        '
        Me.Line13.Height = 3.03125!
        Me.Line13.Left = 7.96875!
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 5.59375!
        Me.Line13.Width = 0.0!
        Me.Line13.X1 = 7.96875!
        Me.Line13.X2 = 7.96875!
        Me.Line13.Y1 = 8.625!
        Me.Line13.Y2 = 5.59375!
        '
        'TITLE1
        '
        Me.TITLE1.DataField = "TITLE1"
        Me.TITLE1.Height = 0.1875!
        Me.TITLE1.Left = 0.5625!
        Me.TITLE1.MultiLine = False
        Me.TITLE1.Name = "TITLE1"
        Me.TITLE1.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; font-weight: bold; text-align: left; text-d" & _
            "ecoration: underline; ddo-char-set: 128"
        Me.TITLE1.Text = "TextBox1"
        Me.TITLE1.Top = 5.34375!
        Me.TITLE1.Width = 2.1875!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0.625!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 5.15625!
        Me.Line1.Width = 7.3125!
        Me.Line1.X1 = 0.625!
        Me.Line1.X2 = 7.9375!
        Me.Line1.Y1 = 5.15625!
        Me.Line1.Y2 = 5.15625!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0.625!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 3.71875!
        Me.Line2.Width = 7.3125!
        Me.Line2.X1 = 0.625!
        Me.Line2.X2 = 7.9375!
        Me.Line2.Y1 = 3.71875!
        Me.Line2.Y2 = 3.71875!
        '
        'Line3
        '
        Me.Line3.Height = 1.4375!
        Me.Line3.Left = 0.625!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 3.71875!
        Me.Line3.Width = 0.0!
        Me.Line3.X1 = 0.625!
        Me.Line3.X2 = 0.625!
        Me.Line3.Y1 = 3.71875!
        Me.Line3.Y2 = 5.15625!
        '
        'Line4
        '
        Me.Line4.Height = 1.4375!
        Me.Line4.Left = 7.9375!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 3.71875!
        Me.Line4.Width = 0.0!
        Me.Line4.X1 = 7.9375!
        Me.Line4.X2 = 7.9375!
        Me.Line4.Y1 = 3.71875!
        Me.Line4.Y2 = 5.15625!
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
        Me.MasterReport = False
        OleDBDataSource1.ConnectionString = ""
        OleDBDataSource1.SQL = "Select * from"
        Me.DataSource = OleDBDataSource1
        '
        '
        '
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.0!
        Me.PageSettings.Margins.Left = 0.0!
        Me.PageSettings.Margins.Right = 0.0!
        Me.PageSettings.Margins.Top = 0.0!
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 8.1875!
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail1)
        Me.Sections.Add(Me.GroupFooter1)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Arial; font-style: normal; text-decoration: none; font-weight: norma" & _
                    "l; font-size: 10pt; color: Black; ddo-char-set: 204", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: Times New Roman; font-size: 14pt; font-weight: bold; font-style: ita" & _
                    "lic", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.TextBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBirthday, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TITLE1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSampe, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail1 As GrapeCity.ActiveReports.SectionReportModel.Detail
    Friend WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Friend WithEvents txtName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label4 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtBirthday As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label26 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents txtAge As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtDate As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents txtTel As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox3 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox8 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox9 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label16 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox10 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label17 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox11 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label18 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox2 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox12 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Label3 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label8 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents TextBox16 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents TextBox17 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line9 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Label1 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Line10 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line11 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line12 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line13 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents TITLE1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Line1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line2 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line3 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents Line4 As GrapeCity.ActiveReports.SectionReportModel.Line
    Friend WithEvents lblSampe As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
End Class
