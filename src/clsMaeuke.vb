'****************************************************************
'*      前受共通処理（日付入力のカレンダー）
'****************************************************************
Public Class clsMaeuke

    '****************************************************************
    '*　　機能：カレンダーを表示し、選択した日付を yyyy/MM/dd で入力欄へ
    '****************************************************************
    Public Sub subShowCalendar(sender As Object, frmOwner As Form)

        ' sender must be the TextBox whose event called this; any other control makes DirectCast
        ' throw.
        Dim txtDate As TextBox = DirectCast(sender, TextBox)
        Dim dtmDate As Date
        ' The text must match yyyy/MM/dd exactly, with a two-digit month and day. A one-digit
        ' month, other separators or an empty box fail, and the calendar then opens on today.
        If Not Date.TryParseExact(txtDate.Text, "yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture,
                                  Globalization.DateTimeStyles.None, dtmDate) Then
            dtmDate = Today
        End If

        Using frmCal As New frmCalendar(dtmDate)
            ' Only a day click, which sets OK, writes back; Esc or closing the window leaves the
            ' text as it was.
            If frmCal.ShowDialog(frmOwner) = DialogResult.OK Then
                txtDate.Text = frmCal.mdtmDate.ToString("yyyy/MM/dd")
            End If
        End Using

    End Sub

End Class

'****************************************************************
'*      カレンダー画面（月の日付ボタンから1日を選択、◀▶で前月・次月）
'****************************************************************
Public Class frmCalendar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts as the box's date (or today) so that day is highlighted; subDay_Click replaces it
    ''' with the clicked day, which the caller reads after OK.
    ''' </summary>
    Public mdtmDate As Date                         '選択日付（表示時は入力欄の日付）
    Private mdtmMonth As Date                       '表示中の月の1日
    Private ReadOnly mlblMonth As New Label
    ''' <summary>
    ''' 42 buttons make six weeks of seven days, enough for any month: a 31-day month starting on
    ''' Saturday needs 6 leading cells plus 31 days, which is 37 cells in six rows.
    ''' </summary>
    Private ReadOnly mbtnDay(41) As Button

    Public Sub New(dtmDate As Date)
        mdtmDate = dtmDate
        mdtmMonth = New Date(dtmDate.Year, dtmDate.Month, 1)

        Me.Text = "日付"
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.StartPosition = FormStartPosition.CenterParent
        Me.ClientSize = New Size(7 * 36 + 8, 36 + 24 + 6 * 30 + 8)
        Me.Font = New Font("MS UI Gothic", 10.0!)

        Dim btnPrev As New Button With {.Text = "◀", .Bounds = New Rectangle(4, 4, 36, 28)}
        Dim btnNext As New Button With {.Text = "▶", .Bounds = New Rectangle(Me.ClientSize.Width - 40, 4, 36, 28)}
        ' The lambdas read mdtmMonth at click time, so each click steps one month from the month
        ' shown then.
        AddHandler btnPrev.Click, Sub() subShowMonth(mdtmMonth.AddMonths(-1))
        AddHandler btnNext.Click, Sub() subShowMonth(mdtmMonth.AddMonths(1))
        mlblMonth.Bounds = New Rectangle(40, 4, Me.ClientSize.Width - 80, 28)
        mlblMonth.TextAlign = ContentAlignment.MiddleCenter
        Me.Controls.AddRange({btnPrev, mlblMonth, btnNext})

        For i As Integer = 0 To 6
            Me.Controls.Add(New Label With {.Text = "日月火水木金土".Substring(i, 1), .TextAlign = ContentAlignment.MiddleCenter,
                                            .Bounds = New Rectangle(4 + i * 36, 36, 36, 24)})
        Next
        For i As Integer = 0 To 41
            ' i Mod 7 is the weekday column counted from Sunday, and i \ 7 is the week row. Cell 9
            ' sits in column 2, row 1, at (76, 90).
            mbtnDay(i) = New Button With {.Bounds = New Rectangle(4 + (i Mod 7) * 36, 60 + (i \ 7) * 30, 36, 30)}
            AddHandler mbtnDay(i).Click, AddressOf subDay_Click
            Me.Controls.Add(mbtnDay(i))
        Next

        ' This zero-size button exists only so that CancelButton lets Esc close the form with
        ' Cancel.
        Dim btnCancel As New Button With {.DialogResult = DialogResult.Cancel, .Bounds = New Rectangle(0, 0, 0, 0)}
        Me.Controls.Add(btnCancel)
        Me.CancelButton = btnCancel

        subShowMonth(mdtmMonth)
    End Sub

    Private Sub subShowMonth(dtmMonth As Date)
        mdtmMonth = dtmMonth
        mlblMonth.Text = dtmMonth.ToString("yyyy年M月")
        ' DayOfWeek counts Sunday as 0, so this is the number of cells before day 1. For a month
        ' starting on Wednesday it is 3: cell 3 shows day 1, and cells 0 to 2 hold the previous
        ' month and are hidden.
        Dim intFirst As Integer = CInt(dtmMonth.DayOfWeek)
        For i As Integer = 0 To 41
            Dim dtmDay As Date = dtmMonth.AddDays(i - intFirst)
            mbtnDay(i).Visible = dtmDay.Month = dtmMonth.Month
            mbtnDay(i).Text = dtmDay.Day.ToString
            mbtnDay(i).Tag = dtmDay
            ' Both the parsed date and Today carry no time, so the selected day lights up only
            ' while its own month is shown.
            mbtnDay(i).BackColor = If(dtmDay = mdtmDate, Color.LightSkyBlue, SystemColors.Control)
        Next
    End Sub

    Private Sub subDay_Click(sender As Object, e As EventArgs)
        mdtmDate = CDate(DirectCast(sender, Button).Tag)
        ' Setting DialogResult on a form shown modally closes it, and ShowDialog returns OK.
        Me.DialogResult = DialogResult.OK
    End Sub

End Class
