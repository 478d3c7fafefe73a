''' <summary>
''' Checks the F11/btn11 search on the main grid: the row order, the formatting of each column, the
''' type and status filters, the no-result case and the F3 reset. Column reads one named cell from
''' every grid row as shown text, so each test can compare a whole column at once. Every search uses
''' receipts dated in early 2026/12 and is compared as on-screen text, including thousands
''' separators and blanks.
''' </summary>
<TestFixture>
Public Class SearchTests
    Inherits MainWindowTests

    Private Function Column(strCell As String) As String()
        Return Enumerable.Range(0, frm.mrsDenp.Rows.Count).Select(Function(i) CellText(frm, i, strCell)).ToArray()
    End Function

    <Test>
    Public Sub F11_ListsTheWaitingReceiptsNewestFirst_Formatted()
        SetFilters(frm, "2026/12/01", "2026/12/05")
        PressKey(frm, Keys.F11)

        ' Rows come newest first as 102, 103, 101, while the row header numbers simply count 1 to
        ' 3.
        CollectionAssert.AreEqual({"102", "103", "101"}, Column("DENP"))
        CollectionAssert.AreEqual({"1", "2", "3"}, Column("RowHeaderCell1"))
        CollectionAssert.AreEqual({"表示", "表示", "表示"}, Column("btnDisp"))
        ' BALANCE is blank for the second row. For the third it is TOTAL_URKEI minus RECEIVED:
        ' 12,345 − 5,000 = 7,345.
        CollectionAssert.AreEqual({"2,000", "", "7,345"}, Column("BALANCE"))
        Dim expected As New Dictionary(Of String, String) From {
            {"MAEUKETYPE", "客注前受"}, {"MAEUKEDATE", "2026/12/01"}, {"MAEUKETIME", "09:30:15"},
            {"MAEUKERENBAN", "12"}, {"MAEUKECD", "12345-67890-1234-567890"}, {"STATUS", "未引渡"},
            {"SHIAGE_DATE", "2026/12/05"}, {"SHIAGE_TIME", "15:30"}, {"REGNO", "2"}, {"RECEIVED", "5,000"},
            {"TOTAL_URKEI", "12,345"}, {"SEISAN_DATE", ""}, {"SEISAN_DENP", ""}, {"SEISAN_URKEI", ""},
            {"KYAKU", "0000000000123"}, {"KYAKU_NM", "山田 太郎"}, {"TEL", "03-1234-5678"}, {"S_DATE", "20261201"}}
        For Each kv In expected
            ' The key is passed as the message so that a failure names the column.
            Assert.AreEqual(kv.Value, CellText(frm, 2, kv.Key), kv.Key)
        Next
    End Sub

    <Test>
    Public Sub Search_TypeAndStatusFilters()
        SetFilters(frm, "2026/12/01", "2026/12/05", blnDPE:=True, strStatus:="")
        frm.btn11.PerformClick()
        ' With the DPE type selected, only the ＤＰＥ receipts 202 and 201 come back, newest first.
        CollectionAssert.AreEqual({"202", "201"}, Column("DENP"))
        CollectionAssert.AreEqual({"ＤＰＥ", "ＤＰＥ"}, Column("MAEUKETYPE"))

        ' Status "139" returns the cancelled, handed-over and in-process receipts and none of the
        ' waiting ones.
        SetFilters(frm, "2026/12/01", "2026/12/05", strStatus:="139")
        frm.btn11.PerformClick()
        CollectionAssert.AreEqual({"106", "104", "105"}, Column("DENP"))
        CollectionAssert.AreEqual({"ｷｬﾝｾﾙ", "引渡済", "処理中"}, Column("STATUS"))
        ' a cancelled receipt shows its DEL_* settlement, the others their SEISAN_* settlement
        CollectionAssert.AreEqual({"2026/12/06", "2026/12/04", ""}, Column("SEISAN_DATE"))
        CollectionAssert.AreEqual({"11:05", "14:20", ""}, Column("SEISAN_TIME"))
        CollectionAssert.AreEqual({"310", "205", ""}, Column("SEISAN_DENP"))
        CollectionAssert.AreEqual({"3", "3", ""}, Column("SEISAN_REGNO"))
        ' The in-process receipt 105 has no settlement, so all of its settlement cells stay blank.
        CollectionAssert.AreEqual({"4,000", "8,000", ""}, Column("SEISAN_URKEI"))

        SetFilters(frm, "2026/12/01", "2026/12/05", strStatus:="")
        frm.btn11.PerformClick()
        ' An empty status string returns all six receipts, and AreEquivalent ignores their order.
        CollectionAssert.AreEquivalent({"101", "102", "103", "104", "105", "106"}, Column("DENP"))
    End Sub

    <Test>
    Public Sub Search_NothingFound_ShowsMessageAndKeepsRows()
        SetFilters(frm, "2026/12/01", "2026/12/05")
        PressKey(frm, Keys.F11)
        SetFilters(frm, "2026/11/01", "2026/11/02")

        ' A search that finds nothing shows this message and leaves the previous three rows in the
        ' grid.
        Assert.AreEqual("この条件のデータはありません", MessageOf(Sub() PressKey(frm, Keys.F11)))
        Assert.AreEqual(3, frm.mrsDenp.Rows.Count)
    End Sub

    <Test>
    Public Sub F3_EmptiesGridAndPutsFiltersBack()
        SetFilters(frm, "2026/12/01", "2026/12/05", blnDPE:=True, strStatus:="139")
        frm.btn11.PerformClick()
        ' The store number is changed after the search so the test can see F3 put it back to 1.
        frm.txtTenpo.Text = "3"

        PressKey(frm, Keys.F3)

        Assert.AreEqual(0, frm.mrsDenp.Rows.Count)
        Assert.AreEqual("1", frm.txtTenpo.Text)
        ' F3 resets both dates to today, so this assertion depends on the clock.
        Assert.AreEqual(Today.ToString("yyyy/MM/dd"), frm.txt日付From.Text)
        Assert.AreEqual(Today.ToString("yyyy/MM/dd"), frm.txt日付To.Text)
        Assert.That(frm.chk未引渡.Checked And frm.rdo前受.Checked And Not frm.rdoDPE.Checked)
        Assert.That(Not (frm.chk引渡済.Checked Or frm.chk処理中.Checked Or frm.chkキャンセル.Checked))
    End Sub

End Class
