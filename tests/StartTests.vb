Imports System.IO

<TestFixture>
Public Class StartTests

    ''' <summary>
    ''' Sits next to the assembly that holds frmH2803KC; the tests below rewrite this file and put
    ''' its saved text back.
    ''' </summary>
    Private ReadOnly mstrIni As String = Path.Combine(Path.GetDirectoryName(GetType(frmH2803KC).Assembly.Location), "H2803KC.ini")

    <Test>
    Public Sub Start_FillsHeaderAndFilters_F1ClosesAndConnectionCloses()
        Dim frm As frmH2803KC = StartMain()
        ' Taken before F1 because gobjCommDB must be Nothing afterwards, so only this held
        ' reference can show that the connection was closed.
        Dim objConnect = gobjCommDB.CommConnection

        ' FindControls walks nested containers, so labels placed at any depth inside CntHP are
        ' collected.
        Dim shown = FindControls(Of Label)(frm.CntHP).Select(Function(l) l.Text).ToList()
        CollectionAssert.IsSubsetOf({"前受問合せ", "H2803KC", "店舗番号:", "1", "端末番号:", "5", "担当者:", "1001"}, shown)
        Assert.That(shown.Any(Function(s) s.StartsWith("Ver ")))
        Assert.AreEqual("1", frm.txtTenpo.Text)
        Assert.AreEqual(Today.ToString("yyyy/MM/dd"), frm.txt日付From.Text)
        Assert.AreEqual(Today.ToString("yyyy/MM/dd"), frm.txt日付To.Text)
        Assert.That(frm.chk未引渡.Checked And frm.rdo前受.Checked)
        Assert.That(Not (frm.chk引渡済.Checked Or frm.chk処理中.Checked Or frm.chkキャンセル.Checked))
        CollectionAssert.AreEqual({"  1 本店", "  2 駅前店", "  3 郊外店"}, frm.cboTenpo.Items)
        Assert.AreEqual(ConnectionState.Open, objConnect.State)

        PressKey(frm, Keys.F1)
        ' Lets the close that F1 started finish before the window and the connection are checked.
        Application.DoEvents()
        Assert.That(frm.IsDisposed OrElse Not frm.Visible)
        Assert.AreEqual(ConnectionState.Closed, objConnect.State)
        Assert.IsNull(gobjCommDB)
    End Sub

    <Test>
    Public Sub StartMain_MissingFileOrValue_TellsAndFails()
        ' Saved so the Finally block can restore the file even when an assertion fails, leaving it
        ' intact for later tests.
        Dim strSaved As String = File.ReadAllText(mstrIni)
        Try
            File.Delete(mstrIni)
            ' Starts as True so a False seen afterwards can only come from fncStartMain.
            Dim blnResult As Boolean = True
            ' MessageOf closes the message box itself, and fncStartMain then returns inside the
            ' lambda.
            StringAssert.StartsWith("設定ファイルがありません", MessageOf(Sub() blnResult = fncStartMain()))
            Assert.IsFalse(blnResult)

            ' Dropping the HOST=localhost entry keeps the rest of the file, so only the DB/HOST
            ' message is reached.
            File.WriteAllText(mstrIni, strSaved.Replace("HOST=localhost", ""))
            blnResult = True
            StringAssert.StartsWith("設定ファイルに DB/HOST がありません", MessageOf(Sub() blnResult = fncStartMain()))
            Assert.IsFalse(blnResult)
        Finally
            File.WriteAllText(mstrIni, strSaved)
        End Try
    End Sub

    <Test>
    Public Sub InitDB_WrongHost_ReturnsTheConnectionError()
        Dim strSaved As String = File.ReadAllText(mstrIni)
        Try
            File.WriteAllText(mstrIni, strSaved.Replace("HOST=localhost", "HOST=no-such-host.invalid"))
            Assert.IsTrue(fncStartMain())
            ' fncInitDB reports a failed connection as a returned message rather than an
            ' exception.
            StringAssert.StartsWith("データベースに接続できません", fncInitDB())
        Finally
            File.WriteAllText(mstrIni, strSaved)
            ' Rereads the restored file so the loaded settings point at localhost again.
            fncStartMain()
        End Try
    End Sub

End Class
