'****************************************************************
'*      前受共通処理（日付入力のカレンダー）
'****************************************************************
Public Class clsMaeuke

    '****************************************************************
    '*　　機能：カレンダーを表示し、選択した日付を yyyy/MM/dd で入力欄へ
    '****************************************************************
    Public Sub subShowCalendar(sender As Object, frmOwner As Form)

        Dim txtDate As TextBox = DirectCast(sender, TextBox)
        Dim dtmDate As Date
        If Not Date.TryParseExact(txtDate.Text, "yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture,
                                  Globalization.DateTimeStyles.None, dtmDate) Then
            dtmDate = Today
        End If

        Using frmCalendar As New Form, calDate As New MonthCalendar
            calDate.MaxSelectionCount = 1
            calDate.SetDate(dtmDate)
            frmCalendar.Text = "日付"
            frmCalendar.FormBorderStyle = FormBorderStyle.FixedToolWindow
            frmCalendar.StartPosition = FormStartPosition.CenterParent
            frmCalendar.ClientSize = calDate.Size
            frmCalendar.Controls.Add(calDate)
            AddHandler calDate.DateSelected, Sub(s As Object, e As DateRangeEventArgs)
                                                 txtDate.Text = e.Start.ToString("yyyy/MM/dd")
                                                 frmCalendar.Close()
                                             End Sub
            frmCalendar.ShowDialog(frmOwner)
        End Using

    End Sub

End Class
