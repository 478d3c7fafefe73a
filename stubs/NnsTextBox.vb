'****************************************************************
'*  STAND-IN for the in-house NnsTextBox control, which cannot be had here: a plain TextBox
'*  holding the Nns* input settings that H2803KC's designer sets.
'****************************************************************
Imports System.Windows.Forms

Namespace NnsTextBox

    Public Class NnsTextBox
        Inherits TextBox

        Public Enum CHAR_MODE
            All
        End Enum

        Public Enum USE_MODE
            数値
            日付
        End Enum

        Public Property NnsCharMode As CHAR_MODE
        Public Property NnsMode As USE_MODE
        Public Property NnsDecimal As Integer
        Public Property NnsDefault As String = ""
        Public Property NnsErrValue As Boolean
        Public Property NnsExitCheck As Boolean
        Public Property NnsFormat As String = ""
        Public Property NnsMaxByte As Integer
        Public Property NnsMaxValue As Decimal
        Public Property NnsMinValue As Decimal
        Public Property NnsMsg As String = ""
        Public Property NnsNextFocus As Boolean
        Public Property NnsOnlyChar As String = ""
        Public Property NnsSelAll As Boolean
        Public Property Nnsﾏｲﾅｽ As Boolean
    End Class

End Namespace
