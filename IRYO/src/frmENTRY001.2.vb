' Saves one TEIKYO_T row built from the patient fields on frmMain and the entry fields on this
' form, then turns that row into a report for the printer or a temporary PDF. DataInsert picks
' insert or update from Mode and writes the saved number back into txtBunsho. PrintData and
' PDFData both read txtBunsho and take their query from PrintSQL, so a record must be saved or
' loaded before either is called. The cmdB handlers exchange text with frmMST through the shared
' g_Mst and g_Text values. fncInsSyokaiMST adds a row to ISHI_T outside any transaction.
Imports DorvaVex
Imports IXTADOR
Imports System.Data.OleDb
Imports GrapeCity.ActiveReports.Export.Pdf.Section
Imports System.IO
Imports GrapeCity.ActiveReports.Document.Section

Partial Public Class frmENTRY001
	Inherits IXTADOR.FormBase

	Private Enum UIPhaseEnum As Integer
		ModeSelect
		Key
		Body
	End Enum

	''' <summary>
	''' Opens its own connection and transaction and writes one row. It returns True only after the
	''' commit. On any exception it shows a message, rolls back and returns the default False. On
	''' success txtBunsho shows the number padded to ten digits, so 42 becomes 0000000042.
	''' </summary>
	Public Function DataInsert() As Boolean

		Dim Cn As OleDbConnection
		Dim Tran As OleDbTransaction

		Cn = ThisSystem.Connect
		Cn.Open()
		Tran = Cn.BeginTransaction

		Try
			'   ********************
			'   *                  *
			'   *   データコマンド   *
			'   *                  *
			'   ********************

			'   呼び出し元で使用されているディクショナリオブジェクトに合わせる
			Dim Dc As New OleDbCommand		'   データコマンド
			Dim Ms As New IXTADOR.Master		'	共通マスター

			'   トランザクションを作成したコネクションをコマンドに乗せる
			Dc.Connection = Tran.Connection
			' A command run on a connection that has a pending transaction must be enlisted in it,
			' or ExecuteNonQuery throws.
			Dc.Transaction = Tran

			Dim KEY_Id As Long			'   採番の為のキー変数
			' Only the new and copy modes draw a new BUNSHO_NO, inside the same transaction as the insert,
			' so a rollback here also covers the numbering call. Every other mode reuses the
			' number shown in txtBunsho and updates that row.
			If Me.Mode = OperationMode.NEW Or Me.Mode = OperationMode.COPY Then KEY_Id = Ms.GetSaiban("TEIKYO", Tran)

			Dim Sg As New SQLGenerater("TEIKYO_T")
			Dim Sql As String

			IXTADOR.Message.Clear()
			Sg.Clear()
			' The server time is read once, so on a new row the registration and modification
			' stamps match. Each stamp is split into a yyyyMMdd number and an HHmmss number, so
			' 14:05:09 is stored as 140509.
			Dim NOW_DATE As Date = DataBase.GetServerDateTime(IXTADOR.ThisSystem.Connect)
			If Mode = OperationMode.NEW Or Mode = OperationMode.COPY Then
				Sg("TOUROKU_H", VariantType.Long) = NOW_DATE.ToString("yyyyMMdd")
				Sg("TOUROKU_J", VariantType.Long) = NOW_DATE.ToString("HHmmss")
			Else
				' The text converts implicitly to Long, so a padded "0000000042" becomes 42.
				' Non-numeric text throws, which lands in the Catch and rolls back.
				KEY_Id = txtBunsho.Text
			End If

			Sg("SHUUSEI_H", VariantType.Long) = NOW_DATE.ToString("yyyyMMdd")
			Sg("SHUUSEI_J", VariantType.Long) = NOW_DATE.ToString("HHmmss")
			Sg("KANJYA_NO", VariantType.String) = frmMain.txtCode.Text

			Sg("BUNSHO_NO", VariantType.Long) = CStr(KEY_Id)
			Sg("NAME", VariantType.String) = frmMain.txtName.Text

			' Slashes are removed before the blank test, so a date box holding only separators
			' counts as empty and stores 0. Otherwise MWCDate's result is stored with its slashes
			' stripped.
			If Len(Trim(Replace(frmMain.txtBirthDay.Text, "/", ""))) <> 0 Then
				Sg("BIRTH", VariantType.Long) = Replace(MWCDate(frmMain.txtBirthDay.Text), "/", "")
			Else
				Sg("BIRTH", VariantType.Long) = CStr(0)
			End If

			' A blank age gives Sg no NENREI value at all, rather than a 0.
			If Len(Trim(frmMain.txtAge.Text)) <> 0 Then
				Sg("NENREI", VariantType.Long) = frmMain.txtAge.Text
			End If

			' SEIBETSU stores 1 for rbtMen, 2 for rbtWoman and 0 for neither. PrintSQL prints 1 as
			' 男 and every other value as 女.
			If frmMain.rbtMen.Checked = True Then
				Sg("SEIBETSU", VariantType.Long) = CStr(1)
			ElseIf frmMain.rbtWoman.Checked = True Then
				Sg("SEIBETSU", VariantType.Long) = CStr(2)
			Else
				Sg("SEIBETSU", VariantType.Long) = CStr(0)
			End If

			Sg("ADDRESS", VariantType.String) = frmMain.txtAddress.Text
			Sg("TEL", VariantType.String) = frmMain.txtTel.Text
			Sg("JOB", VariantType.String) = frmMain.txtJob.Text
			Sg("MOTO_ADR", VariantType.String) = frmMain.txtIryoAdr.Text
			Sg("MOTO_NAME", VariantType.String) = frmMain.txtIryoNM.Text
			Sg("MOTO_TEL", VariantType.String) = frmMain.txtIryoTel.Text
			Sg("MOTO_FAX", VariantType.String) = frmMain.txtIryoFax.Text

			Sg("MOTO_ISHI", VariantType.String) = cmbIryoDr.Text
			Sg("TITLE1", VariantType.String) = cmbTITLE1.Text
			Sg("TITLE2", VariantType.String) = cmbTITLE2.Text
			Sg("SAKI_NAME", VariantType.String) = txtSAKI_NAME.Text
			Sg("SAKI_KA", VariantType.String) = cmbSAKI_KA.Text
			Sg("SAKI_ISHI", VariantType.String) = txtSAKI_ISHI.Text
			Sg("KEI1", VariantType.String) = cmbKEI1.Text
			Sg("KEI2", VariantType.String) = cmbKEI2.Text

			Sg("BYOMEI", VariantType.String) = txtBYOMEI.Text
			Sg("MOKUTEKI", VariantType.String) = txtMOKUTEKI.Text
			Sg("REKI", VariantType.String) = txtREKI.Text
			Sg("BYOJO", VariantType.String) = txtBYOJO.Text
			Sg("KEIKA", VariantType.String) = txtKEIKA.Text
			Sg("SYOHO", VariantType.String) = txtSYOHO.Text
			Sg("BIKO", VariantType.String) = txtBiko.Text

			If Len(Trim(Replace(txtKinyubi.Text, "/", ""))) <> 0 Then
				Sg("KINYUBI", VariantType.Long) = Replace(MWCDate(txtKinyubi.Text), "/", "")
			Else
				Sg("KINYUBI", VariantType.Long) = CStr(0)
			End If

			' NEW and COPY insert a row. Every other mode updates the row matched by the bare
			' number, for example "BUNSHO_NO= 42".
			If Me.Mode = OperationMode.NEW Or Me.Mode = OperationMode.COPY Then
				Sql = Sg.GetInsertCommand
			Else
				Sql = Sg.GetUpdateCommand("BUNSHO_NO= " & KEY_Id)
			End If

			Dc.CommandText = Sql
			Dc.ExecuteNonQuery()
			Tran.Commit()
			Tran.Dispose()
			Cn.Close()
			Cn.Dispose()
			txtBunsho.Text = KEY_Id.ToString("0000000000")
			DataInsert = True
		Catch ex As Exception
			'   メッセージの表示
			Message.Show("000004", Err.Description)

			If Not Tran Is Nothing Then
				'   ロールバック
				Tran.Rollback()
				Tran.Dispose()
			End If

			'   エラーセンタへ通知
			ThisSystem.ErrorCenter(ex)

		Finally

		End Try
	End Function

	''' <summary>
	''' Builds the single-row SELECT that feeds rptENTRY001. NENREI is not read from the table but
	''' from frmMain.txtAge at print time: blank gives 0, and otherwise Val is used, so "45" gives
	''' 45. OUTDATE is today's server date passed through GetWareki and embedded as a quoted
	''' literal. If an exception occurs, the function returns Nothing.
	''' </summary>
	Public Function PrintSQL(ByVal BunshoCode As String) As String

		Dim Sql As String
		Dim NOW_DATE As Date = DataBase.GetServerDateTime(IXTADOR.ThisSystem.Connect)

		Try

			Sql = " SELECT "
			' The report shows the number padded to ten digits, the same format DataInsert puts in
			' txtBunsho.
			Sql += "FORMAT(BUNSHO_NO,""0000000000"") AS BUNSHO_NO_A,"
			Sql += "NAME,"
			Sql += "KANA,"
			Sql += "BIRTH,"

			Sql += IIf(Len(Trim(frmMain.txtAge.Text)) = 0, 0, Val(frmMain.txtAge.Text)) & " AS NENREI,"

			Sql += "IIf([SEIBETSU]=1,'男','女') AS SEIBETSU_A,"
			Sql += "ADDRESS,"

			Sql += "TEL,"
			Sql += "JOB,"
			Sql += "MOTO_ADR,"
			Sql += "MOTO_NAME,"
			Sql += "MOTO_TEL,"
			Sql += "MOTO_FAX,"
			Sql += "MOTO_ISHI,"

			Sql += "TITLE1,"
			Sql += "TITLE2,"
			Sql += "SAKI_NAME,"
			Sql += "SAKI_KA,"
			Sql += "SAKI_ISHI,"
			Sql += "KEI1,"
			Sql += "KEI2,"

			Sql += "BYOMEI,"
			Sql += "MOKUTEKI,"
			Sql += "REKI,"
			Sql += "BYOJO,"
			Sql += "KEIKA,"
			Sql += "SYOHO,"
			Sql += "SYOHO2,"
			Sql += "SYOHO3,"
			Sql += "BIKO,"
			Sql += "YOBI1,"
			Sql += "YOBI2,"
			Sql += "KINYUBI,"

			Sql += "TOUROKU_H,"
			Sql += "TOUROKU_J,"
			Sql += "SHUUSEI_H,"
			Sql += "SHUUSEI_J,"

			Sql += "'" & IXTADOR.Master.GetWareki(NOW_DATE.ToString("yyyyMMdd"), IXTADOR.DateFormat.YMD_S) & "' AS OUTDATE"

			Sql += " FROM TEIKYO_T"
			Sql += " WHERE "
			' Converting through Long strips the padding and turns the number into a plain numeric
			' literal, so "0000000042" becomes 42. Blank or non-numeric text throws here.
			Sql += " BUNSHO_NO = " & CStr(CLng(BunshoCode))

			PrintSQL = Sql

		Catch ex As Exception

			'   メッセージの表示
			Message.Show("000004", Err.Description)

			'   エラーセンタへ通知
			ThisSystem.ErrorCenter(ex)

		End Try

	End Function

	''' <summary>
	''' Runs the report synchronously with Run(False) so the document is complete before Print is
	''' called. The target printer is chosen by name, and the page is set to A4 portrait. Returns
	''' True after printing and False after any exception.
	''' </summary>
	Function PrintData(ByVal PrinterName As String) As Boolean
		Dim TR_TEIKYO As New rptENTRY001

		Try

			TR_TEIKYO.DataSource.SQL = PrintSQL(txtBunsho.Text)
			TR_TEIKYO.DataSource.ConnectionString = ThisSystem.Connect.ConnectionString
			CType(TR_TEIKYO.Document.Printer, System.Drawing.Printing.PrintDocument).PrinterSettings.PrinterName = PrinterName
			TR_TEIKYO.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
			TR_TEIKYO.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
			TR_TEIKYO.Run(False)
			GrapeCity.ActiveReports.PrintExtension.Print(TR_TEIKYO.Document, False, False, False)
			Return True
		Catch ex As Exception
			'   メッセージの表示
			Message.Show("000004", Err.Description)
			'   エラーセンタへ通知
			ThisSystem.ErrorCenter(ex)

		Finally
		End Try
	End Function

	''' <summary>
	''' Builds the same report as PrintData but exports it to IRYO001.pdf in the temp folder and
	''' opens that file. Returns True both after exporting and when the report has no data, in which
	''' case no file is written.
	''' </summary>
	Function PDFData() As Boolean
		Dim pdfEx As New PdfExport

		Try
			HOPE_DOC.KBN = 0

			' Declared As Object, so members such as ReportNodata are resolved late-bound at run
			' time.
			Dim TR_TEIKYO As Object = New rptENTRY001
			TR_TEIKYO.DataSource.SQL = PrintSQL(txtBunsho.Text)
			TR_TEIKYO.DataSource.ConnectionString = ThisSystem.Connect.ConnectionString
			TR_TEIKYO.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
			TR_TEIKYO.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
			TR_TEIKYO.Run(False)

			If Not TR_TEIKYO.ReportNodata Then
				' The old file is deleted first so the export always starts from a fresh file at
				' the same fixed path.
				If IO.File.Exists(Corundum.WinTempFilePath & "\IRYO001.pdf") = True Then
					IO.File.Delete(Corundum.WinTempFilePath & "\IRYO001.pdf")
				End If

				pdfEx.Export(TR_TEIKYO.Document, Corundum.WinTempFilePath & "\IRYO001.pdf")

				' PDFを開くアプリケーションが無い環境では開かずに続ける（ファイルは一時フォルダに残る）
				Try
					' Backslashes are replaced with the platform's separator before the shell
					' opens the file with its associated application.
					System.Diagnostics.Process.Start((Corundum.WinTempFilePath & "\IRYO001.pdf").Replace("\"c, IO.Path.DirectorySeparatorChar))
				Catch exOpen As System.ComponentModel.Win32Exception
				End Try
			End If

			Return True

		Catch ex As Exception
			' ファイル使用中エラー回避
			If Err.Number = 57 Then
				IXTADOR.Message.Show("000010")
			Else
				'   メッセージの表示
				Message.Show("000004", Err.Description)

				'   エラーセンタへ通知
				ThisSystem.ErrorCenter(ex)

			End If
		End Try
	End Function

	Private Sub CheckedEnabledControl()
		Dim sender As New Object
		Dim e As New EventArgs
	End Sub

	Private Sub Update_List_Flg(ByVal BunshoCode As String)

		' BUNSHO_NO is compared as a quoted string here. Single quotes are doubled, so O'x is sent
		' as O''x.
		DataBase.Execute("UPDATE TEIKYO_T3 SET LIST_FLG = 1 where BUNSHO_NO = '" & Replace(BunshoCode, "'", "''") & "'", IXTADOR.ThisSystem.Connect)

	End Sub

	Private Sub cmbMst2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

		Dim Frm As New IRYO.frmMASTER004
		Frm.ShowInTaskbar = False
		Frm.ShowDialog()

	End Sub

	''' <summary>
	''' Wired to cmbMst4.Click through Handles. It opens frmMASTER005 modally and reads nothing back
	''' from it.
	''' </summary>
	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMst4.Click

		Dim Frm As New IRYO.frmMASTER005
		Frm.ShowInTaskbar = False
		Frm.ShowDialog()

	End Sub

	Private Sub cmbMst3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMst3.Click
		' The fields are filled only when SeachNotCancel is set, so a cancelled search leaves them
		' unchanged. Every value is trimmed before use.
		IXTADOR.SeachControl.Start(frmISHI_Search.Name)
		If SeachRresult.SeachNotCancel Then
			txtSAKI_NAME.Text = Trim(SeachRresult.Name)
			cmbSAKI_KA.Text = Trim(SeachRresult.KA)
			txtSAKI_ISHI.Text = Trim(SeachRresult.ISHI)
			cmbKEI1.Text = Trim(SeachRresult.KEI1)
			cmbKEI2.Text = Trim(SeachRresult.KEI2)
		End If

	End Sub

	Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

		Dim Frm As New IRYO.frmMASTER007
		Frm.ShowInTaskbar = False
		Frm.ShowDialog()

	End Sub

	Private Sub cmbMst5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbMst5.Click
		' The facility name is checked before the doctor, and focus moves to the first empty one.
		' Text made only of spaces is not treated as empty and passes both checks.
		If txtSAKI_NAME.Text = "" Then
			MsgBox("医療機関名を入力してください", MsgBoxStyle.Information)
			txtSAKI_NAME.Focus()
		ElseIf txtSAKI_ISHI.Text = "" Then
			MsgBox("担当医師を入力してください", MsgBoxStyle.Information)
			txtSAKI_ISHI.Focus()
		Else
			If fncInsSyokaiMST(txtSAKI_NAME.Text, cmbSAKI_KA.Text, txtSAKI_ISHI.Text, cmbKEI1.Text, cmbKEI2.Text) Then
				Message.Show("000014", "医療機関:" & txtSAKI_NAME.Text & " 医師:" & txtSAKI_ISHI.Text)
			End If
		End If
	End Sub

	Private Sub txtBYOJO_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtBYOJO.TextChanged

	End Sub

	''' <summary>
	''' g_Mst selects which list frmMST shows, and g_Text is preset with the box's current text.
	''' After the modal dialog closes, any non-empty g_Text is appended with one space between, so
	''' "A" plus "B" gives "A B". An empty box takes the text with no space. The other cmdB handlers
	''' follow the same steps.
	''' </summary>
	Private Sub cmdB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdB1.Click
		g_Mst = 1
		g_Text = txtBYOMEI.Text
		frmMST.ShowDialog()
		If g_Text <> "" Then
			txtBYOMEI.Text &= IIf(txtBYOMEI.Text = "", "", " ") & g_Text
		End If
	End Sub

	Private Sub cmdB2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdB2.Click
		g_Mst = 2
		g_Text = txtMOKUTEKI.Text
		frmMST.ShowDialog()
		If g_Text <> "" Then
			txtMOKUTEKI.Text &= IIf(txtMOKUTEKI.Text = "", "", " ") & g_Text
		End If
	End Sub

	Private Sub cmdB3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdB3.Click
		g_Mst = 3
		g_Text = txtREKI.Text
		frmMST.ShowDialog()
		If g_Text <> "" Then
			txtREKI.Text &= IIf(txtREKI.Text = "", "", " ") & g_Text
		End If
	End Sub

	Private Sub cmdB4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdB4.Click
		g_Mst = 4
		g_Text = txtBYOJO.Text
		frmMST.ShowDialog()
		If g_Text <> "" Then
			txtBYOJO.Text &= IIf(txtBYOJO.Text = "", "", " ") & g_Text
		End If
	End Sub

	Private Sub cmdB5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdB5.Click
		g_Mst = 5
		g_Text = txtSYOHO.Text
		frmMST.ShowDialog()
		If g_Text <> "" Then
			txtSYOHO.Text &= IIf(txtSYOHO.Text = "", "", " ") & g_Text
		End If
	End Sub

	Private Sub cmdB6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdB6.Click
		g_Mst = 6
		g_Text = txtBiko.Text
		frmMST.ShowDialog()
		If g_Text <> "" Then
			txtBiko.Text &= IIf(txtBiko.Text = "", "", " ") & g_Text
		End If
	End Sub

	Private Sub cmdB7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdB7.Click
		' This button passes 8 to g_Mst, not its own number 7.
		g_Mst = 8
		g_Text = txtKEIKA.Text
		frmMST.ShowDialog()
		If g_Text <> "" Then
			txtKEIKA.Text &= IIf(txtKEIKA.Text = "", "", " ") & g_Text
		End If
	End Sub

	''' <summary>
	''' 紹介先を紹介先マスタ（ISHI_T）に登録します。コードは最大値＋1（紹介先マスタの新規作成と同じ）。
	''' </summary>
	Private Function fncInsSyokaiMST(ByVal strName As String, ByVal strKa As String, ByVal strIshi As String, ByVal strKei1 As String, ByVal strKei2 As String) As Boolean
		' Gives the new row CODE = largest existing CODE + 1. Returns True after the insert and
		' False after any exception. The Finally block closes the connection on both paths.
		Dim cn As System.Data.OleDb.OleDbConnection = IXTADOR.ThisSystem.Connect
		Try
			cn.Open()
			Dim dtNow As Date = DataBase.GetServerDateTime(cn)
			Dim cmd As New System.Data.OleDb.OleDbCommand("SELECT Max(CODE) FROM ISHI_T", cn)
			' MAX over an empty table returns DBNull, and the next line treats that as 0, so the
			' first row gets CODE 1. If the largest CODE is 57, the new row gets 58.
			Dim maxCode As Object = cmd.ExecuteScalar()
			cmd.CommandText = "INSERT INTO ISHI_T (CODE, IRYONAME, KA, ISHI, KEI1, KEI2, TOUROKU_H, TOUROKU_J, SHUUSEI_H, SHUUSEI_J) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
			' OleDb binds ? placeholders by position and ignores parameter names, so these
			' AddWithValue calls must stay in the same order as the column list.
			cmd.Parameters.AddWithValue("@CODE", If(IsDBNull(maxCode) OrElse maxCode Is Nothing, 0L, CLng(maxCode)) + 1)
			cmd.Parameters.AddWithValue("@IRYONAME", strName)
			cmd.Parameters.AddWithValue("@KA", strKa)
			cmd.Parameters.AddWithValue("@ISHI", strIshi)
			cmd.Parameters.AddWithValue("@KEI1", strKei1)
			cmd.Parameters.AddWithValue("@KEI2", strKei2)
			cmd.Parameters.AddWithValue("@TOUROKU_H", CLng(dtNow.ToString("yyyyMMdd")))
			cmd.Parameters.AddWithValue("@TOUROKU_J", CLng(dtNow.ToString("HHmmss")))
			cmd.Parameters.AddWithValue("@SHUUSEI_H", CLng(dtNow.ToString("yyyyMMdd")))
			cmd.Parameters.AddWithValue("@SHUUSEI_J", CLng(dtNow.ToString("HHmmss")))
			cmd.ExecuteNonQuery()
			Return True
		Catch ex As Exception
			Message.Show("000004", Err.Description)
			ErrorCenter(ex)
		Finally
			cn.Close()
		End Try
	End Function

End Class
