' Looks up 前受 records for one store over a date range, shows them in the mrsDenp grid, and
' previews or exports them through the rptSITZ report. Load and Shown do the start-up, header and
' master set-up, and stop the process with End if start-up or database set-up fails. After that,
' the buttons and their F-keys drive the work. The search button builds SQL over MUTZT from the
' store, date, type and status inputs, fills the grid and records the searched store in
' mintH_TENPO. A row's button then reads that slip's lines from MUTZM using the row's date, slip
' and register numbers plus mintH_TENPO. Store codes can be typed, picked from cboTenpo, or chosen
' through the shared gFrmMs_Get dialog.
Imports GrapeCity.ActiveReports

Public Class frmH2803KC

    '****************************************************************
    '*                                                              *
    '*      適用箇所        前受問い合わせ
    '*      Ver             0.00                    
    '*      日付            2018/04/16
    '*                                                              *
    '****************************************************************

    Private Function Get128(strTenpo As String, strHandy As String, strDenp As String) As String

        ' Builds a digit string from a fixed prefix and the three parts. It returns, as text, the
        ' sum of (digit + 16) over every character, starting from 103, modulo 103. Worked: "1",
        ' "2" and "3" give "0030000123", whose digits sum to 9; adding 10×16 = 160 and 103 gives
        ' 272, and 272 Mod 103 = 66, so "66" is returned. Every character must be a digit, or CInt
        ' throws.
        Dim strCode As String = "0030000" + strTenpo + strHandy + strDenp
        Dim i, intTemp, intAns As Integer

        ' Asc("g") is 103, the same as the modulus, so the start value never changes the result;
        ' every position counts with weight 1.
        intTemp = Asc("g")

        For i = 0 To strCode.Length - 1
            intTemp = intTemp + (CInt(strCode.Substring(i, 1)) + 16)
        Next
        intAns = intTemp Mod 103

        Return intAns.ToString

    End Function

    ' The store the grid's rows were searched with; the slip lines are read under it.
    Private mintH_TENPO As Integer

    '****************************************************************
    '*　　機能：フォームロード時の処理
    '****************************************************************
    Private Sub frmH2803KC_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        '起動時処理
        If Not (fncStartMain()) Then
            End
        End If

        '画面項目のクリア処理
        Call ClearControl()

        'ヘッダー項目設定
        Call subInit_HeadPanel()

        'マルチロー設定
        Call subSet_MrsPropaty()

        '画面項目の表示
        Call CntHP.mcntHP_Disp()

    End Sub

    '****************************************************************
    '*　　機能：フォームシェイン
    '****************************************************************
    Private Sub frmH2803KC_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        '初期情報の取得処理
        Dim strERRMsg As String

        lblMessage.Text = " 初期情報を取得中・・・  しばらくお待ち下さい"
        ' fncInitDB reports failure by returning message text. A non-empty return is shown, and
        ' End then stops the whole process, not only this form.
        strERRMsg = fncInitDB()

        If strERRMsg <> "" Then
            'メッセージ出力
            MessageBox.Show(strERRMsg, "確認",
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

            '強制終了
            End
        End If

        Call subMF_Index_Get_Tenpo(cboTenpo)
        Call subMF_Index_Get_Tanto(Nothing)

        ' ClearControl in Load left the store box blank, so the configured default store is
        ' written here before focus is placed on it.
        txtTenpo.Text = gintIni店舗
        lblMessage.Text = ""
        lblMessage.Refresh()

        Me.ActiveControl = txtTenpo
        txtTenpo.SelectAll()

    End Sub


    '****************************************************************
    '*　　機能：フォームクローズ時処理
    '****************************************************************
    Private Sub frmH2803KC_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        '****************************************************************
        '*　　機能：保持していたオブジェクトの削除
        '****************************************************************

        '終了処理
        gobjCommDB.CommConnection.Close() '追加2018/05/17
        ' The shared connection is closed before the global objects are released, because after
        ' Nothing it can no longer be reached through gobjCommDB.
        gobjCommDB = Nothing

        gobjTanto = Nothing
        gobjTenpo = Nothing

    End Sub

    '****************************************************************
    '*　　機能：キーダウン時の処理
    '****************************************************************
    Private Sub frmH2803KC_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' F4, F8, F9 and Shift do nothing here. A key acts only while its button is visible and
        ' enabled, so hiding a button also turns off its key. KeyPreview is True, so the form sees
        ' these keys before the focused control.
        If e.KeyCode = Keys.F1 Then
            ' The click handlers are called directly with the key event's arguments; none of them
            ' reads e.
            If btn01.Visible And btn01.Enabled = True Then Call btn01_Click(sender, e)
        ElseIf e.KeyCode = Keys.F2 Then
            If btn02.Visible And btn02.Enabled = True Then Call btn02_Click(sender, e)
        ElseIf e.KeyCode = Keys.F3 Then
            If btn03.Visible And btn03.Enabled = True Then Call btn03_Click(sender, e)
        ElseIf e.KeyCode = Keys.F4 Then
        ElseIf e.KeyCode = Keys.F5 Then
            If btn05.Visible And btn05.Enabled = True Then Call btn05_Click(sender, e)
        ElseIf e.KeyCode = Keys.F7 Then
            If btn07.Visible And btn07.Enabled = True Then Call btn07_Click(sender, e)
        ElseIf e.KeyCode = Keys.F8 Then
        ElseIf e.KeyCode = Keys.F9 Then
        ElseIf e.KeyCode = Keys.F11 Then
            If btn11.Visible And btn11.Enabled = True Then Call btn11_Click(sender, e)
        ElseIf e.KeyCode = Keys.ShiftKey Then
        End If

    End Sub

    '****************************************************************
    '*　　機能：終了ボタン押下処理
    '****************************************************************
    Private Sub btn01_Click(sender As Object, e As EventArgs) Handles btn01.Click
        ' Closing raises FormClosed, which closes the shared database connection.
        Me.Close()
        Exit Sub
    End Sub

    '****************************************************************
    '*　　機能：履歴消去ボタン押下処理
    '****************************************************************
    Private Sub btn02_Click(sender As Object, e As EventArgs) Handles btn02.Click

    End Sub

    '****************************************************************
    '*　　機能：中止ボタン押下処理
    '****************************************************************
    Private Sub btn03_Click(sender As Object, e As EventArgs) Handles btn03.Click

        ' Reset: the grid is emptied, the inputs return to ClearControl's defaults, and the
        ' default store is written back because ClearControl blanks txtTenpo. btn11 and lbl11 are
        ' made visible so F11 works again, since KeyDown checks Visible.
        mrsDenp.Rows.Clear()
        mrsDenp.RowCount = 0
        Call ClearControl()
        txtTenpo.Text = gintIni店舗
        btn11.Visible = True
        lbl11.Visible = True
        lblMessage.Text = ""
        Me.Refresh()

        Me.ActiveControl = txtTenpo
        txtTenpo.SelectAll()

    End Sub

    '****************************************************************
    '*　　機能：設定ボタン押下処理
    '****************************************************************
    Private Sub btn04_Click(sender As Object, e As EventArgs) Handles btn04.Click

    End Sub

    '****************************************************************
    '*　　機能：表示ボタン押下処理
    '****************************************************************
    Private Sub btn05_Click(sender As Object, e As EventArgs) Handles btn05.Click

        ' Rows.Count counts only data rows, because subSet_MrsPropaty turns off the new-row line.
        If mrsDenp.Rows.Count = 0 Then
            lblMessage.Text = "表示するデータが抽出されていません"
            lblMessage.Refresh()
            Exit Sub
        End If

        Dim rptObj As rptSITZ

        Me.Cursor = Cursors.WaitCursor
        lblMessage.Text = "レポートデータの編集中・・・"
        lblMessage.Refresh()

        ' The report is built from the grid itself rather than from a new query, so it reflects
        ' the last successful search.
        rptObj = New rptSITZ(mrsDenp)
        rptObj.Document.Printer.Landscape = True
        ' The viewer gets the document before Run, so the generated pages appear in frmView when
        ' it is shown modally; the status message is cleared only after the viewer closes.
        frmView.Viewer1.Document = rptObj.Document
        rptObj.Run()

        Me.Cursor = Cursors.Default

        frmView.ShowDialog()

        lblMessage.Text = ""
        Me.Refresh()

    End Sub

    '****************************************************************
    '*　　機能：ＰＤＦボタン押下処理
    '****************************************************************
    Private Sub btn07_Click(sender As Object, e As EventArgs) Handles btn07.Click

        If mrsDenp.Rows.Count = 0 Then
            lblMessage.Text = "データが抽出されていません"
            lblMessage.Refresh()
            Exit Sub
        End If

        Dim strPDFFILENM As String
        ' GetPdfFileName returns the chosen path, or an empty string on cancel or failure, having
        ' already put the reason in lblMessage.
        strPDFFILENM = GetPdfFileName()

        If strPDFFILENM = "" Then Exit Sub

        Dim rptObj As rptSITZ

        Me.Cursor = Cursors.WaitCursor
        lblMessage.Text = "ＰＤＦデータの編集中・・・"
        lblMessage.Refresh()

        rptObj = New rptSITZ(mrsDenp)
        rptObj.Document.Printer.Landscape = True
        frmView.Viewer1.Document = rptObj.Document
        ' Same report build as the preview. frmView is not shown here; its PdfExport1 component
        ' writes the document to the chosen file.
        rptObj.Run()

        'PDF出力
        frmView.PdfExport1.Export(rptObj.Document, strPDFFILENM)

        ' This replaces the message GetPdfFileName left in lblMessage.
        lblMessage.Text = "ＰＤＦを作成しました"

        Me.Refresh()
        Me.Cursor = Cursors.Default

    End Sub

    '****************************************************************
    '*　　機能：使用しないキー
    '****************************************************************
    Private Sub btn08_Click(sender As Object, e As EventArgs) Handles btn08.Click

    End Sub
    Private Sub btn09_Click(sender As Object, e As EventArgs) Handles btn09.Click

    End Sub

    '****************************************************************
    '*　　機能：検索ボタン押下処理
    '****************************************************************
    Private Sub btn11_Click(sender As Object, e As EventArgs) Handles btn11.Click

        '変数の定義
        Dim objTable As DataTable                       'データセット格納用
        ' objDT is reused as scratch for each numeric column while rows are filled.
        Dim objDT As Long
        Dim strSQL As New System.Text.StringBuilder     'SQL文格納
        Dim i As Integer = 0

        Dim intH_SDATE_F As Integer
        Dim intH_SDATE_T As Integer
        Dim strERRMsg As String = ""

        Dim intH_TENPO As Integer

        ' The text inputs become integers for the WHERE clause. Both date bounds are compared
        ' numerically with S_DATE and are inclusive.
        intH_TENPO = fncCheck_CInt(txtTenpo.Text)

        intH_SDATE_F = fncCheck_CInt(txt日付From.Text)
        intH_SDATE_T = fncCheck_CInt(txt日付To.Text)

        objTable = New DataTable

        Dim strMAEUKECD As String = ""

        'ラジオボタンチェック
        Dim strSETTYPE As String
        ' With rdoDPE checked, only rows whose SETTYPE is non-zero are selected; otherwise only
        ' SETTYPE 0 or null.
        strSETTYPE = If(rdoDPE.Checked = True, "1", "0")

        '抽出SQL
        strSQL.AppendLine(" SELECT")
        ' COALESCE replaces nulls with 0 or a space so the CInt and ToString calls in the fill
        ' loop never meet DBNull. SEISAN_DATE and DEL_DATE stay raw and are formatted only when
        ' their slip number is above 0.
        strSQL.AppendLine("  COALESCE(S_DATE , 0) AS S_DATE ")
        strSQL.AppendLine(" ,COALESCE(SETTYPE , 0) AS SETTYPE ")
        strSQL.AppendLine(" ,COALESCE(SETTYPE_NM , ' ') AS SETTYPE_NM")
        strSQL.AppendLine(" ,COALESCE(UDATE, 0) AS UDATE")
        strSQL.AppendLine(" ,COALESCE(UTIME, 0) AS UTIME")
        strSQL.AppendLine(" ,COALESCE(PRN_UKENO, 0) AS PRN_UKENO ")

        strSQL.AppendLine(" ,COALESCE(MAEUKECD, 0) AS MAEUKECD ")
        strSQL.AppendLine(" ,COALESCE(KUBN , 0) AS KUBN ")

        strSQL.AppendLine(" ,COALESCE(RDATE, 0) AS RDATE")
        strSQL.AppendLine(" ,COALESCE(PRN_TIME, 0) AS PRN_TIME")

        strSQL.AppendLine(" ,COALESCE(REGNO, 0) AS REGNO")
        strSQL.AppendLine(" ,COALESCE(DENP, 0) AS DENP")

        strSQL.AppendLine(" ,COALESCE(RECEIVED , 0) AS RECEIVED ")
        strSQL.AppendLine(" ,COALESCE(TOTAL_URKEI, 0) AS TOTAL_URKEI ")

        strSQL.AppendLine(" ,SEISAN_DATE AS SEISAN_DATE ")
        strSQL.AppendLine(" ,COALESCE(SEISAN_REGNO, 0) AS SEISAN_REGNO ")
        strSQL.AppendLine(" ,COALESCE(SEISAN_DENP , 0) AS SEISAN_DENP  ")
        strSQL.AppendLine(" ,COALESCE(BALANCE , 0) AS BALANCE ")
        strSQL.AppendLine(" ,COALESCE(SEISAN_URKEI, 0) AS SEISAN_URKEI ")

        strSQL.AppendLine(" ,COALESCE(KYAKU , 0) AS KYAKU ")
        strSQL.AppendLine(" ,COALESCE(KYAKU_NM, ' ') AS KYAKU_NM ")
        strSQL.AppendLine(" ,COALESCE(TEL , ' ') AS TEL ")

        strSQL.AppendLine(" ,DEL_DATE AS DEL_DATE ")
        strSQL.AppendLine(" ,COALESCE(DEL_REGNO, 0) AS DEL_REGNO ")
        strSQL.AppendLine(" ,COALESCE(DEL_DENP , 0) AS DEL_DENP  ")
        strSQL.AppendLine(" ,COALESCE(BALANCE , 0) AS BALANCE ")
        strSQL.AppendLine(" ,COALESCE(DEL_URKEI, 0) AS DEL_URKEI ")

        strSQL.AppendLine(" ,COALESCE(TOTAL_KOSU , 0) AS TOTAL_KOSU ")
        strSQL.AppendLine(" ,COALESCE(SEISAN_KOSU , 0) AS SEISAN_KOSU ")

        strSQL.AppendLine(" ,COALESCE(TANTO , 0) AS TANTO ")
        strSQL.AppendLine(" ,COALESCE(SEISAN_TANTO , 0) AS SEISAN_TANTO ")
        strSQL.AppendLine(" ,COALESCE(DEL_TANTO , 0) AS DEL_TANTO ")

        strSQL.AppendLine(" FROM MUTZT")
        ' Every value joined into this SQL text comes from an integer conversion or the configured
        ' company.
        strSQL.AppendLine(" WHERE KAISYA = " + gintIni会社.ToString)
        strSQL.AppendLine("  AND TENPO = " + intH_TENPO.ToString)
        strSQL.AppendLine("  AND S_DATE >= " & intH_SDATE_F)
        strSQL.AppendLine("  AND S_DATE <= " & intH_SDATE_T)

        ' strSETTYPE is a string compared with 0; VB converts it, so "0" takes this branch.
        If strSETTYPE = 0 Then
            strSQL.AppendLine("  AND COALESCE(SETTYPE, 0) = 0")
        Else
            strSQL.AppendLine("  AND COALESCE(SETTYPE, 0) <> 0 ")

        End If

        'ステータス
        Dim strSTATUSIN As String
        ' Each checked box adds ",code", and Substring(1) drops the first comma. Worked: with 未引渡
        ' and キャンセル checked the text is ",0,9 ", sent as "KUBN IN ( 0,9  )". With no box checked,
        ' no status condition is added and every status is returned.
        strSTATUSIN = ""
        If chk未引渡.Checked Then strSTATUSIN = strSTATUSIN & ",0"
        If chk引渡済.Checked Then strSTATUSIN = strSTATUSIN & ",1 "
        If chk処理中.Checked Then strSTATUSIN = strSTATUSIN & ",3 "
        If chkキャンセル.Checked Then strSTATUSIN = strSTATUSIN & ",9 "
        If strSTATUSIN <> "" Then strSQL.AppendLine("   AND KUBN IN ( " & strSTATUSIN.Substring(1) & " )")

        ' Newest S_DATE first, then newest UDATE within a day.
        strSQL.AppendLine(" ORDER BY S_DATE DESC, UDATE DESC, MAEUKECD, REGNO, DENP ")

        '抽出SQL実行
        Call gobjTenpo.pfcSQL_DataTable_EXEC(strSQL.ToString, objTable)

        ' With no rows the method returns before the grid is touched, so the previous rows and
        ' mintH_TENPO stay as they were and still match each other.
        If objTable.Rows.Count = 0 Then
            strERRMsg = "この条件のデータはありません"

            'メッセージ出力
            MessageBox.Show(strERRMsg, "確認",
                            MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub

        End If

        '明細クリア
        mrsDenp.Rows.Clear()
        ' Set at the same moment the grid is refilled, so the store kept for the detail query
        ' always belongs to the rows on screen.
        mintH_TENPO = intH_TENPO
        ' Row i of the grid is filled from row i of objTable in the loop below.
        mrsDenp.RowCount = 0
        mrsDenp.RowCount = objTable.Rows.Count

        '明細データの表示
        For i = 0 To mrsDenp.RowCount - 1

            With mrsDenp.Rows(i)

                '種別
                .Cells("MAEUKETYPE").Value = objTable.Rows(i)("SETTYPE_NM")

                '前受受付日
                objDT = CInt(objTable.Rows(i)("UDATE"))
                ' UDATE is yyyymmdd as a number: 20180416 becomes "2018/0416" and then
                ' "2018/04/16". A value of 0 shows an empty cell.
                If objDT > 0 Then .Cells("MAEUKEDATE").Value = objDT.ToString.Insert(4, "/").Insert(7, "/") Else .Cells("MAEUKEDATE").Value = ""

                '前受受付時間
                objDT = CInt(objTable.Rows(i)("UTIME"))
                ' UTIME is hhmmss: 93015 is padded to "093015" and then shown as "09:30:15".
                If objDT > 0 Then .Cells("MAEUKETIME").Value = objDT.ToString.PadLeft(6, "0"c).Insert(2, ":").Insert(5, ":") Else .Cells("MAEUKETIME").Value = ""

                '連番
                Dim intTemp1 As Long
                Dim objTemp As Decimal

                intTemp1 = objTable.Rows(i)("PRN_UKENO")
                objDT = intTemp1.ToString.PadLeft(6, "0")

                ' A number of zero or less shows an empty cell.
                If objDT > 0 Then .Cells("MAEUKERENBAN").Value = objDT.ToString Else .Cells("MAEUKERENBAN").Value = ""

                '受付№
                objTemp = objTable.Rows(i)("MAEUKECD")
                ' The code is padded to 20 digits, then dashes are inserted at 5, 11 and 16,
                ' giving groups of 5-5-4-6. For example, 12345678901234567890 shows as
                ' "12345-67890-1234-567890"; shorter codes get leading zeros first.
                strMAEUKECD = objTemp.ToString.PadLeft(20, "0")
                .Cells("MAEUKECD").Value = strMAEUKECD.Insert(5, "-").Insert(11, "-").Insert(16, "-")

                'ステータス
                objDT = CInt(objTable.Rows(i)("KUBN"))
                ' The codes match the status check boxes (0, 1, 3 and 9); any other code leaves
                ' STATUS unset.
                Select Case objDT
                    Case 0
                        .Cells("STATUS").Value = "未引渡"
                    Case 1
                        .Cells("STATUS").Value = "引渡済"
                    Case 3
                        .Cells("STATUS").Value = "処理中"
                    Case 9
                        .Cells("STATUS").Value = "ｷｬﾝｾﾙ"
                End Select

                '上げ日付
                .Cells("SHIAGE_DATE").Value = CType(objTable.Rows(i)("RDATE"), Integer).ToString("0000/00/00")
                '上げ時間
                .Cells("SHIAGE_TIME").Value = Format(objTable.Rows(i)("PRN_TIME"), "00:00")   'ADD 2018/08/30

                '登録NO
                .Cells("REGNO").Value = objTable.Rows(i)("REGNO")
                '伝票
                .Cells("DENP").Value = objTable.Rows(i)("DENP")

                'ＤＰＥ預り金額
                .Cells("RECEIVED").Value = objTable.Rows(i)("RECEIVED")
                'ＤＰＥ売上額
                .Cells("TOTAL_URKEI").Value = objTable.Rows(i)("TOTAL_URKEI")

                'ADD 2018/08/30

                .Cells("S_DATE").Value = objTable.Rows(i)("S_DATE").ToString
                ' The S_DATE cell above, with REGNO and DENP, is read back by
                ' mrsDenp_CellContentButtonClick to build the detail query, so those cells must
                ' keep the raw numbers.
                .Cells("TOTAL_KOSU").Value = objTable.Rows(i)("TOTAL_KOSU").ToString
                .Cells("TANTO").Value = objTable.Rows(i)("TANTO").ToString


                ' Cancelled rows (KUBN 9) fill the 清算 columns from the DEL_ columns, and other
                ' rows from the SEISAN_ columns. In both branches the slip number, not the date,
                ' decides whether date and time are shown. For cancelled rows, 清算個数 is TOTAL_KOSU
                ' negated, so 3 becomes -3.
                If CInt(objTable.Rows(i)("KUBN")) = 9 Then
                    'キャンセル

                    '清算日付
                    objDT = CInt(objTable.Rows(i)("DEL_DENP"))
                    If objDT > 0 Then
                        ' DEL_DATE is not coalesced in the query; it is formatted only after
                        ' DEL_DENP has been checked to be above 0.
                        .Cells("SEISAN_DATE").Value = FormatDateTime(objTable.Rows(i)("DEL_DATE"), DateFormat.ShortDate)
                        .Cells("SEISAN_TIME").Value = FormatDateTime(objTable.Rows(i)("DEL_DATE"), DateFormat.ShortTime)
                    Else
                        .Cells("SEISAN_DATE").Value = ""
                        .Cells("SEISAN_TIME").Value = ""
                    End If

                    '清算登録NO
                    objDT = CInt(objTable.Rows(i)("DEL_REGNO"))
                    If objDT > 0 Then
                        .Cells("SEISAN_REGNO").Value = objDT
                    Else
                        .Cells("SEISAN_REGNO").Value = ""
                    End If

                    '清算伝票
                    objDT = CInt(objTable.Rows(i)("DEL_DENP"))
                    If objDT > 0 Then
                        .Cells("SEISAN_DENP").Value = objDT
                    Else
                        .Cells("SEISAN_DENP").Value = ""
                    End If

                    '清算売上額
                    objDT = CInt(objTable.Rows(i)("DEL_URKEI"))
                    If objDT > 0 Then
                        ' The amount is shown with thousands separators, so 12500 becomes
                        ' "12,500"; zero or less leaves the cell empty.
                        .Cells("SEISAN_URKEI").Value = objDT.ToString("#,##0")
                    Else
                        .Cells("SEISAN_URKEI").Value = ""
                    End If

                    '清算個数
                    .Cells("SEISAN_KOSU").Value = CInt(objTable.Rows(i)("TOTAL_KOSU")) * -1
                    'ADD 2018/08/30
                    '清算担当者
                    .Cells("SEISAN_TANTO").Value = objTable.Rows(i)("DEL_TANTO").ToString
                    '------------------------------------------------
                Else
                    '清算

                    '清算日付
                    objDT = CInt(objTable.Rows(i)("SEISAN_DENP"))
                    ' The same slip-number test as the cancelled branch, here on SEISAN_DENP
                    ' guarding the raw SEISAN_DATE.
                    If objDT > 0 Then
                        .Cells("SEISAN_DATE").Value = FormatDateTime(objTable.Rows(i)("SEISAN_DATE"), DateFormat.ShortDate)
                        .Cells("SEISAN_TIME").Value = FormatDateTime(objTable.Rows(i)("SEISAN_DATE"), DateFormat.ShortTime)
                    Else
                        .Cells("SEISAN_DATE").Value = ""
                        .Cells("SEISAN_TIME").Value = ""
                    End If

                    '清算登録NO
                    objDT = CInt(objTable.Rows(i)("SEISAN_REGNO"))
                    If objDT > 0 Then
                        .Cells("SEISAN_REGNO").Value = objDT
                    Else
                        .Cells("SEISAN_REGNO").Value = ""
                    End If

                    '清算伝票
                    objDT = CInt(objTable.Rows(i)("SEISAN_DENP"))
                    If objDT > 0 Then
                        .Cells("SEISAN_DENP").Value = objDT
                    Else
                        .Cells("SEISAN_DENP").Value = ""
                    End If

                    '清算売上額
                    objDT = CInt(objTable.Rows(i)("SEISAN_URKEI"))
                    If objDT > 0 Then
                        .Cells("SEISAN_URKEI").Value = objDT.ToString("#,##0")
                    Else
                        .Cells("SEISAN_URKEI").Value = ""
                    End If

                    '清算個数
                    .Cells("SEISAN_KOSU").Value = objTable.Rows(i)("SEISAN_KOSU").ToString

                    'ADD 2018/08/30
                    '清算担当者
                    .Cells("SEISAN_TANTO").Value = objTable.Rows(i)("SEISAN_TANTO").ToString
                    '------------------------------------------------
                End If

                '残高
                Dim intTemp As Int64
                ' The value is read as Decimal and held as Int64. Only a positive balance is
                ' shown, formatted with separators; zero or negative leaves the cell empty.
                intTemp = CDec(objTable.Rows(i)("BALANCE"))

                If intTemp > 0 Then .Cells("BALANCE").Value = intTemp.ToString("#,##0") Else .Cells("BALANCE").Value = ""


                '客注NO
                .Cells("KYAKU").Value = CType(objTable.Rows(i)("KYAKU"), Long).ToString.PadLeft(13, "0")
                'お客様名
                .Cells("KYAKU_NM").Value = objTable.Rows(i)("KYAKU_NM").ToString
                'ＴＥＬ
                .Cells("TEL").Value = objTable.Rows(i)("TEL").ToString
            End With
        Next

    End Sub

    '****************************************************************
    '*　　機能：店舗コードコンボボックス・LostFocus処理
    '****************************************************************
    Private Sub txtTenpo_Validated(sender As Object, e As EventArgs) Handles txtTenpo.Validated

        ' The name is looked up again each time the box is validated, so a typed code also updates
        ' the label.
        lblTenpoNM.Text = fncGetNM_MyTable(gdtbTENPO, fncCheck_CInt(txtTenpo.Text))
        lblTenpoNM.Refresh()

    End Sub
    '****************************************************************
    '*　　機能：店舗コードコンボボックス・KeyDown処理
    '****************************************************************
    Private Sub txtTenpo_KeyDown(sender As Object, e As KeyEventArgs) Handles txtTenpo.KeyDown
        Dim intTemp As Integer
        Dim lngCD As Long

        ' Home opens the store search (master 3). A pick returns a code of 0 or more and has
        ' already written the name into lblTenpoNM; otherwise -1 comes back and the label is
        ' rebuilt from the current text.
        If e.KeyCode = Keys.Home Then
            intTemp = 3
            lngCD = fnc検索ByMasterGet(intTemp, lblTenpoNM)
            If -1 < lngCD Then
                txtTenpo.Text = lngCD.ToString()
            Else
                lblTenpoNM.Text = fncGetNM_MyTable(gdtbTENPO, fncCheck_CInt(txtTenpo.Text))
            End If
        End If
        lblTenpoNM.Refresh()
    End Sub

    '****************************************************************
    '*　　機能：店舗コード選択(F1)処理　コントロールダブルクリック時
    '****************************************************************
    Private Sub txtTenpo_DoubleClick(sender As Object, e As EventArgs) _
            Handles txtTenpo.DoubleClick, lblTenpoCD.Click
        Dim intTemp As Integer
        Dim lngCD As Long

        intTemp = 3
        ' Runs only while the box is enabled; a click on lblTenpoCD arrives here too. On a pick,
        ' fnc検索ByMasterGet has already moved focus onward; on cancel, focus goes back to txtTenpo.
        If txtTenpo.Enabled Then
            lngCD = fnc検索ByMasterGet(intTemp, lblTenpoNM)
            If -1 < lngCD Then
                txtTenpo.Text = lngCD.ToString()

            Else
                lblTenpoNM.Text = fncGetNM_MyTable(gdtbTENPO, fncCheck_CInt(txtTenpo.Text))
                txtTenpo.Focus()
            End If
            lblTenpoNM.Refresh()
        End If
    End Sub


    '****************************************************************
    '*　　機能：店舗コードコンボボックス表示時処理
    '****************************************************************
    Private Sub cboTenpo_DropDown(sender As Object, e As EventArgs) Handles cboTenpo.DropDown

        ' While the list is open, the combo is widened by the width of the name label so the
        ' entries fit. A pick or DropDownClosed takes the same width off again.
        cboTenpo.Width += lblTenpoNM.Width          'コンボボックスのデフォルトの幅を変更しない為
    End Sub

    '****************************************************************
    '*　　機能：店舗コードコンボボックス閉じた時処理
    '****************************************************************
    Private Sub cboTenpo_DropDownClosed(sender As Object, e As EventArgs) Handles cboTenpo.DropDownClosed
        ' A pick from the list has already taken the width off in SelectionChangeCommitted, so the
        ' same guard keeps the combo from going under its design width of 20.
        If (cboTenpo.Width - lblTenpoNM.Width) >= 20 Then
            cboTenpo.Width -= lblTenpoNM.Width          'コンボボックスのデフォルトの幅を変更しない為
        End If
        ' After the list closes, focus moves on to the start date.
        Me.ActiveControl = txt日付From
    End Sub


    '****************************************************************
    '*　　機能：店舗コード選択処理
    '****************************************************************
    Private Sub cboTenpo_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboTenpo.SelectionChangeCommitted

        'コード・名称の設定
        txtTenpo.Text = gdtbTENPO.Rows(cboTenpo.SelectedIndex).Item("CD").ToString

        ' The gdtbTENPO row is taken by the combo's SelectedIndex, so the combo's items must be in
        ' the same order as gdtbTENPO's rows.
        lblTenpoNM.Text = gdtbTENPO.Rows(cboTenpo.SelectedIndex).Item("NM").ToString

        If (cboTenpo.Width - lblTenpoNM.Width) >= 20 Then           'コンボボックスのデフォルトの幅を変更しない為
            cboTenpo.Width -= lblTenpoNM.Width
        End If
        Me.ActiveControl = txt日付From
    End Sub

    '日付（From)クリック時のカレンダー表示処理
    Private Sub txt日付From_doubleClick(sender As Object, e As EventArgs) Handles txt日付From.DoubleClick, txt日付To.DoubleClick
        'MainForm表示
        gobjMaeuke.subShowCalendar(sender, Me)
    End Sub

    '日付Fromの時にホーム押下時のカレンダー表示処理
    Private Sub txtHDate_KeyDown(sender As Object, e As KeyEventArgs) _
            Handles txt日付From.KeyDown, txt日付To.KeyDown
        ' Only Home opens the calendar; sender tells subShowCalendar which of the two date boxes
        ' raised it.
        If e.KeyCode <> Keys.Home Then Exit Sub

        'MainForm表示
        gobjMaeuke.subShowCalendar(sender, Me)
        Exit Sub
    End Sub

    '****************************************************************
    '*　　機能：コントロール呼出し処理
    '****************************************************************
    Private Function fnc検索ByMasterGet(intMaster As Integer, _
            Optional lblNM As Windows.Forms.Label = Nothing) As Long
        ' -1 means nothing was chosen; callers test the result with -1 < lngCD.
        Dim lngRtn As Long = -1

        ' gFrmMs_Get is a shared dialog, so every input condition is reset first; otherwise
        ' settings from an earlier caller would carry into this search.
        gFrmMs_Get.mblnInCond1_Flag = False                     'パラメータのクリア
        gFrmMs_Get.mstrInCond1_Name = ""
        gFrmMs_Get.mlngInCond1_From = 0
        gFrmMs_Get.mlngInCond1_To = 0
        gFrmMs_Get.mblnInCond2_Flag = False
        gFrmMs_Get.mstrInCond2_Name = ""
        gFrmMs_Get.mlngInCond2_From = 0

        gFrmMs_Get.mlngInCond2_To = 0
        ' A negative master number is made positive for the dialog, but the Select Case after the
        ' dialog uses the signed value, so -5 moves focus after a pick where 5 does not.
        If intMaster < 0 Then                               'マスター・パラメータの編集
            gFrmMs_Get.mintInMaster = intMaster * -1        '複数マスタの場合
        Else
            gFrmMs_Get.mintInMaster = intMaster
        End If
        gFrmMs_Get.mintInKaisya = gintIni会社

        ' Worked: master 3 gives the condition "店舗:" with the range 0 to 999.
        Select Case gFrmMs_Get.mintInMaster                     'パラメータの編集
            Case 3                      '店舗マスタ
                gFrmMs_Get.mblnInCond1_Flag = True
                gFrmMs_Get.mstrInCond1_Name = "店舗:"
                gFrmMs_Get.mlngInCond1_From = 0
                gFrmMs_Get.mlngInCond1_To = 999
            Case 5                      '分類マスタ
                gFrmMs_Get.mblnInCond1_Flag = True
                gFrmMs_Get.mstrInCond1_Name = "分類:"
                gFrmMs_Get.mlngInCond1_From = 0
                gFrmMs_Get.mlngInCond1_To = 9999
            Case 8                      '仕入先マスタ ADD 2017/07/20
                gFrmMs_Get.mblnInCond1_Flag = True
                gFrmMs_Get.mstrInCond1_Name = "仕入先:"
                gFrmMs_Get.mlngInCond1_From = 1
                gFrmMs_Get.mlngInCond1_To = 999999
        End Select

        ' The dialog is 500 high with one condition and 525 with two. This method never sets the
        ' second condition, so only the 500 case can come from here.
        If gFrmMs_Get.mblnInCond1_Flag Then        '追加2015/12/25
            gFrmMs_Get.Height = 500
            If gFrmMs_Get.mblnInCond2_Flag Then
                gFrmMs_Get.Height = 525
            End If
        End If

        Call gFrmMs_Get.ShowDialog()

        ' mblnOutFlag marks a pick. Focus then moves to the next tab stop (except for master 5),
        ' the chosen code is returned, and the trimmed name goes into lblNM when one was passed.
        If gFrmMs_Get.mblnOutFlag Then              '選択されていたら
            Select Case intMaster
                'そのマスターのコード・名称取得部分を作成する
                Case 5  '分類マスタ
                Case Else
                    Call Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
            End Select
            lngRtn = gFrmMs_Get.mlngOutCD
            If lblNM IsNot Nothing Then
                lblNM.Text = gFrmMs_Get.mstrOutNM.TrimEnd
            End If
        End If
        Return lngRtn

    End Function

    '****************************************************************
    '*　　機能：PDF出力先の取得
    '****************************************************************
    Private Function GetPdfFileName() As String

        Dim strFileName As String
        Dim intRtnCD As Integer

        With gobjCommDB
            ' gobjCommDB is shared, so its save settings are filled on every call. The title uses
            ' header name 0 from subInit_HeadPanel, and the default file name is "前受管理_" plus the
            ' product name.
            .mstrCSV_Write_Title = CntHP.mcntHP_NAME(0) + "ＰＤＦ書出し"
            .mstrCSV_Write_Path = gstrIniPDF_PATH
            .mstrCSV_Write_Name = "前受管理_" + Me.ProductName + ".PDF"
            .mstrCSV_Write_Filter = "PDFファイル(*.pdf)|*.PDF"
            .mstrCSV_Write_Filter_Chk = ".PDF"
        End With

        ' pfcCSV_Write_Main runs the save step and leaves the path and a status in the two fields
        ' read next.
        gobjCommDB.pfcCSV_Write_Main()

        strFileName = gobjCommDB.mstrCSV_Write_File_Name                'ファイル・パス・名
        intRtnCD = gobjCommDB.mintCSV_Write_Status                      'ステータス

        ' Status 0 shows message 29 and returns the path. Statuses 1, 2 and any other value show
        ' messages 21, 22 and 20 and return an empty string, so btn07_Click stops. A message is
        ' shown only when FncGET_MSG returns True.
        If intRtnCD = 0 Then
            With gobjCommDB                         '0:OK  1:処理中止 9:異常終了
                If .FncGET_MSG(29, 29) Then
                    lblMessage.Text = .mstrMsg_1    'ＦＩＬＥ作成完了メッセージの表示
                End If
            End With
            Return strFileName
        ElseIf intRtnCD = 1 Then
            With gobjCommDB                 '異常終了メッセージを取得処理
                If .FncGET_MSG(21, 21) Then
                    lblMessage.Text = .mstrMsg_1
                End If
            End With
        ElseIf intRtnCD = 2 Then
            With gobjCommDB
                If .FncGET_MSG(22, 22) Then
                    lblMessage.Text = .mstrMsg_1
                End If
            End With
        Else
            With gobjCommDB         '0:OK  1:処理中止 9:異常終了
                If .FncGET_MSG(20, 20) Then
                    lblMessage.Text = .mstrMsg_1
                End If
            End With
        End If

        Return ""

    End Function
    '****************************************************************
    '*　　機能：ヘッダー項目設定
    '****************************************************************
    Private Sub subInit_HeadPanel()

        With CntHP
            ' mcntHP_Init clears the header before texts 0 to 8 are set. Load calls mcntHP_Disp
            ' only after this method, so the texts are in place when shown.
            .mcntHP_Init()                      '初期化
            .mcntHP_NAME(0) = "前受問合せ"
            .mcntHP_NAME(1) = Me.ProductName
            .mcntHP_NAME(2) = "Ver " + Me.ProductVersion
            .mcntHP_NAME(3) = "店舗番号:"
            .mcntHP_NAME(4) = gintIni店舗.ToString
            .mcntHP_NAME(5) = "端末番号:"
            .mcntHP_NAME(6) = gintIni端末.ToString
            .mcntHP_NAME(7) = "担当者:"
            .mcntHP_NAME(8) = glngIni担当者.ToString

        End With

        With Me
            .MaximizeBox = False
            .MinimizeBox = False
            .ControlBox = False '追加2018/05/17
            .StartPosition = FormStartPosition.CenterScreen
            ' KeyPreview lets frmH2803KC_KeyDown see the function keys before the focused control
            ' does; without it the F-keys would not reach the buttons.
            .KeyPreview = True
            .Text = " "     '変更2018/05/17
            .FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        End With

    End Sub

    '****************************************************************
    '*　　機能：マルチロー　プロパティ設定
    '****************************************************************
    Private Sub subSet_MrsPropaty()

        With mrsDenp
            '交互に色を付ける
            .AlternatingRowsDefaultCellStyle.GradientColors = New Color() {Color.FromArgb(192, 255, 255), Color.FromArgb(192, 255, 255)}
            .AlternatingRowsDefaultCellStyle.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
            .AlternatingRowsDefaultCellStyle.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Vertical

            ' Enter moves to the next cell.
            Call .ShortcutKeyManager.Register(GrapeCity.Win.MultiRow.SelectionActions.MoveToNextCell, Keys.Enter)
            .EditMode = GrapeCity.Win.MultiRow.EditMode.EditOnKeystrokeOrShortcutKey

            ''MultiRow再計算中を防ぐ為　行追加禁止
            .AllowUserToAddRows = False

        End With

    End Sub

    ''' <summary>
    ''' Resets the search inputs: the store is blank, both dates are today, only 未引渡 is checked and
    ''' rdo前受 is selected. The default store is written back afterwards by Shown and btn03_Click.
    ''' </summary>
    Private Sub ClearControl()
        txtTenpo.Text = ""
        lblTenpoNM.Text = ""

        ' Both bounds are today in yyyy/MM/dd, so an unchanged search covers a single day.
        txt日付From.Text = Today.ToString("yyyy/MM/dd")
        txt日付To.Text = Today.ToString("yyyy/MM/dd")

        chk未引渡.Checked = True
        chk処理中.Checked = False
        chk引渡済.Checked = False
        chkキャンセル.Checked = False

        rdo前受.Checked = True
    End Sub

    Private Sub mrsDenp_CellContentButtonClick(sender As Object, e As GrapeCity.Win.MultiRow.CellEventArgs) Handles mrsDenp.CellContentButtonClick

        ' A negative row index is a click outside the data rows and is ignored.
        If e.RowIndex < 0 Then Exit Sub

        Dim strSDATE As String
        Dim strDENP As String
        Dim strREGNO As String

        '日付、伝票No,登録Noを取得
        strSDATE = mrsDenp.Rows(e.RowIndex).Cells("S_DATE").Value.ToString
        ' These values are read as strings and appended straight into the SQL; they come from the
        ' numeric columns btn11_Click wrote into the row.
        strDENP = mrsDenp.Rows(e.RowIndex).Cells("DENP").Value.ToString
        strREGNO = mrsDenp.Rows(e.RowIndex).Cells("REGNO").Value.ToString

        '変数の定義
        Dim objTable As DataTable                       'データセット格納用
        Dim strSQL As New System.Text.StringBuilder     'SQL文格納

        objTable = New DataTable

        '抽出SQL
        strSQL.AppendLine(" SELECT ")
        strSQL.AppendLine("  COALESCE(M.JAN,  0 ) AS JAN ")
        strSQL.AppendLine(" ,COALESCE(S.NM , ' ') AS JAN_NM ")
        strSQL.AppendLine(" ,COALESCE(M.BUMON, 0) AS BUMON ")
        strSQL.AppendLine(" ,COALESCE(B.NM  ,' ') AS BUMON_NM ")
        strSQL.AppendLine(" ,COALESCE(M.KOSU, 0 ) AS KOSU ")
        ' The tax code is turned into text in SQL: 0, 1 and 2 get names, and any other code gives
        ' a space.
        strSQL.AppendLine(" ,CASE COALESCE(M.TAX_KUBN, 0) WHEN 0 THEN '外税' WHEN 1 THEN '内税' WHEN 2 THEN '非課税' ELSE ' ' END AS TAX_NM ")
        strSQL.AppendLine(" ,COALESCE(M.URKIN1, 0) AS URKIN1 ")
        strSQL.AppendLine(" ,COALESCE(M.URKEI, 0) AS URKEI ")
        strSQL.AppendLine(" ,COALESCE(M.TOKUBAI, 0) AS TOKUBAI ")
        strSQL.AppendLine(" ,COALESCE(M.NEWARIBIKI, 0 ) AS NEWARIBIKI ")


        strSQL.AppendLine(" FROM MUTZM M ")
        ' With gintSyohnTenpoLock 1, product names come from store 0's SYOHN rows, shared by all
        ' stores; otherwise they come from the slip's own store. The LEFT JOINs keep lines with no
        ' product or department match, whose names fall back to a space.
        If gintSyohnTenpoLock = 1 Then  '統一コード
            strSQL.AppendLine("      LEFT JOIN SYOHN S ON (M.KAISYA = S.KAISYA AND 0       = S.TENPO AND M.JAN = S.CD)")
        Else
            strSQL.AppendLine("      LEFT JOIN SYOHN S ON (M.KAISYA = S.KAISYA AND M.TENPO = S.TENPO AND M.JAN = S.CD)")
        End If
        strSQL.AppendLine("      LEFT JOIN BUMON B ON (M.KAISYA = B.KAISYA AND M.BUMON = B.CD)")

        strSQL.AppendLine(" WHERE M.KAISYA = " & gintIni会社)
        strSQL.AppendLine("   AND M.S_DATE = " + strSDATE)
        strSQL.AppendLine("   AND M.DENP = " + strDENP)
        strSQL.AppendLine("   AND M.REGNO = " + strREGNO)
        ' The store is the one the list was searched with, not what txtTenpo holds now.
        strSQL.AppendLine("   AND M.TENPO = " & mintH_TENPO)
        ' Lines are returned in GYO order.
        strSQL.AppendLine(" ORDER BY M.GYO ")

        '抽出SQL実行
        Call gobjTenpo.pfcSQL_DataTable_EXEC(strSQL.ToString, objTable)

        ' frmMeisai receives the line table; the header labels are copied from the grid row, which
        ' already holds formatted text.
        Dim frmmeisai As New frmMeisai(objTable)

        With mrsDenp.Rows(e.RowIndex)
            frmmeisai.lblS_Date.Text = .Cells("MAEUKEDATE").Value
            frmmeisai.lbl_SEIISAN_SDATE.Text = .Cells("SEISAN_DATE").Value
            frmmeisai.lblDENP.Text = .Cells("DENP").Value
            frmmeisai.lblSEISAN_DENP.Text = .Cells("SEISAN_DENP").Value
            frmmeisai.lblREGNO.Text = .Cells("REGNO").Value
            frmmeisai.lblSEISAN_REGNO.Text = .Cells("SEISAN_REGNO").Value
        End With

        frmmeisai.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is disposed here.
        frmmeisai.Dispose()

        Me.Refresh()

    End Sub

End Class
