'****************************************************************
'*      レポートプレビュー画面（Viewer1：表示、PdfExport1：PDF出力）
'****************************************************************
Public Class frmView
    Inherits System.Windows.Forms.Form

    Friend WithEvents Viewer1 As New GrapeCity.ActiveReports.Viewer
    Friend WithEvents PdfExport1 As New GrapeCity.ActiveReports.PdfExport

    Public Sub New()
        Me.Text = "前受問合せ　プレビュー"
        Me.ClientSize = New Size(1210, 760)
        Me.StartPosition = FormStartPosition.CenterScreen
        ' Only the viewer goes on the form; PdfExport1 is a component that is used through its
        ' Export method.
        Viewer1.Dock = DockStyle.Fill
        Me.Controls.Add(Viewer1)
    End Sub

End Class
