'****************************************************************
'*      DB共通クラス（SQL実行、ファイル保存ダイアログ、メッセージ取得）
'****************************************************************
Public Class clsCommDB

    ''' <summary>
    ''' Connection that every query of this instance runs on. Nothing here opens it, so it must be
    ''' assigned and already open before pfcSQL_DataTable_EXEC is called; fncInitDB gives one open
    ''' connection to all three shared instances.
    ''' </summary>
    Public CommConnection As Npgsql.NpgsqlConnection

    'ファイル保存ダイアログ
    Public mstrCSV_Write_Title As String = ""
    Public mstrCSV_Write_Path As String = ""
    Public mstrCSV_Write_Name As String = ""
    Public mstrCSV_Write_Filter As String = ""
    Public mstrCSV_Write_Filter_Chk As String = ""
    Public mstrCSV_Write_File_Name As String = ""
    ''' <summary>
    ''' Set by pfcCSV_Write_Main and also returned by it; mstrCSV_Write_File_Name holds a path only
    ''' when this is 0.
    ''' </summary>
    Public mintCSV_Write_Status As Integer          '0:OK 1:処理中止 2:拡張子不正 9:異常終了

    'メッセージ
    Public mstrMsg_1 As String = ""

    '****************************************************************
    '*　　機能：SQLの結果をテーブルに格納（件数を返す）
    '****************************************************************
    Public Function pfcSQL_DataTable_EXEC(strSQL As String, objTable As DataTable,
                                          ParamArray objParam() As Npgsql.NpgsqlParameter) As Integer
        Using objCommand As New Npgsql.NpgsqlCommand(strSQL, CommConnection)
            ' When no parameters are passed, the ParamArray is an empty array, so nothing is added
            ' and plain SQL runs as written.
            objCommand.Parameters.AddRange(objParam)
            Using objAdapter As New Npgsql.NpgsqlDataAdapter(objCommand)
                ' Fill adds the result rows to any rows already in objTable, so the returned count
                ' includes those too; callers pass a new table each time.
                objAdapter.Fill(objTable)
            End Using
        End Using
        Return objTable.Rows.Count
    End Function

    '****************************************************************
    '*　　機能：保存ファイル名の取得（mstrCSV_Write_File_Name・mintCSV_Write_Status）
    '****************************************************************
    Public Function pfcCSV_Write_Main() As Integer
        ' Cleared first so that a cancel, a wrong extension or an error never leaves the name
        ' chosen in an earlier call.
        mstrCSV_Write_File_Name = ""
        Try
            Using dlgSave As New SaveFileDialog
                dlgSave.Title = mstrCSV_Write_Title
                dlgSave.InitialDirectory = mstrCSV_Write_Path
                dlgSave.FileName = mstrCSV_Write_Name
                dlgSave.Filter = mstrCSV_Write_Filter
                If dlgSave.ShowDialog() <> DialogResult.OK Then
                    mintCSV_Write_Status = 1
                ElseIf Not dlgSave.FileName.EndsWith(mstrCSV_Write_Filter_Chk, StringComparison.OrdinalIgnoreCase) Then
                    ' The chosen name must end with mstrCSV_Write_Filter_Chk, with case ignored.
                    ' With ".csv", "out.CSV" is accepted, while "out.txt" gives status 2 and no
                    ' name.
                    mintCSV_Write_Status = 2
                Else
                    mstrCSV_Write_File_Name = dlgSave.FileName
                    mintCSV_Write_Status = 0
                End If
            End Using
        Catch ex As Exception
            ' Any exception, including one from showing the dialog, ends with status 9 and an
            ' empty file name.
            mintCSV_Write_Status = 9
        End Try
        Return mintCSV_Write_Status
    End Function

    '****************************************************************
    '*　　機能：メッセージマスタの取得（From～Toの先頭を mstrMsg_1 へ）
    '****************************************************************
    Public Function FncGET_MSG(intFrom As Integer, intTo As Integer) As Boolean
        Dim dtbMsg As New DataTable
        ' BETWEEN includes both ends and rows come ordered by CD, so only the lowest code in the
        ' range is kept. With From 10, To 12 and messages for 11 and 12, the text of 11 is used. A
        ' From greater than To finds nothing.
        pfcSQL_DataTable_EXEC("SELECT MSG FROM MSG WHERE CD BETWEEN @FROM AND @TO ORDER BY CD", dtbMsg,
                              New Npgsql.NpgsqlParameter("FROM", intFrom), New Npgsql.NpgsqlParameter("TO", intTo))
        If dtbMsg.Rows.Count = 0 Then Return False
        mstrMsg_1 = dtbMsg.Rows(0)("MSG").ToString
        Return True
    End Function

End Class
