'****************************************************************
'*  STAND-IN for the in-house header panel control (cntHaedPanel.cntHeadPanel), which cannot be
'*  had here: shows the nine texts mcntHP_NAME(0..8) (title, program, version and three
'*  caption/value pairs) across the top of a screen.
'****************************************************************
Imports System.Drawing
Imports System.Windows.Forms

Namespace cntHaedPanel

    Public Class cntHeadPanel
        Inherits UserControl

        Public mcntHP_NAME(8) As String
        Private ReadOnly mlblName(8) As Label

        Public Sub New()
            BackColor = Color.Teal
            For i As Integer = 0 To 8
                mlblName(i) = New Label With {.AutoSize = True, .ForeColor = Color.White, .BackColor = Color.Transparent,
                                              .Font = New Font("MS UI Gothic", If(i = 0, 20.0F, 12.0F), FontStyle.Bold)}
                Controls.Add(mlblName(i))
            Next
            mlblName(0).Location = New Point(16, 14)
            mlblName(1).Location = New Point(16, 60)
            mlblName(2).Location = New Point(160, 60)
            For i As Integer = 3 To 8
                mlblName(i).Location = New Point(If(i Mod 2 = 1, 660, 770), 10 + ((i - 3) \ 2) * 28)
            Next
        End Sub

        ''' <summary>Clears the nine texts.</summary>
        Public Sub mcntHP_Init()
            For i As Integer = 0 To 8
                mcntHP_NAME(i) = ""
            Next
            mcntHP_Disp()
        End Sub

        ''' <summary>Puts the nine texts on screen.</summary>
        Public Sub mcntHP_Disp()
            For i As Integer = 0 To 8
                mlblName(i).Text = mcntHP_NAME(i)
            Next
        End Sub
    End Class

End Namespace
