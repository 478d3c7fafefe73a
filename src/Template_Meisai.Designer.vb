<System.ComponentModel.ToolboxItem(True)> _
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Template_Meisai
    Inherits GrapeCity.Win.MultiRow.Template

    'This control is necessary for the Windows Form Designer.
    'It can be modified using the Windows Form Designer.  
    'Don't modify it using the code editor.
    Private components As System.ComponentModel.IContainer

    '''<summary>
    '''Disponse override used for the template.
    '''</summary>
    '''<param name="disposing">The value of <c>true</c> if the caller called the <c>Dispose</c> method. The value of <c>false</c> is specified if <c>Dispose</c> is called from the finalizer.</param>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '''<summary>
    '''Initialize components of template.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell11 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell12 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell13 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell14 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell15 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell16 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell99 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.JAN = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.JAN_NM = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.BUMON = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.BUMON_NM = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TOKUBAI = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.D1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.D2 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.KOSU = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.DKIN = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.TAX_NM = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.URKIN1 = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.URKEI = New GrapeCity.Win.MultiRow.TextBoxCell()
        Me.LINE = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.NEWARIBIKI = New GrapeCity.Win.MultiRow.TextBoxCell()
        '
        'Row
        '
        Me.Row.BackColor = System.Drawing.Color.Transparent
        Border17.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.Black)
        Me.Row.Border = Border17
        Me.Row.Cells.Add(Me.DKIN)
        Me.Row.Cells.Add(Me.JAN)
        Me.Row.Cells.Add(Me.JAN_NM)
        Me.Row.Cells.Add(Me.BUMON)
        Me.Row.Cells.Add(Me.BUMON_NM)
        Me.Row.Cells.Add(Me.TOKUBAI)
        Me.Row.Cells.Add(Me.D1)
        Me.Row.Cells.Add(Me.D2)
        Me.Row.Cells.Add(Me.KOSU)
        Me.Row.Cells.Add(Me.TAX_NM)
        Me.Row.Cells.Add(Me.URKIN1)
        Me.Row.Cells.Add(Me.URKEI)
        Me.Row.Cells.Add(Me.NEWARIBIKI)
        Me.Row.Cells.Add(Me.LINE)
        CellStyle9.BackColor = System.Drawing.Color.Tomato
        Me.Row.DefaultCellStyle = CellStyle9
        Me.Row.Height = 40
        Me.Row.Width = 800
        '
        'ColumnHeaderSection1
        '
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell2)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell3)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell4)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell5)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell6)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell7)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell8)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell9)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell10)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell11)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell12)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell13)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell14)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell15)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell16)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell99)
        Me.ColumnHeaderSection1.Height = 44
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.ColumnHeaderSection1.Width = 800
        '
        'ColumnHeaderCell1
        '
        Me.ColumnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell1.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(34, 0)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(143, 22)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle10.Border = Border18
        CellStyle10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle10.ForeColor = System.Drawing.SystemColors.Info
        CellStyle10.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAngle = 0.0!
        CellStyle10.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle10.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle10.TextIndent = 0
        CellStyle10.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell1.Style = CellStyle10
        Me.ColumnHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell1.Value = "商品コード"
        '
        'ColumnHeaderCell2
        '
        Me.ColumnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell2.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(177, 0)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell2.Size = New System.Drawing.Size(270, 22)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle11.Border = Border19
        CellStyle11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle11.ForeColor = System.Drawing.SystemColors.Info
        CellStyle11.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle11.TextAngle = 0.0!
        CellStyle11.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle11.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle11.TextIndent = 0
        CellStyle11.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell2.Style = CellStyle11
        Me.ColumnHeaderCell2.TabIndex = 0
        Me.ColumnHeaderCell2.Value = "商品名称"
        '
        'ColumnHeaderCell3
        '
        Me.ColumnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell3.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(385, 0)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell3.Size = New System.Drawing.Size(0, 22)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle12.Border = Border20
        CellStyle12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle12.ForeColor = System.Drawing.SystemColors.Info
        CellStyle12.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.TextAngle = 0.0!
        CellStyle12.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle12.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle12.TextIndent = 0
        CellStyle12.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell3.Style = CellStyle12
        Me.ColumnHeaderCell3.TabIndex = 1
        '
        'ColumnHeaderCell4
        '
        Me.ColumnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell4.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(395, 0)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell4.Size = New System.Drawing.Size(0, 22)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle13.Border = Border21
        CellStyle13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle13.ForeColor = System.Drawing.SystemColors.Info
        CellStyle13.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.TextAngle = 0.0!
        CellStyle13.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle13.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle13.TextIndent = 0
        CellStyle13.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell4.Style = CellStyle13
        Me.ColumnHeaderCell4.TabIndex = 2
        Me.ColumnHeaderCell4.Value = "商品名称"
        '
        'ColumnHeaderCell5
        '
        Me.ColumnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell5.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell5.Location = New System.Drawing.Point(447, 0)
        Me.ColumnHeaderCell5.Name = "ColumnHeaderCell5"
        Me.ColumnHeaderCell5.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell5.Size = New System.Drawing.Size(90, 22)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle14.Border = Border22
        CellStyle14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle14.ForeColor = System.Drawing.SystemColors.Info
        CellStyle14.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle14.TextAngle = 0.0!
        CellStyle14.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle14.TextIndent = 0
        CellStyle14.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell5.Style = CellStyle14
        Me.ColumnHeaderCell5.TabIndex = 0
        Me.ColumnHeaderCell5.Value = "部門コード"
        '
        'ColumnHeaderCell6
        '
        Me.ColumnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell6.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell6.Location = New System.Drawing.Point(537, 0)
        Me.ColumnHeaderCell6.Name = "ColumnHeaderCell6"
        Me.ColumnHeaderCell6.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell6.Size = New System.Drawing.Size(180, 22)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle15.Border = Border23
        CellStyle15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle15.ForeColor = System.Drawing.SystemColors.Info
        CellStyle15.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.TextAngle = 0.0!
        CellStyle15.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle15.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle15.TextIndent = 0
        CellStyle15.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell6.Style = CellStyle15
        Me.ColumnHeaderCell6.TabIndex = 0
        '
        'ColumnHeaderCell7
        '
        Me.ColumnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell7.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell7.Location = New System.Drawing.Point(667, 0)
        Me.ColumnHeaderCell7.Name = "ColumnHeaderCell7"
        Me.ColumnHeaderCell7.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell7.Size = New System.Drawing.Size(0, 22)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle16.Border = Border24
        CellStyle16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle16.ForeColor = System.Drawing.SystemColors.Info
        CellStyle16.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle16.TextAngle = 0.0!
        CellStyle16.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle16.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle16.TextIndent = 0
        CellStyle16.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell7.Style = CellStyle16
        Me.ColumnHeaderCell7.TabIndex = 3
        Me.ColumnHeaderCell7.Value = "商品名称"
        '
        'ColumnHeaderCell8
        '
        Me.ColumnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell8.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell8.Location = New System.Drawing.Point(717, 0)
        Me.ColumnHeaderCell8.Name = "ColumnHeaderCell8"
        Me.ColumnHeaderCell8.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell8.Size = New System.Drawing.Size(83, 22)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle17.Border = Border25
        CellStyle17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle17.ForeColor = System.Drawing.SystemColors.Info
        CellStyle17.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.TextAngle = 0.0!
        CellStyle17.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle17.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle17.TextIndent = 0
        CellStyle17.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell8.Style = CellStyle17
        Me.ColumnHeaderCell8.TabIndex = 0
        Me.ColumnHeaderCell8.Value = "特売コード"
        '
        'ColumnHeaderCell9
        '
        Me.ColumnHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell9.Location = New System.Drawing.Point(34, 22)
        Me.ColumnHeaderCell9.Name = "ColumnHeaderCell9"
        Me.ColumnHeaderCell9.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell9.Size = New System.Drawing.Size(143, 22)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle18.Border = Border26
        CellStyle18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle18.ForeColor = System.Drawing.SystemColors.Info
        CellStyle18.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.TextAngle = 0.0!
        CellStyle18.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle18.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle18.TextIndent = 0
        CellStyle18.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell9.Style = CellStyle18
        Me.ColumnHeaderCell9.TabIndex = 0
        '
        'ColumnHeaderCell10
        '
        Me.ColumnHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell10.Location = New System.Drawing.Point(177, 22)
        Me.ColumnHeaderCell10.Name = "ColumnHeaderCell10"
        Me.ColumnHeaderCell10.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell10.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell10.Size = New System.Drawing.Size(90, 22)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle19.Border = Border27
        CellStyle19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle19.ForeColor = System.Drawing.SystemColors.Info
        CellStyle19.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.TextAngle = 0.0!
        CellStyle19.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle19.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle19.TextIndent = 0
        CellStyle19.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell10.Style = CellStyle19
        Me.ColumnHeaderCell10.TabIndex = 0
        Me.ColumnHeaderCell10.Value = ""
        '
        'ColumnHeaderCell11
        '
        Me.ColumnHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell11.Location = New System.Drawing.Point(267, 22)
        Me.ColumnHeaderCell11.Name = "ColumnHeaderCell11"
        Me.ColumnHeaderCell11.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell11.Size = New System.Drawing.Size(90, 22)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle20.Border = Border28
        CellStyle20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle20.ForeColor = System.Drawing.SystemColors.Info
        CellStyle20.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle20.TextAngle = 0.0!
        CellStyle20.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle20.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle20.TextIndent = 0
        CellStyle20.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell11.Style = CellStyle20
        Me.ColumnHeaderCell11.TabIndex = 0
        Me.ColumnHeaderCell11.Value = "数量"
        '
        'ColumnHeaderCell12
        '
        Me.ColumnHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell12.Location = New System.Drawing.Point(357, 22)
        Me.ColumnHeaderCell12.Name = "ColumnHeaderCell12"
        Me.ColumnHeaderCell12.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell12.Size = New System.Drawing.Size(90, 22)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle21.Border = Border29
        CellStyle21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle21.ForeColor = System.Drawing.SystemColors.Info
        CellStyle21.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle21.TextAngle = 0.0!
        CellStyle21.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle21.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle21.TextIndent = 0
        CellStyle21.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell12.Style = CellStyle21
        Me.ColumnHeaderCell12.TabIndex = 0
        '
        'ColumnHeaderCell13
        '
        Me.ColumnHeaderCell13.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell13.Location = New System.Drawing.Point(447, 22)
        Me.ColumnHeaderCell13.Name = "ColumnHeaderCell13"
        Me.ColumnHeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell13.Size = New System.Drawing.Size(90, 22)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle22.Border = Border30
        CellStyle22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle22.ForeColor = System.Drawing.SystemColors.Info
        CellStyle22.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle22.TextAngle = 0.0!
        CellStyle22.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle22.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle22.TextIndent = 0
        CellStyle22.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell13.Style = CellStyle22
        Me.ColumnHeaderCell13.TabIndex = 0
        Me.ColumnHeaderCell13.Value = "税区分"
        '
        'ColumnHeaderCell14
        '
        Me.ColumnHeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell14.Location = New System.Drawing.Point(537, 22)
        Me.ColumnHeaderCell14.Name = "ColumnHeaderCell14"
        Me.ColumnHeaderCell14.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell14.Size = New System.Drawing.Size(90, 22)
        CellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle23.Border = Border2
        CellStyle23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle23.ForeColor = System.Drawing.SystemColors.Info
        CellStyle23.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle23.TextAngle = 0.0!
        CellStyle23.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle23.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle23.TextIndent = 0
        CellStyle23.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell14.Style = CellStyle23
        Me.ColumnHeaderCell14.TabIndex = 0
        Me.ColumnHeaderCell14.Value = "売単価"
        '
        'ColumnHeaderCell15
        '
        Me.ColumnHeaderCell15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell15.Location = New System.Drawing.Point(627, 22)
        Me.ColumnHeaderCell15.Name = "ColumnHeaderCell15"
        Me.ColumnHeaderCell15.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell15.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell15.Size = New System.Drawing.Size(90, 22)
        CellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle24.Border = Border3
        CellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ForeColor = System.Drawing.SystemColors.Info
        CellStyle24.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle24.TextAngle = 0.0!
        CellStyle24.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle24.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle24.TextIndent = 0
        CellStyle24.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell15.Style = CellStyle24
        Me.ColumnHeaderCell15.TabIndex = 0
        Me.ColumnHeaderCell15.Value = "売価合計"
        '
        'ColumnHeaderCell16
        '
        Me.ColumnHeaderCell16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell16.Location = New System.Drawing.Point(717, 22)
        Me.ColumnHeaderCell16.Name = "ColumnHeaderCell16"
        Me.ColumnHeaderCell16.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell16.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell16.Size = New System.Drawing.Size(83, 22)
        CellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle25.Border = Border4
        CellStyle25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle25.ForeColor = System.Drawing.SystemColors.Info
        CellStyle25.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle25.TextAngle = 0.0!
        CellStyle25.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle25.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle25.TextIndent = 0
        CellStyle25.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell16.Style = CellStyle25
        Me.ColumnHeaderCell16.TabIndex = 0
        Me.ColumnHeaderCell16.Value = "値引金額"
        '
        'ColumnHeaderCell99
        '
        Me.ColumnHeaderCell99.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell99.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell99.Location = New System.Drawing.Point(0, 0)
        Me.ColumnHeaderCell99.Name = "ColumnHeaderCell99"
        Me.ColumnHeaderCell99.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.None
        Me.ColumnHeaderCell99.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.None
        Me.ColumnHeaderCell99.Size = New System.Drawing.Size(34, 44)
        CellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle26.Border = Border5
        CellStyle26.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle26.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle26.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle26.TextAngle = 0.0!
        CellStyle26.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle26.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle26.TextIndent = 0
        CellStyle26.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell99.Style = CellStyle26
        Me.ColumnHeaderCell99.TabIndex = 0
        '
        'JAN
        '
        Me.JAN.DataField = "JAN"
        Me.JAN.Location = New System.Drawing.Point(34, 0)
        Me.JAN.Name = "JAN"
        Me.JAN.Selectable = False
        Me.JAN.Size = New System.Drawing.Size(143, 20)
        CellStyle27.BackColor = System.Drawing.Color.White
        CellStyle27.DisabledBackColor = System.Drawing.Color.Transparent
        CellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.JAN.Style = CellStyle27
        Me.JAN.TabIndex = 0
        '
        'JAN_NM
        '
        Me.JAN_NM.DataField = "JAN_NM"
        Me.JAN_NM.Location = New System.Drawing.Point(177, 0)
        Me.JAN_NM.Name = "JAN_NM"
        Me.JAN_NM.Selectable = False
        Me.JAN_NM.Size = New System.Drawing.Size(270, 20)
        CellStyle28.BackColor = System.Drawing.SystemColors.Window
        Border6.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border6.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border6.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle28.Border = Border6
        CellStyle28.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!)
        CellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle28.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle28.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle28.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle28.TextAngle = 0.0!
        CellStyle28.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle28.TextIndent = 0
        CellStyle28.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.JAN_NM.Style = CellStyle28
        Me.JAN_NM.TabIndex = 0
        '
        'BUMON
        '
        Me.BUMON.DataField = "BUMON"
        Me.BUMON.Location = New System.Drawing.Point(447, 0)
        Me.BUMON.Name = "BUMON"
        Me.BUMON.Selectable = False
        Me.BUMON.Size = New System.Drawing.Size(90, 20)
        CellStyle29.BackColor = System.Drawing.SystemColors.Window
        Border7.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border7.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border7.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border7.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle29.Border = Border7
        CellStyle29.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle29.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle29.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle29.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle29.TextAngle = 0.0!
        CellStyle29.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle29.TextIndent = 0
        CellStyle29.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.BUMON.Style = CellStyle29
        Me.BUMON.TabIndex = 0
        '
        'BUMON_NM
        '
        Me.BUMON_NM.DataField = "BUMON_NM"
        Me.BUMON_NM.Location = New System.Drawing.Point(537, 0)
        Me.BUMON_NM.Name = "BUMON_NM"
        Me.BUMON_NM.Selectable = False
        Me.BUMON_NM.Size = New System.Drawing.Size(180, 20)
        CellStyle30.BackColor = System.Drawing.SystemColors.Window
        Border8.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border8.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border8.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle30.Border = Border8
        CellStyle30.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle30.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle30.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle30.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle30.TextAngle = 0.0!
        CellStyle30.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle30.TextIndent = 0
        CellStyle30.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.BUMON_NM.Style = CellStyle30
        Me.BUMON_NM.TabIndex = 0
        '
        'TOKUBAI
        '
        Me.TOKUBAI.DataField = "TOKUBAI"
        Me.TOKUBAI.Location = New System.Drawing.Point(717, 0)
        Me.TOKUBAI.Name = "TOKUBAI"
        Me.TOKUBAI.Selectable = False
        Me.TOKUBAI.Size = New System.Drawing.Size(83, 20)
        CellStyle31.BackColor = System.Drawing.SystemColors.Window
        Border9.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border9.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border9.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border9.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle31.Border = Border9
        CellStyle31.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle31.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle31.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle31.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle31.TextAngle = 0.0!
        CellStyle31.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle31.TextIndent = 0
        CellStyle31.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TOKUBAI.Style = CellStyle31
        Me.TOKUBAI.TabIndex = 0
        '
        'D1
        '
        Me.D1.DataField = "ERR"
        Me.D1.Location = New System.Drawing.Point(34, 20)
        Me.D1.Name = "D1"
        Me.D1.Selectable = False
        Me.D1.Size = New System.Drawing.Size(143, 20)
        CellStyle32.BackColor = System.Drawing.SystemColors.Window
        Border10.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border10.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border10.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border10.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle32.Border = Border10
        CellStyle32.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle32.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle32.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle32.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle32.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle32.TextAngle = 0.0!
        CellStyle32.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle32.TextIndent = 0
        CellStyle32.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.D1.Style = CellStyle32
        Me.D1.TabIndex = 0
        '
        'D2
        '
        Me.D2.Location = New System.Drawing.Point(177, 20)
        Me.D2.Name = "D2"
        Me.D2.Selectable = False
        Me.D2.Size = New System.Drawing.Size(90, 20)
        CellStyle33.BackColor = System.Drawing.SystemColors.Window
        Border11.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border11.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border11.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border11.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle33.Border = Border11
        CellStyle33.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle33.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle33.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle33.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle33.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle33.TextAngle = 0.0!
        CellStyle33.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle33.TextIndent = 0
        CellStyle33.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.D2.Style = CellStyle33
        Me.D2.TabIndex = 0
        '
        'KOSU
        '
        Me.KOSU.DataField = "KOSU"
        Me.KOSU.Location = New System.Drawing.Point(267, 20)
        Me.KOSU.Name = "KOSU"
        Me.KOSU.Selectable = False
        Me.KOSU.Size = New System.Drawing.Size(90, 20)
        CellStyle34.BackColor = System.Drawing.SystemColors.Window
        Border12.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border12.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border12.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border12.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle34.Border = Border12
        CellStyle34.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle34.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        CellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle34.Format = "N0"
        CellStyle34.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle34.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle34.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle34.TextAngle = 0.0!
        CellStyle34.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle34.TextIndent = 0
        CellStyle34.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.KOSU.Style = CellStyle34
        Me.KOSU.TabIndex = 0
        '
        'DKIN
        '
        Me.DKIN.Location = New System.Drawing.Point(357, 20)
        Me.DKIN.Name = "DKIN"
        Me.DKIN.Selectable = False
        Me.DKIN.Size = New System.Drawing.Size(90, 20)
        CellStyle35.BackColor = System.Drawing.SystemColors.Window
        Border13.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border13.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border13.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border13.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle35.Border = Border13
        CellStyle35.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle35.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle35.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle35.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle35.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle35.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle35.TextAngle = 0.0!
        CellStyle35.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle35.TextIndent = 0
        CellStyle35.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.DKIN.Style = CellStyle35
        Me.DKIN.TabIndex = 1
        '
        'TAX_NM
        '
        Me.TAX_NM.DataField = "TAX_NM"
        Me.TAX_NM.Location = New System.Drawing.Point(447, 20)
        Me.TAX_NM.Name = "TAX_NM"
        Me.TAX_NM.Selectable = False
        Me.TAX_NM.Size = New System.Drawing.Size(90, 20)
        CellStyle36.BackColor = System.Drawing.SystemColors.Window
        Border14.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border14.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border14.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border14.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle36.Border = Border14
        CellStyle36.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle36.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle36.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle36.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle36.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle36.TextAngle = 0.0!
        CellStyle36.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle36.TextIndent = 0
        CellStyle36.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TAX_NM.Style = CellStyle36
        Me.TAX_NM.TabIndex = 0
        '
        'URKIN1
        '
        Me.URKIN1.DataField = "URKIN1"
        Me.URKIN1.Location = New System.Drawing.Point(537, 20)
        Me.URKIN1.Name = "URKIN1"
        Me.URKIN1.Selectable = False
        Me.URKIN1.Size = New System.Drawing.Size(90, 20)
        CellStyle37.BackColor = System.Drawing.SystemColors.Window
        Border15.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border15.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border15.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border15.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle37.Border = Border15
        CellStyle37.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle37.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle37.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle37.Format = "N0"
        CellStyle37.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle37.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle37.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle37.TextAngle = 0.0!
        CellStyle37.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle37.TextIndent = 0
        CellStyle37.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.URKIN1.Style = CellStyle37
        Me.URKIN1.TabIndex = 0
        '
        'URKEI
        '
        Me.URKEI.DataField = "URKEI"
        Me.URKEI.Location = New System.Drawing.Point(627, 20)
        Me.URKEI.Name = "URKEI"
        Me.URKEI.Selectable = False
        Me.URKEI.Size = New System.Drawing.Size(90, 20)
        CellStyle38.BackColor = System.Drawing.SystemColors.Window
        Border16.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border16.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border16.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border16.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle38.Border = Border16
        CellStyle38.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle38.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle38.Format = "N0"
        CellStyle38.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle38.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle38.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle38.TextAngle = 0.0!
        CellStyle38.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle38.TextIndent = 0
        CellStyle38.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.URKEI.Style = CellStyle38
        Me.URKEI.TabIndex = 2
        '
        'LINE
        '
        Me.LINE.Location = New System.Drawing.Point(0, 0)
        Me.LINE.Name = "LINE"
        Me.LINE.ShowIndicator = False
        Me.LINE.Size = New System.Drawing.Size(34, 40)
        CellStyle39.BackColor = System.Drawing.Color.Transparent
        CellStyle39.Border = Border1
        CellStyle39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle39.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle39.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle39.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle39.TextAngle = 0.0!
        CellStyle39.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle39.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle39.TextIndent = 0
        CellStyle39.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.LINE.Style = CellStyle39
        Me.LINE.TabIndex = 0
        Me.LINE.ValueFormat = "%1%"
        '
        'NEWARIBIKI
        '
        Me.NEWARIBIKI.DataField = "NEWARIBIKI"
        Me.NEWARIBIKI.Location = New System.Drawing.Point(717, 20)
        Me.NEWARIBIKI.Name = "NEWARIBIKI"
        Me.NEWARIBIKI.Selectable = False
        Me.NEWARIBIKI.Size = New System.Drawing.Size(83, 20)
        CellStyle40.BackColor = System.Drawing.SystemColors.Window
        Border31.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border31.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border31.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        Border31.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.[Double], System.Drawing.Color.LightGray)
        CellStyle40.Border = Border31
        CellStyle40.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle40.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle40.ForeColor = System.Drawing.Color.Red
        CellStyle40.Format = "N0"
        CellStyle40.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle40.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.NoControl
        CellStyle40.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        CellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle40.TextAngle = 0.0!
        CellStyle40.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle40.TextIndent = 0
        CellStyle40.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.NEWARIBIKI.Style = CellStyle40
        Me.NEWARIBIKI.TabIndex = 3
        '
        'Template_Meisai
        '
        CellStyle41.BackgroundGradientEffect = New GrapeCity.Win.MultiRow.GradientEffect(New System.Drawing.Color() {System.Drawing.Color.LightCyan}, GrapeCity.Win.MultiRow.GradientStyle.Net, GrapeCity.Win.MultiRow.GradientDirection.Center)
        CellStyle41.GradientDirection = GrapeCity.Win.MultiRow.GradientDirection.Center
        CellStyle41.GradientStyle = GrapeCity.Win.MultiRow.GradientStyle.Net
        Me.AlternatingRowsDefaultCellStyle = CellStyle41
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Height = 84
        Me.Width = 800

    End Sub
    Friend WithEvents JAN As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents JAN_NM As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents BUMON As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents BUMON_NM As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TOKUBAI As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents D1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents D2 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents KOSU As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents DKIN As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents TAX_NM As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents URKIN1 As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents URKEI As GrapeCity.Win.MultiRow.TextBoxCell
    Friend WithEvents LINE As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell11 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell12 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell13 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell14 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell15 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell16 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell99 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents NEWARIBIKI As GrapeCity.Win.MultiRow.TextBoxCell
End Class
