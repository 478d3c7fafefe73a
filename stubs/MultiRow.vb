'****************************************************************
'*  STAND-IN for GrapeCity.Win.MultiRow (the MultiRow grid control), which cannot be had here.
'*  Written from H2803KC's own callers only: GcMultiRow shows the template's column header
'*  section and one block per row, each cell at its template Location/Size; cells take their
'*  values by name or from a DataTable by DataField; a click on a ButtonCell raises
'*  CellContentButtonClick. Styles, borders, IME, selection and shortcut settings that the
'*  designer files only set are held as plain properties.
'****************************************************************
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace GrapeCity.Win.MultiRow

    Public Enum LineStyle
        None
        Thin
        [Double]
    End Enum

    Public Enum MultiRowTriState
        NotSet
        [True]
        [False]
    End Enum

    Public Enum MultiRowContentAlignment
        NotSet
        MiddleLeft
        MiddleCenter
        MiddleRight
    End Enum

    Public Enum TextEffect
        NotSet
        Flat
    End Enum

    Public Enum MultiRowTextImageRelation
        NotSet
        ImageBeforeText
        TextAboveImage
    End Enum

    Public Enum ImeSentenceMode
        NotSet
        NoControl
        Disabled
    End Enum

    Public Enum MultiRowSelectionMode
        None
        CellOrMergedCell
        Row
    End Enum

    Public Enum HoverDirection
        None
    End Enum

    Public Enum ResizeMode
        None
        Disabled
    End Enum

    Public Enum GradientDirection
        None
        Center
    End Enum

    Public Enum GradientStyle
        None
        Vertical
        Net
    End Enum

    Public Enum EditMode
        EditOnKeystrokeOrShortcutKey
    End Enum

    Public Enum SelectionActions
        MoveToNextCell
    End Enum

    Public Class Line
        Public Property Style As LineStyle
        Public Property Color As Color

        Public Sub New(style As LineStyle, color As Color)
            Me.Style = style
            Me.Color = color
        End Sub
    End Class

    Public Class Border
        Public Property Left As Line
        Public Property Top As Line
        Public Property Right As Line
        Public Property Bottom As Line
        Public Property Outline As Line
    End Class

    Public Class GradientEffect
        Public Property Colors As Color()
        Public Property Style As GradientStyle
        Public Property Direction As GradientDirection

        Public Sub New(colors As Color(), style As GradientStyle, direction As GradientDirection)
            Me.Colors = colors
            Me.Style = style
            Me.Direction = direction
        End Sub
    End Class

    Public Class CellStyle
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property DisabledBackColor As Color
        Public Property DisabledForeColor As Color
        Public Property EditingForeColor As Color
        Public Property SelectionForeColor As Color
        Public Property Font As Font
        Public Property Border As Border
        Public Property Format As String = ""
        Public Property NullValue As Object
        Public Property TextAlign As MultiRowContentAlignment
        Public Property ImageAlign As MultiRowContentAlignment
        Public Property TextAngle As Single
        Public Property TextEffect As TextEffect
        Public Property TextImageRelation As MultiRowTextImageRelation
        Public Property TextIndent As Integer
        Public Property WordWrap As MultiRowTriState
        Public Property Multiline As MultiRowTriState
        Public Property ImeMode As ImeMode
        Public Property ImeSentenceMode As ImeSentenceMode
        Public Property BackgroundGradientEffect As GradientEffect
        Public Property GradientColors As Color()
        Public Property GradientDirection As GradientDirection
        Public Property GradientStyle As GradientStyle
    End Class

    ''' <summary>A cell of a template section; each grid row holds copies of the row section's cells.</summary>
    Public Class Cell
        Public Property Name As String = ""
        Public Property Location As Point
        Public Property Size As Size
        Public Property Style As New CellStyle
        Public Property Value As Object
        Public Property DataField As String = ""
        Public Property TabIndex As Integer
        Public Property TabStop As Boolean = True
        Public Property Selectable As Boolean = True
        Public Property [ReadOnly] As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
        Public Property FlatStyle As FlatStyle
        Public Property HoverDirection As HoverDirection
        Public Property ResizeMode As ResizeMode
        Public Property SelectionMode As MultiRowSelectionMode

        ''' <summary>Index of the grid row that holds this copy (-1 in a template).</summary>
        Public Property RowIndex As Integer = -1

        ''' <summary>The text the cell shows: Style.NullValue for no value, else Value through Style.Format.</summary>
        Public Overridable ReadOnly Property FormattedValue As String
            Get
                If Value Is Nothing OrElse IsDBNull(Value) Then
                    Return If(Style.NullValue Is Nothing, "", Style.NullValue.ToString())
                End If
                If Style.Format <> "" AndAlso TypeOf Value Is IFormattable Then
                    Return DirectCast(Value, IFormattable).ToString(Style.Format, Nothing)
                End If
                Return Value.ToString()
            End Get
        End Property

        Friend Function CopyForRow(intRow As Integer) As Cell
            Dim objCopy As Cell = DirectCast(MemberwiseClone(), Cell)
            objCopy.RowIndex = intRow
            Return objCopy
        End Function
    End Class

    Public Class LabelCell
        Inherits Cell
    End Class

    Public Class TextBoxCell
        Inherits Cell
    End Class

    Public Class ButtonCell
        Inherits Cell
    End Class

    Public Class ColumnHeaderCell
        Inherits Cell
    End Class

    Public Class RowHeaderCell
        Inherits Cell
        Public Property ShowIndicator As Boolean = True
        Public Property ValueFormat As String = ""

        ''' <summary>ValueFormat with %1% replaced by the row number.</summary>
        Public Overrides ReadOnly Property FormattedValue As String
            Get
                If RowIndex < 0 Then Return ""
                Return ValueFormat.Replace("%1%", (RowIndex + 1).ToString())
            End Get
        End Property
    End Class

    Public Class Section
        Public Property Name As String = ""
        Public Property Height As Integer
        Public Property Width As Integer
        Public Property Border As Border
        Public Property BackColor As Color
        Public Property DefaultCellStyle As CellStyle
        Public ReadOnly Property Cells As New List(Of Cell)
    End Class

    Public Class ColumnHeaderSection
        Inherits Section
    End Class

    ''' <summary>Base of the designer templates: the column header sections and the row section.</summary>
    Public Class Template
        Inherits Component
        Public Property Height As Integer
        Public Property Width As Integer
        Public Property AlternatingRowsDefaultCellStyle As CellStyle
        Public ReadOnly Property Row As New Section
        Public ReadOnly Property ColumnHeaders As New List(Of ColumnHeaderSection)
    End Class

    ''' <summary>One row of the grid: copies of the template's row cells.</summary>
    Public Class Row
        Private ReadOnly mdicCells As New Dictionary(Of String, Cell)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly mlstCells As New List(Of Cell)

        Friend Sub New(objTemplate As Template, intIndex As Integer)
            If objTemplate Is Nothing Then Return
            For Each objCell As Cell In objTemplate.Row.Cells
                Dim objCopy As Cell = objCell.CopyForRow(intIndex)
                mlstCells.Add(objCopy)
                If objCopy.Name <> "" Then mdicCells(objCopy.Name) = objCopy
            Next
        End Sub

        Public ReadOnly Property Cells(strName As String) As Cell
            Get
                Dim objCell As Cell = Nothing
                If Not mdicCells.TryGetValue(strName, objCell) Then
                    Throw New ArgumentException("No cell named " & strName)
                End If
                Return objCell
            End Get
        End Property

        Friend ReadOnly Property AllCells As List(Of Cell)
            Get
                Return mlstCells
            End Get
        End Property
    End Class

    Public Class RowCollection
        Private ReadOnly mlstRows As New List(Of Row)
        Private ReadOnly mobjOwner As GcMultiRow

        Friend Sub New(objOwner As GcMultiRow)
            mobjOwner = objOwner
        End Sub

        Default Public ReadOnly Property Item(intIndex As Integer) As Row
            Get
                Return mlstRows(intIndex)
            End Get
        End Property

        Public ReadOnly Property Count As Integer
            Get
                Return mlstRows.Count
            End Get
        End Property

        Public Sub Clear()
            mlstRows.Clear()
            mobjOwner.subRowsChanged()
        End Sub

        Friend Sub subResize(intCount As Integer)
            While mlstRows.Count > intCount
                mlstRows.RemoveAt(mlstRows.Count - 1)
            End While
            While mlstRows.Count < intCount
                mlstRows.Add(New Row(mobjOwner.Template, mlstRows.Count))
            End While
            mobjOwner.subRowsChanged()
        End Sub
    End Class

    Public Class CellEventArgs
        Inherits EventArgs
        Public ReadOnly Property RowIndex As Integer

        Public Sub New(intRowIndex As Integer)
            RowIndex = intRowIndex
        End Sub
    End Class

    Public Class ShortcutKeyManager
        Private ReadOnly mdicKeys As New Dictionary(Of Keys, SelectionActions)

        ''' <summary>
        ''' This stub only records the key, and nothing reads the map, so these keys do nothing
        ''' here; GcMultiRow performs the registered action when the key is pressed.
        ''' </summary>
        Public Sub Register(enmAction As SelectionActions, enmKey As Keys)
            mdicKeys(enmKey) = enmAction
        End Sub
    End Class

    ''' <summary>The grid control: the header section at the top, the rows below it, scrolled vertically.</summary>
    Public Class GcMultiRow
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' This stub has only a vertical bar, so content wider than the control is cut off, while
        ''' GcMultiRow also scrolls horizontally.
        ''' </summary>
        Private ReadOnly mvsbScroll As New VScrollBar
        Private mobjTemplate As Template
        Private mobjDataSource As Object

        Public Event CellContentButtonClick As EventHandler(Of CellEventArgs)

        Public Sub New()
            Rows = New RowCollection(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or
                     ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
            BackColor = SystemColors.AppWorkspace
            mvsbScroll.Dock = DockStyle.Right
            mvsbScroll.Visible = False
            AddHandler mvsbScroll.ValueChanged, Sub() Invalidate()
            Controls.Add(mvsbScroll)
        End Sub

        Public ReadOnly Property Rows As RowCollection
        ''' <summary>
        ''' Held but never read, so this stub never shows a row for new input, which GcMultiRow
        ''' shows when this is True.
        ''' </summary>
        Public Property AllowUserToAddRows As Boolean
        Public Property AllowUserToDeleteRows As Boolean
        Public Property AllowUserToResize As Boolean
        Public Property ScrollBars As ScrollBars = ScrollBars.Both
        Public Property EditMode As EditMode
        Public Property AlternatingRowsDefaultCellStyle As New CellStyle
        Public ReadOnly Property ShortcutKeyManager As New ShortcutKeyManager

        Public Property Template As Template
            Get
                Return mobjTemplate
            End Get
            Set(value As Template)
                mobjTemplate = value
                If mobjDataSource IsNot Nothing Then DataSource = mobjDataSource Else Rows.subResize(0)
            End Set
        End Property

        Public Property RowCount As Integer
            Get
                Return Rows.Count
            End Get
            Set(value As Integer)
                Rows.subResize(value)
            End Set
        End Property

        ''' <summary>A DataTable: one row per data row, each cell taking the column named by its DataField.</summary>
        Public Property DataSource As Object
            Get
                Return mobjDataSource
            End Get
            Set(value As Object)
                mobjDataSource = value
                Dim dtbData As DataTable = TryCast(value, DataTable)
                Rows.subResize(0)
                If dtbData Is Nothing Then Return
                Rows.subResize(dtbData.Rows.Count)
                For i As Integer = 0 To dtbData.Rows.Count - 1
                    For Each objCell As Cell In Rows(i).AllCells
                        If objCell.DataField <> "" AndAlso dtbData.Columns.Contains(objCell.DataField) Then
                            objCell.Value = dtbData.Rows(i)(objCell.DataField)
                        End If
                    Next
                Next
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private ReadOnly Property HeaderHeight As Integer
            Get
                If mobjTemplate Is Nothing Then Return 0
                Return mobjTemplate.ColumnHeaders.Sum(Function(s) s.Height)
            End Get
        End Property

        Private ReadOnly Property RowHeight As Integer
            Get
                Return If(mobjTemplate Is Nothing, 0, Math.Max(1, mobjTemplate.Row.Height))
            End Get
        End Property

        Friend Sub subRowsChanged()
            Dim intVisible As Integer = Math.Max(1, ClientSize.Height - HeaderHeight)
            Dim intTotal As Integer = Rows.Count * RowHeight
            mvsbScroll.Visible = intTotal > intVisible AndAlso ScrollBars <> ScrollBars.None
            mvsbScroll.Maximum = Math.Max(0, intTotal)
            mvsbScroll.LargeChange = intVisible
            mvsbScroll.SmallChange = RowHeight
            If Not mvsbScroll.Visible Then mvsbScroll.Value = 0
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(e As EventArgs)
            MyBase.OnResize(e)
            subRowsChanged()
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            If Not mvsbScroll.Visible Then Return
            Dim intMax As Integer = mvsbScroll.Maximum - mvsbScroll.LargeChange + 1
            mvsbScroll.Value = Math.Max(0, Math.Min(intMax, mvsbScroll.Value - Math.Sign(e.Delta) * RowHeight))
        End Sub

        ''' <summary>
        ''' This stub reacts only to clicks on button cells and has no current cell, selection or
        ''' editing, all of which GcMultiRow provides.
        ''' </summary>
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If mobjTemplate Is Nothing OrElse e.Y < HeaderHeight Then Return
            Dim intY As Integer = e.Y - HeaderHeight + mvsbScroll.Value
            Dim intRow As Integer = intY \ RowHeight
            If intRow >= Rows.Count Then Return
            For Each objCell As Cell In Rows(intRow).AllCells
                If TypeOf objCell Is ButtonCell AndAlso objCell.Visible AndAlso
                   New Rectangle(objCell.Location, objCell.Size).Contains(e.X, intY - intRow * RowHeight) Then
                    RaiseEvent CellContentButtonClick(Me, New CellEventArgs(intRow))
                    Return
                End If
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.Clear(BackColor)
            If mobjTemplate Is Nothing Then Return
            Dim intTop As Integer = HeaderHeight
            Dim altColor As Color = Color.Empty
            If AlternatingRowsDefaultCellStyle.GradientColors IsNot Nothing AndAlso
               AlternatingRowsDefaultCellStyle.GradientColors.Length > 0 Then
                altColor = AlternatingRowsDefaultCellStyle.GradientColors(0)
            End If

            g.SetClip(New Rectangle(0, intTop, ClientSize.Width, Math.Max(0, ClientSize.Height - intTop)))
            Dim intFirst As Integer = mvsbScroll.Value \ RowHeight
            For r As Integer = intFirst To Rows.Count - 1
                Dim intY As Integer = intTop + r * RowHeight - mvsbScroll.Value
                If intY > ClientSize.Height Then Exit For
                Dim rowBack As Color = If(r Mod 2 = 1 AndAlso Not altColor.IsEmpty, altColor, Color.Empty)
                For Each objCell As Cell In Rows(r).AllCells
                    subDrawCell(g, objCell, New Point(0, intY), rowBack)
                Next
            Next
            g.ResetClip()

            Dim intHeadY As Integer = 0
            For Each objSection As ColumnHeaderSection In mobjTemplate.ColumnHeaders
                For Each objCell As Cell In objSection.Cells
                    subDrawCell(g, objCell, New Point(0, intHeadY), Color.Empty)
                Next
                intHeadY += objSection.Height
            Next
        End Sub

        Private Sub subDrawCell(g As Graphics, objCell As Cell, ptOrigin As Point, rowBack As Color)
            If Not objCell.Visible Then Return
            Dim rect As New Rectangle(ptOrigin.X + objCell.Location.X, ptOrigin.Y + objCell.Location.Y,
                                      objCell.Size.Width, objCell.Size.Height)
            Dim objStyle As CellStyle = objCell.Style
            Dim back As Color = objStyle.BackColor
            If back.IsEmpty OrElse back = Color.Transparent OrElse (Not rowBack.IsEmpty AndAlso back = SystemColors.Window) Then
                back = If(rowBack.IsEmpty, SystemColors.Window, rowBack)
            End If
            Using br As New SolidBrush(back)
                g.FillRectangle(br, rect)
            End Using

            Dim strText As String = objCell.FormattedValue
            If TypeOf objCell Is ColumnHeaderCell Then strText = If(objCell.Value Is Nothing, "", objCell.Value.ToString())
            If TypeOf objCell Is ButtonCell Then
                ControlPaint.DrawButton(g, Rectangle.Inflate(rect, -2, -2), ButtonState.Normal)
            End If
            subDrawBorder(g, objStyle.Border, rect)

            Dim fmt As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.NoPrefix
            Select Case objStyle.TextAlign
                Case MultiRowContentAlignment.MiddleRight : fmt = fmt Or TextFormatFlags.Right
                Case MultiRowContentAlignment.MiddleCenter : fmt = fmt Or TextFormatFlags.HorizontalCenter
            End Select
            If objStyle.WordWrap = MultiRowTriState.True Then fmt = fmt Or TextFormatFlags.WordBreak
            Dim fore As Color = If(objStyle.ForeColor.IsEmpty, ForeColor, objStyle.ForeColor)
            TextRenderer.DrawText(g, strText, If(objStyle.Font, Font), rect, fore, fmt)
        End Sub

        Private Shared Sub subDrawBorder(g As Graphics, objBorder As Border, rect As Rectangle)
            If objBorder Is Nothing Then Return
            Dim r As Integer = rect.Right - 1
            Dim b As Integer = rect.Bottom - 1
            subDrawLine(g, objBorder.Left, rect.Left, rect.Top, rect.Left, b)
            subDrawLine(g, objBorder.Top, rect.Left, rect.Top, r, rect.Top)
            subDrawLine(g, objBorder.Right, r, rect.Top, r, b)
            subDrawLine(g, objBorder.Bottom, rect.Left, b, r, b)
        End Sub

        Private Shared Sub subDrawLine(g As Graphics, objLine As Line, x1 As Integer, y1 As Integer, x2 As Integer, y2 As Integer)
            If objLine Is Nothing OrElse objLine.Style = LineStyle.None Then Return
            Using pen As New Pen(objLine.Color, If(objLine.Style = LineStyle.Double, 2, 1))
                g.DrawLine(pen, x1, y1, x2, y2)
            End Using
        End Sub
    End Class

End Namespace
