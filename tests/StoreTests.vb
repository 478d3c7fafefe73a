''' <summary>
''' Exercises the store code box and the date boxes on a main window that MainWindowTests opens
''' fresh before each test and closes afterwards. The store picker and the calendar are modal, so
''' each test drives them through OnDialog, whose handler reads or clicks inside the dialog and
''' records values into locals that are asserted once the dialog has closed. The store combo is
''' driven by raising its drop-down events in the order a user causes them. The calendar test ties
''' the picked day to the F11 search result.
''' </summary>
<TestFixture>
Public Class StoreTests
    Inherits MainWindowTests

    <Test>
    Public Sub HomeInStoreBox_PickerPutsThePickedStore()
        Dim strTitle As String = ""
        Dim items() As String = Nothing
        ' The handler must end the modal loop; clicking Select both closes the picker and returns
        ' control to PressKey.
        Assert.IsTrue(OnDialog(Sub() PressKey(frm.txtTenpo, Keys.Home),
                               Sub(dlg)
                                   Dim picker As frmMs_Get = DirectCast(dlg, frmMs_Get)
                                   strTitle = picker.Text
                                   items = picker.lvwMaster.Items.Cast(Of ListViewItem).Select(Function(i) i.Text & " " & i.SubItems(1).Text).ToArray()
                                   ' Index 1 is the second row, "2 駅前店", hence the code 2 and name
                                   ' 駅前店 asserted below.
                                   picker.lvwMaster.Items(1).Selected = True
                                   picker.btnSelect.PerformClick()
                               End Sub))

        Assert.AreEqual("店舗: 0 ～ 999", strTitle)
        CollectionAssert.AreEqual({"1 本店", "2 駅前店", "3 郊外店"}, items)
        Assert.AreEqual("2", frm.txtTenpo.Text)
        Assert.AreEqual("駅前店", frm.lblTenpoNM.Text)
        Assert.AreNotSame(frm.txtTenpo, frm.ActiveControl)
    End Sub

    <Test>
    Public Sub DoubleClickAndLabel_NoPickKeepsCode_DisabledBoxOpensNothing()
        frm.txtTenpo.Text = "3"
        ' Closing the picker without choosing leaves the code 3 and its name untouched.
        Assert.IsTrue(OnDialog(Sub() Raise(frm.txtTenpo, "OnDoubleClick", EventArgs.Empty), Sub(dlg) dlg.Close()))
        Assert.AreEqual("3", frm.txtTenpo.Text)
        Assert.AreEqual("郊外店", frm.lblTenpoNM.Text)

        frm.txtTenpo.Enabled = False
        ' With the code box disabled, clicking its label opens no picker, so OnDialog reports
        ' False.
        Assert.IsFalse(OnDialog(Sub() Raise(frm.lblTenpoCD, "OnClick", EventArgs.Empty), Sub(dlg) dlg.Close()))
        frm.txtTenpo.Enabled = True
        Assert.IsTrue(OnDialog(Sub() Raise(frm.lblTenpoCD, "OnClick", EventArgs.Empty), Sub(dlg) dlg.Close()))
    End Sub

    <Test>
    Public Sub StoreCombo_PutsCodeAndNameAndMovesToFromDate_KeepsItsWidth()
        ' OnDropDown and OnDropDownClosed bracket the selection as a real drop-down does, and the
        ' width must be 20 both after a pick and after an open and close with no pick.
        Raise(frm.cboTenpo, "OnDropDown", EventArgs.Empty)
        frm.cboTenpo.SelectedIndex = 2
        ' SelectedIndex 2 is "  3 郊外店", which puts code 3 and 郊外店.
        Raise(frm.cboTenpo, "OnSelectionChangeCommitted", EventArgs.Empty)
        Raise(frm.cboTenpo, "OnDropDownClosed", EventArgs.Empty)

        Assert.AreEqual("3", frm.txtTenpo.Text)
        Assert.AreEqual("郊外店", frm.lblTenpoNM.Text)
        Assert.AreSame(frm.txt日付From, frm.ActiveControl)
        Assert.AreEqual(20, frm.cboTenpo.Width)

        Raise(frm.cboTenpo, "OnDropDown", EventArgs.Empty)
        Raise(frm.cboTenpo, "OnDropDownClosed", EventArgs.Empty)
        Assert.AreEqual(20, frm.cboTenpo.Width)
    End Sub

    <Test>
    Public Sub TypedCode_ShowsItsNameOnLeaving()
        frm.txtTenpo.Text = "2"
        Raise(frm.txtTenpo, "OnValidated", EventArgs.Empty)
        Assert.AreEqual("駅前店", frm.lblTenpoNM.Text)

        ' A code with no store, such as 9, clears the name.
        frm.txtTenpo.Text = "9"
        Raise(frm.txtTenpo, "OnValidated", EventArgs.Empty)
        Assert.AreEqual("", frm.lblTenpoNM.Text)
    End Sub

    Private Shared Sub PickDay(dlg As Form, strDay As String)
        ' Only a visible button whose text equals the day is clicked; First throws when none
        ' matches.
        FindControls(Of Button)(dlg).First(Function(b) b.Visible AndAlso b.Text = strDay).PerformClick()
    End Sub

    <Test>
    Public Sub Calendar_WritesThePickedDayThatTheSearchUses()
        ' Also sets store 1, the 前受 option and only the 未引渡 status.
        SetFilters(frm, "2026/12/01", "2026/12/05")
        Dim dtmStart As Date
        Assert.IsTrue(OnDialog(Sub() PressKey(frm.txt日付From, Keys.Home),
                               Sub(dlg)
                                   ' Read before a day is picked, so it shows the date the
                                   ' calendar opened on, 2026/12/01 from the From box.
                                   dtmStart = DirectCast(dlg, frmCalendar).mdtmDate
                                   PickDay(dlg, "2")
                               End Sub))

        Assert.AreEqual(#12/1/2026#, dtmStart)
        Assert.AreEqual("2026/12/02", frm.txt日付From.Text)
        ' F11 searches with the picked From date 2026/12/02.
        PressKey(frm, Keys.F11)
        Assert.AreEqual(2, frm.mrsDenp.Rows.Count)

        ' A double-click on the To box opens the same calendar.
        Assert.IsTrue(OnDialog(Sub() Raise(frm.txt日付To, "OnDoubleClick", EventArgs.Empty), Sub(dlg) PickDay(dlg, "4")))
        Assert.AreEqual("2026/12/04", frm.txt日付To.Text)
    End Sub

End Class
