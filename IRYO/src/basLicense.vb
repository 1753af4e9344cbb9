Option Explicit On

Imports System.Data.OleDb
Imports DorvaVex
Imports IXTADOR

''' <summary>
''' Identifies the machine by its network adapter addresses and host name, then finds or creates
''' that machine's license row and loads its license number, kind, start date and counter into
''' shared globals. fun_g_getMacAddr has to run before fnc_g_LNOGET, because it sets the table name
''' and the address values that the lookup and the insert rely on. When no row matches, a row with a
''' random ID and today's date is inserted, and a one-month trial notice is shown. MakeLicense_FNC
''' separately builds a hexadecimal key from a seven-character number by mixing its characters with
''' fixed digits.
''' </summary>
Module basLicense

    Public Function fnc_g_LNOGET() As Boolean
        Dim BolTaiken As Boolean
        On Error GoTo 0
        On Error GoTo ERR_

        g_LNO = ""
        g_COUNT = 0
        ThisSystem.start()
        Dim rd As OleDbDataReader
        Dim strSQL As String = ""
        ' LIKE with wildcards finds any row whose stored MACID list contains the primary address;
        ' single quotes are doubled so the literal stays intact.
        strSQL = "SELECT * FROM " & g_tblNM_SYSLF & " where MACID like '%" & Replace(g_strMACadr, "'", "''") & "%' "
        rd = DataBase.ExecuteReader(strSQL, ThisSystem.Connect())
        If rd.Read = True Then
            g_IRNO = rd("ID")
            If rd("LNO") & "" = "" Then
                g_LNO = ""
                g_LKBN = 0
            Else
                ' The last character of LNO holds the license kind: "ABC1" gives g_LNO "ABC" and
                ' g_LKBN 1.
                g_LNO = Corundum.MidB(CStr(rd("LNO")), 1, Corundum.LenB(CStr(rd("LNO"))) - 1)
                g_LKBN = CInt(Corundum.RightB(CStr(rd("LNO")), 1))
            End If

            g_LCNdate = CDate(rd("STdate"))
            g_COUNT = CShort(rd("COUNT"))
        Else
            Dim sSQL As SQLGenerater = New SQLGenerater(g_tblNM_SYSLF)
            Randomize()
            ' Rnd is in [0,1), so the ID falls between 1000000 and 10000000.
            g_IRNO = CInt(Rnd() * 9000000) + 1000000
            sSQL.Item("ID", VariantType.Long) = CStr(g_IRNO)
            sSQL.Item("[COUNT]", VariantType.String) = CStr(g_COUNT)
            ' Stores every adapter address, dropping the placeholder that stands in for a blank
            ' host name.
            sSQL.Item("MACID", VariantType.String) = Replace(g_strMACadrList, "000000000000", "")
            g_LCNdate = CDate(Format(Now, "yyyy/MM/dd"))
            sSQL.Item("STdate", VariantType.Date) = CStr(g_LCNdate)
            BolTaiken = True
            ' If the insert fails, the application ends at once.
            If DataInsert(sSQL.GetInsertCommand()) = False Then
                MsgBox("データの保存に失敗しました", MsgBoxStyle.Critical)
                End
            End If
        End If
        rd.Close()
        If BolTaiken = True Then
            ' The trial ends 31 days after the stored start date.
            MsgBox("診断書作成ソフトをご利用いただきありがとうございます。" & vbCrLf & _
                    "試用版では１ヶ月使用ができます。" & vbCrLf & vbCrLf & _
                    "使用期限日:" & CStr(DateAdd(DateInterval.Day, 31, g_LCNdate)), MsgBoxStyle.Information)
        End If
        Return True
' Reached only on error; the function ends without Return, so it gives False.
ERR_:

        MsgBox("ライセンス情報の取得に失敗しました。" & vbCrLf & _
                                Err.Number & ":" & Err.Description, MsgBoxStyle.Critical, My.Application.Info.Title)

    End Function

    Public Function MakeLicense_FNC(ByVal H_MediNum As String) As String
        On Error GoTo ERR_MakeLicense
        Dim BufNum As Short
        Dim tLic As String
        Dim m_MediNum As String
        tLic = "4"
        ' Builds twelve digits: 4, c4, c5, c1, 3, c6, c3, 7, c2, c4, c7, 8, where cN is the Nth
        ' input character.
        tLic = tLic & Mid$(H_MediNum, 4, 1)
        tLic = tLic & Mid$(H_MediNum, 5, 1)
        tLic = tLic & Mid$(H_MediNum, 1, 1)
        tLic = tLic & "3"
        tLic = tLic & Mid$(H_MediNum, 6, 1)
        tLic = tLic & Mid$(H_MediNum, 3, 1)
        tLic = tLic & "7"
        tLic = tLic & Mid$(H_MediNum, 2, 1)
        tLic = tLic & Mid$(H_MediNum, 4, 1)
        tLic = tLic & Mid$(H_MediNum, 7, 1)
        tLic = tLic & "8"

        ' Groups of 5, 3 and 4 characters are each converted to hexadecimal and joined;
        ' non-numeric text raises an error.
        m_MediNum = Hex(Left$(tLic, 5))
        m_MediNum = m_MediNum & Hex(Mid$(tLic, 6, 3))
        m_MediNum = m_MediNum & Hex(Mid$(tLic, 9, 4))

        ' Replaces spaces with "0" one at a time until none remain.
        Do
            BufNum = CShort(InStr(1, m_MediNum, " "))
            If BufNum = 0 Then Exit Do
            m_MediNum = Mid$(m_MediNum, 1, BufNum - 1) & _
                        "0" & _
                           Mid$(m_MediNum, BufNum + 1, Len(m_MediNum))
        Loop

        Return m_MediNum

' Any failure, such as non-numeric input, returns an empty string.
ERR_MakeLicense:
        Return ""
    End Function

    Public Function fun_g_getMacAddr() As String
        Dim LnCount As Integer
        On Error GoTo 0
        On Error GoTo ERR_fun_g_getMacAddr
        Dim IsEnable As Boolean = False
        Dim objWMIService As WbemScripting.SWbemLocator
        Dim strMsg As String 'メッセージ格納用
        Dim objItem As WbemScripting.SWbemObject
        Dim objItems As WbemScripting.SWbemObjectSet
        Dim objWMIServices As WbemScripting.SWbemServices
        Dim BaseMACadr As String = ""
        ' Sets the license table name that fnc_g_LNOGET queries.
        g_tblNM_SYSLF = "SYSLF2"
        g_strMACadrList = ""
        strMsg = ""
        objWMIService = New WbemScripting.SWbemLocator() ' 新しいWMIオブジェクトの作成
        objWMIServices = objWMIService.ConnectServer() 'WMIサービスプロバイダへの接続
        objItems = objWMIServices.ExecQuery("Select * From Win32_NetworkAdapterConfiguration") 'データ要求
        Dim s As String

        For Each objItem In objItems '取得データの列挙ループ
            LnCount += 1
            s = Replace(Trim((objItem.MACAddress & "")), ":", "")
            If objItem.IPEnabled = True Then
                strMsg = strMsg & "NICの種類(" & CStr(LnCount) & ")：" & objItem.Description & vbCrLf & _
                "NICのMacアドレス：" & objItem.MACAddress & vbCrLf
                ' Only IP-enabled adapters feed BaseMACadr, and the first of them is returned.
                BaseMACadr = BaseMACadr & s & "/"
                IsEnable = True
            End If
            If s <> "" Then
                ' The substring check keeps duplicate addresses out of the list.
                If InStr(g_strMACadrList, s) = 0 Then 'Macの列挙
                    g_strMACadrList = g_strMACadrList & s & "/"
                End If
            End If
        Next

        s = Trim(System.Net.Dns.GetHostName() & "")
        If s = "" Then s = "000000000000"
        ' The host name becomes the final entry, with no trailing slash.
        g_strMACadrList = g_strMACadrList & s
        ' With no IP-enabled adapter, the host name serves as the identity.
        If IsEnable = False Then
            BaseMACadr = s & "/"
        End If

        fun_g_getMacAddr = Corundum.LeftB(BaseMACadr, InStr(BaseMACadr, "/") - 1)

LPfun_g_getMacAddr:
        objItems = Nothing
        objItem = Nothing
        objWMIService = Nothing
        objWMIServices = Nothing
        Exit Function
ERR_fun_g_getMacAddr:
        ' On failure, returns the placeholder and still runs the cleanup below.
        fun_g_getMacAddr = "000000000000"
        MsgBox("ライセンス情報(MACaddressの取得に失敗しました。" & vbCrLf & _
                               Err.Number & ":" & Err.Description, MsgBoxStyle.Critical, My.Application.Info.Title)
        GoTo LPfun_g_getMacAddr
    End Function
End Module
