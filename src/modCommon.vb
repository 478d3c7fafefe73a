'****************************************************************
'*      前受問合せ　共通モジュール
'*      設定ファイル(H2803KC.ini)の読込、DB接続、マスタの取得
'****************************************************************
Module modCommon

    '設定ファイルの値
    Public gintIni会社 As Integer
    Public gintIni店舗 As Integer
    Public gintIni端末 As Integer
    Public glngIni担当者 As Long
    Public gstrIniPDF_PATH As String
    Public gintSyohnTenpoLock As Integer            '1:商品名は店舗0で取得
    ''' <summary>
    ''' Built by fncStartMain and read by fncInitDB, which must therefore run only after
    ''' fncStartMain has returned True.
    ''' </summary>
    Private mstrIniConnect As String                 'DB接続文字列

    'DB・マスタ
    Public gobjCommDB As clsCommDB
    ''' <summary>
    ''' Three separate objects share the one open connection made in fncInitDB.
    ''' </summary>
    Public gobjTenpo As clsCommDB
    Public gobjTanto As clsCommDB
    ''' <summary>
    ''' gdtbTENPO is filled once in fncInitDB, while gdtbTANTO is replaced on every
    ''' subMF_Index_Get_Tanto call.
    ''' </summary>
    Public gdtbTENPO As DataTable
    Public gdtbTANTO As DataTable

    '共通画面
    Public gFrmMs_Get As New frmMs_Get
    Public gobjMaeuke As New clsMaeuke

    Public Const gstrIniFileName As String = "H2803KC.ini"

    '****************************************************************
    '*　　機能：起動時処理（設定ファイルの読込）
    '****************************************************************
    Public Function fncStartMain() As Boolean

        ' The file is looked for beside the program's assembly, not in the current directory.
        Dim strPath As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(modCommon).Assembly.Location), gstrIniFileName)
        If Not IO.File.Exists(strPath) Then
            MessageBox.Show("設定ファイルがありません" & vbCrLf & strPath, "確認", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Return False
        End If

        Dim strLines() As String = IO.File.ReadAllLines(strPath)
        Dim dicValue As New Dictionary(Of String, String)
        ' Keys are read in this order, and the first missing or empty one stops start-up with a
        ' message naming it. The globals are set only after every key is found, so a failure
        ' leaves them unchanged.
        For Each strKey As String In {"H2803KC/KAISYA", "H2803KC/TENPO", "H2803KC/TANMATU", "H2803KC/TANTO",
                                      "H2803KC/PDF_PATH", "H2803KC/SYOHN_TENPO_LOCK",
                                      "DB/HOST", "DB/PORT", "DB/DATABASE", "DB/USER", "DB/PASSWORD"}
            ' "DB/PORT" splits into section DB and key PORT.
            Dim strPart() As String = strKey.Split("/"c)
            Dim strValue As String = fncGetIni(strLines, strPart(0), strPart(1))
            If strValue = "" Then
                MessageBox.Show("設定ファイルに " & strKey & " がありません" & vbCrLf & strPath, "確認",
                                MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If
            dicValue(strKey) = strValue
        Next

        ' Numbers go through fncCheck_CInt, so a value that is not a number becomes 0 without a
        ' message.
        gintIni会社 = fncCheck_CInt(dicValue("H2803KC/KAISYA"))
        gintIni店舗 = fncCheck_CInt(dicValue("H2803KC/TENPO"))
        gintIni端末 = fncCheck_CInt(dicValue("H2803KC/TANMATU"))
        glngIni担当者 = fncCheck_CInt(dicValue("H2803KC/TANTO"))
        gstrIniPDF_PATH = dicValue("H2803KC/PDF_PATH")
        gintSyohnTenpoLock = fncCheck_CInt(dicValue("H2803KC/SYOHN_TENPO_LOCK"))

        ' The builder forms the connection string from separate values, so a password holding ";"
        ' is quoted instead of splitting the string.
        Dim objBuilder As New Npgsql.NpgsqlConnectionStringBuilder
        objBuilder.Host = dicValue("DB/HOST")
        objBuilder.Port = fncCheck_CInt(dicValue("DB/PORT"))
        objBuilder.Database = dicValue("DB/DATABASE")
        objBuilder.Username = dicValue("DB/USER")
        objBuilder.Password = dicValue("DB/PASSWORD")
        mstrIniConnect = objBuilder.ConnectionString

        Return True

    End Function

    '****************************************************************
    '*　　機能：設定ファイルの[セクション]キー=値 の取得（無い時は""）
    '****************************************************************
    Private Function fncGetIni(strLines() As String, strSection As String, strKey As String) As String
        ' Lines before the first header belong to no section and never match a requested key.
        Dim strNow As String = ""
        For Each strLine As String In strLines
            Dim strWork As String = strLine.Trim
            ' A header line such as "[ DB ]" sets the current section to "DB", with spaces
            ' trimmed.
            If strWork.StartsWith("[") AndAlso strWork.EndsWith("]") Then
                strNow = strWork.Substring(1, strWork.Length - 2).Trim
            ElseIf String.Compare(strNow, strSection, True) = 0 AndAlso strWork.Contains("=") Then
                ' Only the first "=" splits the line, so "PASSWORD=a=b" gives "a=b".
                Dim intPos As Integer = strWork.IndexOf("="c)
                If String.Compare(strWork.Substring(0, intPos).Trim, strKey, True) = 0 Then
                    ' The first match wins; the same key repeated further down is ignored.
                    Return strWork.Substring(intPos + 1).Trim
                End If
            End If
        Next
        ' A missing key and an empty value both give "", which fncStartMain treats alike.
        Return ""
    End Function

    '****************************************************************
    '*　　機能：DB接続と店舗マスタの取得（エラー時はそのメッセージ）
    '****************************************************************
    Public Function fncInitDB() As String
        Try
            ' This connection is not closed here; it stays open for all later queries.
            Dim objConnect As New Npgsql.NpgsqlConnection(mstrIniConnect)
            objConnect.Open()
            gobjCommDB = New clsCommDB With {.CommConnection = objConnect}
            gobjTenpo = New clsCommDB With {.CommConnection = objConnect}
            gobjTanto = New clsCommDB With {.CommConnection = objConnect}

            gdtbTENPO = New DataTable
            ' If this query fails, the three objects are already set, yet the error text is still
            ' returned.
            gobjTenpo.pfcSQL_DataTable_EXEC("SELECT CD, NM FROM TENPO WHERE KAISYA = @KAISYA ORDER BY CD", gdtbTENPO,
                                            New Npgsql.NpgsqlParameter("KAISYA", gintIni会社))
        Catch ex As Exception
            Return "データベースに接続できません" & vbCrLf & ex.Message
        End Try
        ' An empty result means success; any other text is the message to show.
        Return ""
    End Function

    '****************************************************************
    '*　　機能：店舗コンボボックスの設定（gdtbTENPOの順）
    '****************************************************************
    Public Sub subMF_Index_Get_Tenpo(cbo As ComboBox)
        subSetCombo(cbo, gdtbTENPO)
    End Sub

    '****************************************************************
    '*　　機能：担当者マスタの取得とコンボボックスの設定（Nothingは取得のみ）
    '****************************************************************
    Public Sub subMF_Index_Get_Tanto(cbo As ComboBox)
        ' A new table is made on each call because Fill appends, and reusing the table would
        ' double the rows.
        gdtbTANTO = New DataTable
        gobjTanto.pfcSQL_DataTable_EXEC("SELECT CD, NM FROM TANTO WHERE KAISYA = @KAISYA ORDER BY CD", gdtbTANTO,
                                        New Npgsql.NpgsqlParameter("KAISYA", gintIni会社))
        subSetCombo(cbo, gdtbTANTO)
    End Sub

    Private Sub subSetCombo(cbo As ComboBox, dtbMaster As DataTable)
        ' Nothing means the caller only wanted the master loaded.
        If cbo Is Nothing Then Exit Sub
        cbo.Items.Clear()
        For Each drw As DataRow In dtbMaster.Rows
            ' Each entry is the code padded to width 3, then the name: code 5 with name A gives "
            ' 5 A". Codes of four or more digits are not padded.
            cbo.Items.Add(drw("CD").ToString.PadLeft(3) & " " & drw("NM").ToString)
        Next
    End Sub

    '****************************************************************
    '*　　機能：入力値の数値化（"/" "," を除く、数値でない時は0）
    '****************************************************************
    Public Function fncCheck_CInt(strText As String) As Integer
        Dim intRtn As Integer
        ' Appending "" turns Nothing into "", and "/" and "," are dropped before parsing, so
        ' "1,234" gives 1234. Text that is not a number, or is too big for Integer, gives 0, the
        ' same as "0" itself.
        If Integer.TryParse((strText & "").Replace("/", "").Replace(",", "").Trim, intRtn) Then Return intRtn
        Return 0
    End Function

    '****************************************************************
    '*　　機能：マスタテーブルからコードの名称を取得（無い時は""）
    '****************************************************************
    Public Function fncGetNM_MyTable(dtbMaster As DataTable, lngCD As Long) As String
        For Each drw As DataRow In dtbMaster.Rows
            ' Rows are scanned in order, and the first row whose CD equals the code as a Long
            ' wins.
            If CLng(drw("CD")) = lngCD Then Return drw("NM").ToString
        Next
        Return ""
    End Function

End Module
