'****************************************************************
'*      マスタ検索画面（条件の範囲のコード・名称を一覧し、選択を返す）
'****************************************************************
Public Class frmMs_Get
    Inherits System.Windows.Forms.Form

    '入力パラメータ
    Public mintInMaster As Integer                  '3:店舗マスタ
    ''' <summary>
    ''' Company code; TENPO rows are filtered on it.
    ''' </summary>
    Public mintInKaisya As Integer
    Public mblnInCond1_Flag As Boolean
    Public mstrInCond1_Name As String = ""
    ''' <summary>
    ''' Inclusive code range for the search, also shown in the title.
    ''' </summary>
    Public mlngInCond1_From As Long
    Public mlngInCond1_To As Long
    Public mblnInCond2_Flag As Boolean
    Public mstrInCond2_Name As String = ""
    Public mlngInCond2_From As Long
    Public mlngInCond2_To As Long

    '出力パラメータ
    Public mblnOutFlag As Boolean
    ''' <summary>
    ''' These values are not cleared in ShowDialog, so they mean something only when mblnOutFlag is
    ''' True.
    ''' </summary>
    Public mlngOutCD As Long
    Public mstrOutNM As String = ""

    Friend WithEvents lvwMaster As New ListView
    Friend WithEvents btnSelect As New Button
    Friend WithEvents btnExit As New Button

    Public Sub New()
        Me.Width = 420
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterParent
        Me.Font = New Font("MS UI Gothic", 11.0!)

        lvwMaster.View = View.Details
        lvwMaster.FullRowSelect = True
        lvwMaster.MultiSelect = False
        lvwMaster.HideSelection = False
        lvwMaster.Dock = DockStyle.Fill
        lvwMaster.Columns.Add("コード", 90, HorizontalAlignment.Right)
        lvwMaster.Columns.Add("名称", 290)

        Dim pnlButton As New Panel With {.Dock = DockStyle.Bottom, .Height = 44}
        btnSelect.Text = "選択"
        btnSelect.SetBounds(200, 6, 96, 30)
        btnExit.Text = "戻る"
        btnExit.SetBounds(304, 6, 96, 30)
        ' The back button closes the form as Cancel and leaves mblnOutFlag False.
        btnExit.DialogResult = DialogResult.Cancel
        pnlButton.Controls.AddRange({btnSelect, btnExit})

        Me.Controls.Add(lvwMaster)
        Me.Controls.Add(pnlButton)
        Me.AcceptButton = btnSelect
        Me.CancelButton = btnExit
    End Sub

    '****************************************************************
    '*　　機能：条件のマスタを一覧して表示
    '****************************************************************
    Public Shadows Function ShowDialog() As DialogResult
        ' Reset on each showing, so a choice from an earlier use of this shared form is not
        ' reported after a cancel.
        mblnOutFlag = False
        Me.Text = mstrInCond1_Name & " " & mlngInCond1_From & " ～ " & mlngInCond1_To

        Dim dtbMaster As New DataTable
        ' Only 3 is handled; any other value leaves the table empty and the list blank.
        Select Case mintInMaster
            Case 3
                ' Needs gobjCommDB, which fncInitDB sets up.
                gobjCommDB.pfcSQL_DataTable_EXEC("SELECT CD, NM FROM TENPO WHERE KAISYA = @KAISYA AND CD BETWEEN @FROM AND @TO ORDER BY CD",
                                                 dtbMaster, New Npgsql.NpgsqlParameter("KAISYA", mintInKaisya),
                                                 New Npgsql.NpgsqlParameter("FROM", mlngInCond1_From),
                                                 New Npgsql.NpgsqlParameter("TO", mlngInCond1_To))
        End Select

        ' Cleared because the same form instance is shown again for each search.
        lvwMaster.Items.Clear()
        For Each drw As DataRow In dtbMaster.Rows
            lvwMaster.Items.Add(New ListViewItem({drw("CD").ToString, drw("NM").ToString}))
        Next
        ' The first row is preselected, so Enter alone picks it through AcceptButton.
        If lvwMaster.Items.Count > 0 Then lvwMaster.Items(0).Selected = True
        Me.ActiveControl = lvwMaster

        ' This method shadows rather than overrides, so it runs only through a frmMs_Get
        ' reference; a call made through a Form reference would skip the load. MyBase is needed to
        ' show the form itself.
        Return MyBase.ShowDialog()
    End Function

    '****************************************************************
    '*　　機能：選択（選択ボタン・Enter・ダブルクリック）
    '****************************************************************
    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click, lvwMaster.DoubleClick
        ' With nothing selected, the click is ignored and the form stays open.
        If lvwMaster.SelectedItems.Count = 0 Then Exit Sub
        mlngOutCD = CLng(lvwMaster.SelectedItems(0).SubItems(0).Text)
        mstrOutNM = lvwMaster.SelectedItems(0).SubItems(1).Text
        mblnOutFlag = True
        ' Closing a modal form makes ShowDialog return Cancel, so callers must test mblnOutFlag
        ' rather than the result.
        Me.Close()
    End Sub

End Class
