'****************************************************************
'*      前受問合せ　一覧レポート
'*      ページヘッダー：タイトル・列見出し（グリッドの見出し）
'*      明細：グリッドの1行＝1明細（各セルの表示文字）
'****************************************************************
Public Class rptSITZ
    Inherits GrapeCity.ActiveReports.SectionReport

    Private Const TITLE_HEIGHT As Integer = 40

    Public Sub New(mrsDenp As GrapeCity.Win.MultiRow.GcMultiRow)

        ' The grid's template supplies the layout, that is, the header sections and the row cells
        ' with their positions and sizes.
        Dim objTemplate As GrapeCity.Win.MultiRow.Template = mrsDenp.Template
        Dim dtbDetail As New DataTable

        'タイトル
        PageHeader.Controls.Add(New GrapeCity.ActiveReports.TextBox With {
            .Text = "前受問合せ", .Location = New Point(0, 0), .Size = New Size(400, 30),
            .Font = New Font("MS UI Gothic", 16.0!, FontStyle.Bold)})

        '列見出し
        Dim intHeadY As Integer = TITLE_HEIGHT
        ' Header sections are stacked under the 40-high title. With sections 20 and 25 high, the
        ' second starts at 60 and the page header is 85 high.
        For Each objSection As GrapeCity.Win.MultiRow.ColumnHeaderSection In objTemplate.ColumnHeaders
            For Each objCell As GrapeCity.Win.MultiRow.Cell In objSection.Cells
                ' Header text is the cell's Value, and Nothing becomes an empty string.
                PageHeader.Controls.Add(fncTextBox(objCell, intHeadY, If(objCell.Value, "").ToString, ""))
            Next
            intHeadY += objSection.Height
        Next
        PageHeader.Height = intHeadY

        '明細（表示ボタン・非表示のセルを除く）
        For Each objCell As GrapeCity.Win.MultiRow.Cell In objTemplate.Row.Cells
            ' Each visible cell that is not a button becomes a detail text box, bound by DataField
            ' to a table column named after the cell.
            If objCell.Visible AndAlso Not TypeOf objCell Is GrapeCity.Win.MultiRow.ButtonCell Then
                dtbDetail.Columns.Add(objCell.Name)
                Detail.Controls.Add(fncTextBox(objCell, 0, "", objCell.Name))
            End If
        Next
        ' The detail section is as high as a grid row, so report rows keep the grid's spacing.
        Detail.Height = objTemplate.Row.Height

        For i As Integer = 0 To mrsDenp.Rows.Count - 1
            Dim drw As DataRow = dtbDetail.NewRow
            For Each dcl As DataColumn In dtbDetail.Columns
                ' FormattedValue copies the text as the grid shows it, format and null text
                ' included.
                drw(dcl) = mrsDenp.Rows(i).Cells(dcl.ColumnName).FormattedValue
            Next
            dtbDetail.Rows.Add(drw)
        Next
        ' The table is a copy taken now, so later grid changes need a new report.
        DataSource = dtbDetail

    End Sub

    Private Function fncTextBox(objCell As GrapeCity.Win.MultiRow.Cell, intY As Integer,
                                strText As String, strField As String) As GrapeCity.ActiveReports.TextBox
        ' Only MiddleCenter and MiddleRight are mapped; every other alignment prints left-aligned.
        Dim enmAlign As StringAlignment = StringAlignment.Near
        Select Case objCell.Style.TextAlign
            Case GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter : enmAlign = StringAlignment.Center
            Case GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight : enmAlign = StringAlignment.Far
        End Select
        ' The cell's template position is moved down by intY, so header cells land under the title
        ' and detail cells keep their place within the row.
        Return New GrapeCity.ActiveReports.TextBox With {
            .Text = strText, .DataField = strField, .Border = True, .Alignment = enmAlign, .Font = objCell.Style.Font,
            .Location = New Point(objCell.Location.X, intY + objCell.Location.Y), .Size = objCell.Size}
    End Function

End Class
