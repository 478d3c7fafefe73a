Imports System.Reflection

''' <summary>Drives the program's windows as a user does: keys, clicks and the modal dialogs they open.</summary>
Module UiDriver

    ''' <summary>Opens the main window as the program starts it (Load, then Shown).</summary>
    Function StartMain() As frmH2803KC
        Dim frm As New frmH2803KC
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>Raises a control's protected OnXxx event method, as Windows Forms does on input.</summary>
    Sub Raise(target As Control, strMethod As String, e As EventArgs)
        target.GetType().GetMethod(strMethod, BindingFlags.Instance Or BindingFlags.NonPublic,
                                   Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
    End Sub

    Sub PressKey(target As Control, key As Keys)
        Raise(target, "OnKeyDown", New KeyEventArgs(key))
    End Sub

    ''' <summary>Sets the search filters of the main window.</summary>
    Sub SetFilters(frm As frmH2803KC, strFrom As String, strTo As String, Optional blnDPE As Boolean = False,
                   Optional strStatus As String = "0")
        frm.txtTenpo.Text = "1"
        frm.txt日付From.Text = strFrom
        frm.txt日付To.Text = strTo
        frm.rdoDPE.Checked = blnDPE
        frm.rdo前受.Checked = Not blnDPE
        frm.chk未引渡.Checked = strStatus.Contains("0")
        frm.chk引渡済.Checked = strStatus.Contains("1")
        frm.chk処理中.Checked = strStatus.Contains("3")
        frm.chkキャンセル.Checked = strStatus.Contains("9")
    End Sub

    Function CellText(frm As frmH2803KC, intRow As Integer, strCell As String) As String
        Return frm.mrsDenp.Rows(intRow).Cells(strCell).FormattedValue
    End Function

    ''' <summary>
    ''' Runs the action; the modal dialog it opens is handed to the handler, which must close it.
    ''' Returns False when no dialog opened. A failure inside the handler is raised after the action.
    ''' </summary>
    Function OnDialog(action As Action, handler As Action(Of Form)) As Boolean
        Dim blnOpened As Boolean = False
        Dim exError As Exception = Nothing
        Dim tmr As New Timer With {.Interval = 150}
        AddHandler tmr.Tick,
            Sub()
                Dim dlg As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If dlg Is Nothing Then Return
                tmr.Stop()
                blnOpened = True
                Try
                    handler(dlg)
                Catch ex As Exception
                    exError = ex
                    dlg.Close()
                End Try
            End Sub
        tmr.Start()
        Try
            action()
            Application.DoEvents()
        Finally
            tmr.Stop()
            tmr.Dispose()
        End Try
        If exError IsNot Nothing Then Throw New Exception("in the dialog: " & exError.Message, exError)
        Return blnOpened
    End Function

    ''' <summary>The text a message box shows (its window title otherwise).</summary>
    Function DialogText(dlg As Form) As String
        Dim fld As FieldInfo = dlg.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        Return If(fld Is Nothing, dlg.Text, CStr(fld.GetValue(dlg)))
    End Function

    ''' <summary>Runs the action and returns the text of the message box it shows, closing it ("" when none).</summary>
    Function MessageOf(action As Action) As String
        Dim strText As String = ""
        OnDialog(action, Sub(dlg)
                             strText = DialogText(dlg)
                             dlg.Close()
                         End Sub)
        Return strText
    End Function

    Function FindControls(Of T As Control)(parent As Control) As List(Of T)
        Dim lst As New List(Of T)
        For Each ctl As Control In parent.Controls
            If TypeOf ctl Is T Then lst.Add(DirectCast(ctl, T))
            lst.AddRange(FindControls(Of T)(ctl))
        Next
        Return lst
    End Function

End Module

''' <summary>Tests that open the main window before each test and close it after.</summary>
Public MustInherit Class MainWindowTests

    Protected frm As frmH2803KC

    <SetUp>
    Public Sub OpenMain()
        frm = StartMain()
    End Sub

    <TearDown>
    Public Sub CloseMain()
        frm.Close()
        frm.Dispose()
    End Sub

End Class
