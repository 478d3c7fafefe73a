Imports System.IO
Imports GrapeCity.ActiveReports

<TestFixture>
Public Class ReportTests
    Inherits MainWindowTests

    ''' <summary>
    ''' A fresh folder is made for each test, so no test sees another's PDF and the whole folder can
    ''' be deleted.
    ''' </summary>
    Private mstrDir As String

    <SetUp>
    Public Sub MakeFolder()
        ' The GUID in "N" form is 32 hex digits with no hyphens, which makes a unique name that is
        ' valid for a folder.
        mstrDir = Path.Combine(Path.GetTempPath(), "h2803kc-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(mstrDir)
    End Sub

    <TearDown>
    Public Sub RemoveFolder()
        ' The delete is recursive because the PDF tests leave a file inside the folder.
        Directory.Delete(mstrDir, True)
    End Sub

    ''' <summary>
    ''' All twenty 2026/12/10 rows are needed, since twenty rows fill more than one printed page.
    ''' </summary>
    Private Sub SearchTwentyRows()
        SetFilters(frm, "2026/12/10", "2026/12/10")
        PressKey(frm, Keys.F11)
        Assert.AreEqual(20, frm.mrsDenp.Rows.Count)
    End Sub

    ''' <summary>
    ''' Collects the text of every drawn item on a page, so assertions can look for captions and
    ''' values without knowing their positions.
    ''' </summary>
    Private Shared Function Texts(objPage As Page) As List(Of String)
        Return objPage.Items.Select(Function(t) t.Text).ToList()
    End Function

    ''' <summary>
    ''' Presses F7 and answers the save dialog: Nothing cancels it, "" saves under the name it suggests,
    ''' any other name is typed in and saved. Returns the dialog's title and the name it suggested.
    ''' </summary>
    Private Function SaveAs(strName As String) As String()
        Dim strShown() As String = Nothing
        OnDialog(Sub() PressKey(frm, Keys.F7),
                 Sub(dlg)
                     ' The file-name box is taken to be the first editable (DropDown) combo box in
                     ' the dialog.
                     Dim cboName As ComboBox = FindControls(Of ComboBox)(dlg).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown)
                     strShown = {dlg.Text, cboName.Text}
                     If strName Is Nothing Then
                         dlg.CancelButton.PerformClick()
                     Else
                         ' An empty name leaves the suggested name in place.
                         If strName <> "" Then cboName.Text = strName
                         dlg.AcceptButton.PerformClick()
                     End If
                 End Sub)
        Return strShown
    End Function

    <Test>
    Public Sub F5_PreviewsTheGridRowsOnLandscapePages()
        SearchTwentyRows()
        Dim objDoc As SectionDocument = Nothing
        Assert.IsTrue(OnDialog(Sub() frm.btn05.PerformClick(),
                               Sub(dlg)
                                   objDoc = DirectCast(dlg, frmView).Viewer1.Document
                                   dlg.Close()
                               End Sub))

        ' Twenty rows give two pages: the first holds rows up to お客様16 and row number 16, and the
        ' second holds お客様17 to お客様20.
        Assert.AreEqual(2, objDoc.Pages.Count)
        ' Width greater than height on every page means the pages are landscape.
        Assert.That(objDoc.Pages.All(Function(p) p.Width > p.Height))
        Dim first As List(Of String) = Texts(objDoc.Pages(0))
        Dim second As List(Of String) = Texts(objDoc.Pages(1))
        CollectionAssert.IsSubsetOf({"前受問合せ", "前受種別", "ステータス", "お客様1", "1,100", "20261-21000-0100-000501", "16"}, first)
        CollectionAssert.DoesNotContain(first, "お客様17")
        CollectionAssert.IsSubsetOf({"前受問合せ", "前受種別", "お客様17", "お客様20", "20"}, second)
        ' The grid's 表示 button column is left out of the printout.
        CollectionAssert.DoesNotContain(first.Concat(second), "表示")
        Assert.AreEqual("", frm.lblMessage.Text)
    End Sub

    <Test>
    Public Sub F5AndF7_EmptyGrid_TellAndOpenNothing()
        ' No search has run yet, so the grid is empty. A False result here means no dialog was
        ' shown.
        Assert.IsFalse(OnDialog(Sub() PressKey(frm, Keys.F5), Sub(dlg) dlg.Close()))
        Assert.AreEqual("表示するデータが抽出されていません", frm.lblMessage.Text)
        Assert.IsFalse(OnDialog(Sub() frm.btn07.PerformClick(), Sub(dlg) dlg.Close()))
        Assert.AreEqual("データが抽出されていません", frm.lblMessage.Text)
    End Sub

    <Test>
    Public Sub F7_WritesThePdfOfTheGridRows()
        SearchTwentyRows()
        ' Points the save location at the per-test folder.
        gstrIniPDF_PATH = mstrDir

        ' These are the dialog's title and its suggested file name. Saving under that suggestion
        ' must create the file in mstrDir.
        CollectionAssert.AreEqual({"前受問合せＰＤＦ書出し", "前受管理_H2803KC.PDF"}, SaveAs(""))

        Dim strFile As String = Path.Combine(mstrDir, "前受管理_H2803KC.PDF")
        Assert.AreEqual("ＰＤＦを作成しました", frm.lblMessage.Text)
        ' Import mode opens the file so its pages can be read.
        Using pdf = PdfSharp.Pdf.IO.PdfReader.Open(strFile, PdfSharp.Pdf.IO.PdfDocumentOpenMode.Import)
            Assert.AreEqual(2, pdf.PageCount)
            Assert.That(pdf.Pages(0).Width.Point > pdf.Pages(0).Height.Point)
        End Using
    End Sub

    <Test>
    Public Sub F7_CancelOrWrongExtension_WritesNothingAndTells()
        SearchTwentyRows()
        gstrIniPDF_PATH = mstrDir

        SaveAs(Nothing)
        ' The write status differs by outcome: 1 after a cancel and 2 after a bad extension.
        Assert.AreEqual(1, gobjCommDB.mintCSV_Write_Status)
        Assert.AreEqual("ファイルの作成を中止しました", frm.lblMessage.Text)

        SaveAs(Path.Combine(mstrDir, "list.txt"))
        Assert.AreEqual(2, gobjCommDB.mintCSV_Write_Status)
        Assert.AreEqual("ファイル名の拡張子が正しくありません", frm.lblMessage.Text)
        ' Neither attempt may leave a file behind.
        CollectionAssert.IsEmpty(Directory.GetFiles(mstrDir))
    End Sub

End Class
