''' <summary>
''' Drives the slip-detail dialog from the main grid's 表示 button and checks what it shows. Each test
''' starts from a search of 2026/12/01 to 2026/12/05 with status "0", which leaves the rows DENP
''' 102, 103, 101 in that order, so grid row 2 opens slip 101 and row 0 opens slip 102. ClickDisp
''' turns a row index into a mouse click on that row's button and passes the opened frmMeisai to a
''' handler, and each handler closes it before returning. Lines reads one column of the dialog's
''' grid as formatted text.
''' </summary>
<TestFixture>
Public Class MeisaiTests
    Inherits MainWindowTests

    <SetUp>
    Public Sub SearchWaiting()
        SetFilters(frm, "2026/12/01", "2026/12/05", strStatus:="0")
        PressKey(frm, Keys.F11)         ' rows: DENP 102, 103, 101
    End Sub

    <TearDown>
    Public Sub ResetSettings()
        fncStartMain()
    End Sub

    ''' <summary>Clicks the 表示 button of a grid row and hands the opened dialog to the handler.</summary>
    Private Function ClickDisp(intRow As Integer, handler As Action(Of frmMeisai)) As Boolean
        Dim tmpl As GrapeCity.Win.MultiRow.Template = frm.mrsDenp.Template
        Dim btn As GrapeCity.Win.MultiRow.Cell = tmpl.Row.Cells.First(Function(c) c.Name = "btnDisp")
        ' The click point is worked out in template coordinates: skip the column header, then
        ' intRow whole rows, then land in the middle of the button. For intRow 2 that is header
        ' height + 2 × row height + button top + half the button height.
        Dim intY As Integer = tmpl.ColumnHeaders(0).Height + intRow * tmpl.Row.Height + btn.Location.Y + btn.Size.Height \ 2
        ' X is the button's horizontal centre. A click count of 1 and a wheel delta of 0 make this
        ' a single plain left click.
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, btn.Location.X + btn.Size.Width \ 2, intY, 0)
        ' The click goes through the grid's OnMouseClick handler rather than a real mouse.
        ' OnDialog's Boolean result is handed back so callers can assert that the dialog appeared.
        Return OnDialog(Sub() Raise(frm.mrsDenp, "OnMouseClick", e), Sub(dlg) handler(DirectCast(dlg, frmMeisai)))
    End Function

    ''' <summary>
    ''' Gives one string per detail row, top to bottom. It uses FormattedValue so numbers compare
    ''' with their thousands separators, e.g. "1,200".
    ''' </summary>
    Private Function Lines(dlg As frmMeisai, strCell As String) As String()
        Return Enumerable.Range(0, dlg.mrsMeisai.Rows.Count).
            Select(Function(i) dlg.mrsMeisai.Rows(i).Cells(strCell).FormattedValue).ToArray()
    End Function

    <Test>
    Public Sub DispButton_OpensTheSlipLines_F1AndBackClose()
        Dim labels() As String = Nothing
        Dim cells As New Dictionary(Of String, String())
        Dim blnClosed As Boolean
        Assert.IsTrue(ClickDisp(2, Sub(dlg)
                                       labels = {dlg.lblS_Date.Text, dlg.lbl_SEIISAN_SDATE.Text, dlg.lblDENP.Text,
                                                 dlg.lblREGNO.Text, dlg.lblSEISAN_DENP.Text, dlg.lblSEISAN_REGNO.Text}
                                       For Each strCell In {"JAN", "JAN_NM", "BUMON", "BUMON_NM", "KOSU", "TAX_NM",
                                                            "URKIN1", "URKEI", "TOKUBAI", "NEWARIBIKI", "D1"}
                                           cells(strCell) = Lines(dlg, strCell)
                                       Next
                                       PressKey(dlg, Keys.F1)
                                       ' This is read right after F1, so the assertion below
                                       ' proves that the key alone closed the dialog.
                                       blnClosed = Not dlg.Visible
                                   End Sub))

        Assert.IsTrue(blnClosed)
        CollectionAssert.AreEqual({"2026/12/01", "", "101", "2", "", ""}, labels)
        CollectionAssert.AreEqual({"4901234567890", "4909876543210", "4905555000011"}, cells("JAN"))
        CollectionAssert.AreEqual({"カラーフィルム24枚", "Ｌ判プリント", "フォトアルバム"}, cells("JAN_NM"))
        CollectionAssert.AreEqual({"10", "20", "30"}, cells("BUMON"))
        CollectionAssert.AreEqual({"写真用品", "プリント", "アルバム"}, cells("BUMON_NM"))
        CollectionAssert.AreEqual({"2", "5", "1"}, cells("KOSU"))
        CollectionAssert.AreEqual({"外税", "内税", "非課税"}, cells("TAX_NM"))
        CollectionAssert.AreEqual({"1,200", "1,489", "2,500"}, cells("URKIN1"))
        ' Each URKEI equals URKIN1 × KOSU: 1,200 × 2 = 2,400, 1,489 × 5 = 7,445 and 2,500 × 1 =
        ' 2,500.
        CollectionAssert.AreEqual({"2,400", "7,445", "2,500"}, cells("URKEI"))
        CollectionAssert.AreEqual({"1", "0", "0"}, cells("TOKUBAI"))
        CollectionAssert.AreEqual({"100", "0", "0"}, cells("NEWARIBIKI"))
        CollectionAssert.AreEqual({"", "", ""}, cells("D1"))

        ' a slip with no lines opens with an empty grid; 戻る closes it
        Dim intRows As Integer = -1
        ' Row 0 is slip 102, which has no detail lines.
        Assert.IsTrue(ClickDisp(0, Sub(dlg)
                                       intRows = dlg.mrsMeisai.Rows.Count
                                       dlg.btnExit.PerformClick()
                                       blnClosed = Not dlg.Visible
                                   End Sub))
        Assert.AreEqual(0, intRows)
        Assert.IsTrue(blnClosed)
    End Sub

    <TestCase(1, "カラーフィルム24枚", "フォトアルバム")>
    <TestCase(0, "本店フィルム24枚", " ")>
    Public Sub ProductNames_FollowTheStoreLock(intLock As Integer, strFirst As String, strThird As String)
        ' The lock is set before the click so the dialog opens under it. With 1 the names match
        ' the first test; with 0 the first line shows 本店フィルム24枚 and the third a single space.
        gintSyohnTenpoLock = intLock
        Dim names() As String = Nothing
        ClickDisp(2, Sub(dlg)
                         names = Lines(dlg, "JAN_NM")
                         ' The dialog is closed directly so the test depends only on the names and
                         ' not on any key binding.
                         dlg.Close()
                     End Sub)
        Assert.AreEqual(strFirst, names(0))
        Assert.AreEqual(strThird, names(2))
    End Sub

End Class
