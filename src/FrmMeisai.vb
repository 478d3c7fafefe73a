' Shows a caller-supplied DataTable in the fixed-size, caption-less dialog mrsMeisai and closes it
' from btnExit or the F1 key. Both ways of closing go through btnExit_Click.
Option Explicit On

Imports System.Windows.Forms.Form
Public Class frmMeisai
    ''' <summary>
    ''' The table is not copied here; mrsMeisai is bound to the caller's DataTable itself.
    ''' </summary>
    Public Sub New(ByVal dtbDenp As DataTable)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        ' With the control box hidden, the title bar has no close button, so btnExit and F1 are
        ' the form's own ways to close.
        Me.ControlBox = False
        Me.StartPosition = FormStartPosition.CenterParent
        ' KeyPreview routes keys to frm_KeyDown before the focused child control, so F1 works
        ' wherever focus is.
        Me.KeyPreview = True
        Me.FormBorderStyle = FormBorderStyle.FixedToolWindow
        Me.Text = "　"

        '前受伝票データセット
        Me.mrsMeisai.DataSource = dtbDenp
    End Sub

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub frm_Load(ByVal sender As System.Object, _
                         ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    ''' <summary>
    ''' フォームのShownイベント
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub frm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    ''' <summary>
    ''' "キー入力(Key_down)"イベントを捕らえる
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub frm_KeyDown(ByVal sender As Object, _
                            ByVal e As System.Windows.Forms.KeyEventArgs) _
    Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.F1
                '前のフォームに戻る 
                btnExit_Click(sender, e)
            Case Keys.F5, Keys.F7, Keys.F8, Keys.F9, Keys.F11
            Case Keys.ShiftKey
        End Select
    End Sub

    ''' <summary>
    ''' 終了ボタンクリック処理
    ''' </summary>
    ''' <param name="sender">呼び出し元オブジェクト</param>
    ''' <param name="e">イベント</param>
    Private Sub btnExit_Click(ByVal sender As System.Object, _
                              ByVal e As System.EventArgs) _
    Handles btnExit.Click
        Me.Close()
    End Sub
End Class
