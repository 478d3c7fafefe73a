<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class Template_Denp
    Inherits GrapeCity.Win.MultiRow.Template

    'テンプレートがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'コンポーネント デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャはコンポーネント デザイナーで必要です。
    'コンポーネント デザイナーを使用して変更してください。
    'コード エディターを使って変更しないでください。
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Border1 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle1 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border2 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle2 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border3 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle3 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border4 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle4 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border5 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle5 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border6 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle6 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border7 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle7 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border8 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle8 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border9 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle9 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border10 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle10 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border11 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle11 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border12 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle12 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border13 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle13 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border14 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle14 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border15 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle15 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border16 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle16 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border17 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle17 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border18 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle18 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border19 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle19 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border20 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle20 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border21 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle21 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border22 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle22 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border23 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle23 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border24 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle24 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border25 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle25 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border26 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle26 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border27 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle27 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border28 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle28 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border29 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle29 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border30 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle30 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border31 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle31 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border32 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle32 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border33 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle33 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border34 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle34 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border35 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle35 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border36 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle36 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border37 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle37 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle38 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border38 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle39 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border39 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle40 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border40 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle41 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border41 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle42 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border42 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle43 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border43 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle44 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle45 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border44 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle46 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border45 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle47 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim CellStyle48 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border46 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle49 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border47 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle50 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border48 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle51 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border49 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Dim CellStyle52 As GrapeCity.Win.MultiRow.CellStyle = New GrapeCity.Win.MultiRow.CellStyle()
        Dim Border50 As GrapeCity.Win.MultiRow.Border = New GrapeCity.Win.MultiRow.Border()
        Me.ColumnHeaderSection1 = New GrapeCity.Win.MultiRow.ColumnHeaderSection()
        Me.ColumnHeaderCell1 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell2 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell3 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell5 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell6 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell7 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell8 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell9 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell11 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell13 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell14 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell16 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell15 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell17 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell4 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell10 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell12 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell18 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell19 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell20 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell21 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell22 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.ColumnHeaderCell23 = New GrapeCity.Win.MultiRow.ColumnHeaderCell()
        Me.SHIAGE_DATE = New GrapeCity.Win.MultiRow.LabelCell()
        Me.RowHeaderCell1 = New GrapeCity.Win.MultiRow.RowHeaderCell()
        Me.DENP = New GrapeCity.Win.MultiRow.LabelCell()
        Me.REGNO = New GrapeCity.Win.MultiRow.LabelCell()
        Me.TOTAL_URKEI = New GrapeCity.Win.MultiRow.LabelCell()
        Me.KYAKU_NM = New GrapeCity.Win.MultiRow.LabelCell()
        Me.TEL = New GrapeCity.Win.MultiRow.LabelCell()
        Me.btnDisp = New GrapeCity.Win.MultiRow.ButtonCell()
        Me.SEISAN_DATE = New GrapeCity.Win.MultiRow.LabelCell()
        Me.SEISAN_DENP = New GrapeCity.Win.MultiRow.LabelCell()
        Me.SEISAN_REGNO = New GrapeCity.Win.MultiRow.LabelCell()
        Me.SEISAN_URKEI = New GrapeCity.Win.MultiRow.LabelCell()
        Me.Dummy = New GrapeCity.Win.MultiRow.LabelCell()
        Me.KYAKU = New GrapeCity.Win.MultiRow.LabelCell()
        Me.RECEIVED = New GrapeCity.Win.MultiRow.LabelCell()
        Me.BALANCE = New GrapeCity.Win.MultiRow.LabelCell()
        Me.SHIAGE_TIME = New GrapeCity.Win.MultiRow.LabelCell()
        Me.SEISAN_TIME = New GrapeCity.Win.MultiRow.LabelCell()
        Me.STATUS = New GrapeCity.Win.MultiRow.LabelCell()
        Me.MAEUKETYPE = New GrapeCity.Win.MultiRow.LabelCell()
        Me.MAEUKECD = New GrapeCity.Win.MultiRow.LabelCell()
        Me.MAEUKEDATE = New GrapeCity.Win.MultiRow.LabelCell()
        Me.MAEUKETIME = New GrapeCity.Win.MultiRow.LabelCell()
        Me.MAEUKERENBAN = New GrapeCity.Win.MultiRow.LabelCell()
        Me.TOTAL_KOSU = New GrapeCity.Win.MultiRow.LabelCell()
        Me.TANTO = New GrapeCity.Win.MultiRow.LabelCell()
        Me.SEISAN_TANTO = New GrapeCity.Win.MultiRow.LabelCell()
        Me.SEISAN_KOSU = New GrapeCity.Win.MultiRow.LabelCell()
        Me.S_DATE = New GrapeCity.Win.MultiRow.LabelCell()
        Border1.Outline = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        Me.Row.Border = Border1
        Me.Row.Cells.Add(Me.SHIAGE_DATE)
        Me.Row.Cells.Add(Me.btnDisp)
        Me.Row.Cells.Add(Me.RowHeaderCell1)
        Me.Row.Cells.Add(Me.DENP)
        Me.Row.Cells.Add(Me.REGNO)
        Me.Row.Cells.Add(Me.TOTAL_URKEI)
        Me.Row.Cells.Add(Me.TEL)
        Me.Row.Cells.Add(Me.SEISAN_DATE)
        Me.Row.Cells.Add(Me.SEISAN_DENP)
        Me.Row.Cells.Add(Me.SEISAN_REGNO)
        Me.Row.Cells.Add(Me.SEISAN_URKEI)
        Me.Row.Cells.Add(Me.Dummy)
        Me.Row.Cells.Add(Me.RECEIVED)
        Me.Row.Cells.Add(Me.BALANCE)
        Me.Row.Cells.Add(Me.SHIAGE_TIME)
        Me.Row.Cells.Add(Me.SEISAN_TIME)
        Me.Row.Cells.Add(Me.STATUS)
        Me.Row.Cells.Add(Me.MAEUKETYPE)
        Me.Row.Cells.Add(Me.MAEUKECD)
        Me.Row.Cells.Add(Me.MAEUKEDATE)
        Me.Row.Cells.Add(Me.MAEUKETIME)
        Me.Row.Cells.Add(Me.MAEUKERENBAN)
        Me.Row.Cells.Add(Me.TOTAL_KOSU)
        Me.Row.Cells.Add(Me.TANTO)
        Me.Row.Cells.Add(Me.SEISAN_TANTO)
        Me.Row.Cells.Add(Me.KYAKU)
        Me.Row.Cells.Add(Me.KYAKU_NM)
        Me.Row.Cells.Add(Me.SEISAN_KOSU)
        Me.Row.Cells.Add(Me.S_DATE)
        Me.Row.Height = 40
        Me.Row.Width = 982
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell1)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell2)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell3)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell5)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell6)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell7)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell8)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell9)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell11)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell13)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell14)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell16)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell15)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell17)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell4)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell10)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell12)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell18)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell19)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell20)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell21)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell22)
        Me.ColumnHeaderSection1.Cells.Add(Me.ColumnHeaderCell23)
        Me.ColumnHeaderSection1.Height = 45
        Me.ColumnHeaderSection1.Name = "ColumnHeaderSection1"
        Me.ColumnHeaderSection1.Width = 982
        '
        'ColumnHeaderCell1
        '
        Me.ColumnHeaderCell1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell1.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell1.Location = New System.Drawing.Point(360, 0)
        Me.ColumnHeaderCell1.Name = "ColumnHeaderCell1"
        Me.ColumnHeaderCell1.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell1.Size = New System.Drawing.Size(67, 24)
        CellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle1.Border = Border2
        CellStyle1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle1.ForeColor = System.Drawing.SystemColors.Info
        CellStyle1.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle1.TextAngle = 0!
        CellStyle1.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle1.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle1.TextIndent = 0
        CellStyle1.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell1.Style = CellStyle1
        Me.ColumnHeaderCell1.TabIndex = 0
        Me.ColumnHeaderCell1.Value = "仕上日"
        '
        'ColumnHeaderCell2
        '
        Me.ColumnHeaderCell2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell2.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell2.Location = New System.Drawing.Point(533, 0)
        Me.ColumnHeaderCell2.Name = "ColumnHeaderCell2"
        Me.ColumnHeaderCell2.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell2.Size = New System.Drawing.Size(54, 24)
        CellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle2.Border = Border3
        CellStyle2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle2.ForeColor = System.Drawing.SystemColors.Info
        CellStyle2.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle2.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle2.TextAngle = 0!
        CellStyle2.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle2.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.TextAboveImage
        CellStyle2.TextIndent = 0
        CellStyle2.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell2.Style = CellStyle2
        Me.ColumnHeaderCell2.TabIndex = 0
        Me.ColumnHeaderCell2.Value = "伝票番号"
        '
        'ColumnHeaderCell3
        '
        Me.ColumnHeaderCell3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell3.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell3.Location = New System.Drawing.Point(484, 0)
        Me.ColumnHeaderCell3.Name = "ColumnHeaderCell3"
        Me.ColumnHeaderCell3.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell3.Size = New System.Drawing.Size(49, 24)
        CellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle3.Border = Border4
        CellStyle3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle3.ForeColor = System.Drawing.SystemColors.Info
        CellStyle3.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle3.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle3.TextAngle = 0!
        CellStyle3.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle3.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle3.TextIndent = 0
        CellStyle3.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell3.Style = CellStyle3
        Me.ColumnHeaderCell3.TabIndex = 0
        Me.ColumnHeaderCell3.Value = "レジ番号"
        '
        'ColumnHeaderCell5
        '
        Me.ColumnHeaderCell5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell5.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell5.Location = New System.Drawing.Point(666, 0)
        Me.ColumnHeaderCell5.Name = "ColumnHeaderCell5"
        Me.ColumnHeaderCell5.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell5.Size = New System.Drawing.Size(80, 24)
        CellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle4.Border = Border5
        CellStyle4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle4.ForeColor = System.Drawing.SystemColors.Info
        CellStyle4.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle4.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle4.TextAngle = 0!
        CellStyle4.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle4.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle4.TextIndent = 0
        CellStyle4.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell5.Style = CellStyle4
        Me.ColumnHeaderCell5.TabIndex = 0
        Me.ColumnHeaderCell5.Value = "合計金額"
        '
        'ColumnHeaderCell6
        '
        Me.ColumnHeaderCell6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell6.Location = New System.Drawing.Point(305, 0)
        Me.ColumnHeaderCell6.Name = "ColumnHeaderCell6"
        Me.ColumnHeaderCell6.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell6.Size = New System.Drawing.Size(55, 45)
        CellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle5.Border = Border6
        CellStyle5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle5.ForeColor = System.Drawing.SystemColors.Info
        CellStyle5.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle5.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle5.TextAngle = 0!
        CellStyle5.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle5.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle5.TextIndent = 0
        CellStyle5.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell6.Style = CellStyle5
        Me.ColumnHeaderCell6.TabIndex = 0
        Me.ColumnHeaderCell6.Value = "ステータス"
        '
        'ColumnHeaderCell7
        '
        Me.ColumnHeaderCell7.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell7.Location = New System.Drawing.Point(360, 24)
        Me.ColumnHeaderCell7.Name = "ColumnHeaderCell7"
        Me.ColumnHeaderCell7.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell7.Size = New System.Drawing.Size(67, 22)
        CellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle6.Border = Border7
        CellStyle6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle6.ForeColor = System.Drawing.SystemColors.Info
        CellStyle6.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle6.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle6.TextAngle = 0!
        CellStyle6.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle6.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle6.TextIndent = 0
        CellStyle6.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell7.Style = CellStyle6
        Me.ColumnHeaderCell7.TabIndex = 0
        Me.ColumnHeaderCell7.Value = "お渡日"
        '
        'ColumnHeaderCell8
        '
        Me.ColumnHeaderCell8.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell8.Location = New System.Drawing.Point(533, 24)
        Me.ColumnHeaderCell8.Name = "ColumnHeaderCell8"
        Me.ColumnHeaderCell8.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell8.Size = New System.Drawing.Size(54, 23)
        CellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle7.Border = Border8
        CellStyle7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle7.ForeColor = System.Drawing.SystemColors.Info
        CellStyle7.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle7.TextAngle = 0!
        CellStyle7.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle7.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle7.TextIndent = 0
        CellStyle7.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell8.Style = CellStyle7
        Me.ColumnHeaderCell8.TabIndex = 0
        Me.ColumnHeaderCell8.Value = "伝票番号"
        '
        'ColumnHeaderCell9
        '
        Me.ColumnHeaderCell9.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell9.Location = New System.Drawing.Point(484, 24)
        Me.ColumnHeaderCell9.Name = "ColumnHeaderCell9"
        Me.ColumnHeaderCell9.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell9.Size = New System.Drawing.Size(49, 23)
        CellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle8.Border = Border9
        CellStyle8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle8.ForeColor = System.Drawing.SystemColors.Info
        CellStyle8.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle8.TextAngle = 0!
        CellStyle8.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle8.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle8.TextIndent = 0
        CellStyle8.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell9.Style = CellStyle8
        Me.ColumnHeaderCell9.TabIndex = 0
        Me.ColumnHeaderCell9.Value = "レジ番号"
        '
        'ColumnHeaderCell11
        '
        Me.ColumnHeaderCell11.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell11.Location = New System.Drawing.Point(666, 24)
        Me.ColumnHeaderCell11.Name = "ColumnHeaderCell11"
        Me.ColumnHeaderCell11.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell11.Size = New System.Drawing.Size(80, 23)
        CellStyle9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle9.Border = Border10
        CellStyle9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle9.ForeColor = System.Drawing.SystemColors.Info
        CellStyle9.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle9.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle9.TextAngle = 0!
        CellStyle9.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle9.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle9.TextIndent = 0
        CellStyle9.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell11.Style = CellStyle9
        Me.ColumnHeaderCell11.TabIndex = 0
        Me.ColumnHeaderCell11.Value = "精算金額"
        '
        'ColumnHeaderCell13
        '
        Me.ColumnHeaderCell13.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell13.Location = New System.Drawing.Point(0, 0)
        Me.ColumnHeaderCell13.Name = "ColumnHeaderCell13"
        Me.ColumnHeaderCell13.ResizeMode = GrapeCity.Win.MultiRow.ResizeMode.Disabled
        Me.ColumnHeaderCell13.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.Row
        Me.ColumnHeaderCell13.Size = New System.Drawing.Size(34, 45)
        CellStyle10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Border11.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.Black)
        CellStyle10.Border = Border11
        CellStyle10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle10.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle10.TextAngle = 0!
        CellStyle10.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle10.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle10.TextIndent = 0
        CellStyle10.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell13.Style = CellStyle10
        Me.ColumnHeaderCell13.TabIndex = 0
        '
        'ColumnHeaderCell14
        '
        Me.ColumnHeaderCell14.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell14.Location = New System.Drawing.Point(746, 0)
        Me.ColumnHeaderCell14.Name = "ColumnHeaderCell14"
        Me.ColumnHeaderCell14.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell14.Size = New System.Drawing.Size(187, 24)
        CellStyle11.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle11.Border = Border12
        CellStyle11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle11.ForeColor = System.Drawing.SystemColors.Info
        CellStyle11.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle11.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle11.TextAngle = 0!
        CellStyle11.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle11.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle11.TextIndent = 0
        CellStyle11.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell14.Style = CellStyle11
        Me.ColumnHeaderCell14.TabIndex = 1
        Me.ColumnHeaderCell14.Value = "氏名"
        '
        'ColumnHeaderCell16
        '
        Me.ColumnHeaderCell16.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell16.Location = New System.Drawing.Point(933, 0)
        Me.ColumnHeaderCell16.Name = "ColumnHeaderCell16"
        Me.ColumnHeaderCell16.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell16.Size = New System.Drawing.Size(49, 45)
        CellStyle12.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle12.Border = Border13
        CellStyle12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle12.ForeColor = System.Drawing.SystemColors.Info
        CellStyle12.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle12.TextAngle = 0!
        CellStyle12.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle12.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle12.TextIndent = 0
        CellStyle12.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell16.Style = CellStyle12
        Me.ColumnHeaderCell16.TabIndex = 3
        Me.ColumnHeaderCell16.Value = "明細"
        '
        'ColumnHeaderCell15
        '
        Me.ColumnHeaderCell15.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell15.Location = New System.Drawing.Point(746, 24)
        Me.ColumnHeaderCell15.Name = "ColumnHeaderCell15"
        Me.ColumnHeaderCell15.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell15.Size = New System.Drawing.Size(96, 21)
        CellStyle13.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle13.Border = Border14
        CellStyle13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle13.ForeColor = System.Drawing.SystemColors.Info
        CellStyle13.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle13.TextAngle = 0!
        CellStyle13.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle13.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle13.TextIndent = 0
        CellStyle13.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell15.Style = CellStyle13
        Me.ColumnHeaderCell15.TabIndex = 4
        Me.ColumnHeaderCell15.Value = "電話番号"
        '
        'ColumnHeaderCell17
        '
        Me.ColumnHeaderCell17.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell17.Location = New System.Drawing.Point(842, 24)
        Me.ColumnHeaderCell17.Name = "ColumnHeaderCell17"
        Me.ColumnHeaderCell17.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell17.Size = New System.Drawing.Size(91, 21)
        CellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle14.Border = Border15
        CellStyle14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle14.ForeColor = System.Drawing.SystemColors.Info
        CellStyle14.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle14.TextAngle = 0!
        CellStyle14.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle14.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle14.TextIndent = 0
        CellStyle14.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell17.Style = CellStyle14
        Me.ColumnHeaderCell17.TabIndex = 5
        Me.ColumnHeaderCell17.Value = "顧客番号"
        '
        'ColumnHeaderCell4
        '
        Me.ColumnHeaderCell4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell4.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell4.Location = New System.Drawing.Point(587, 0)
        Me.ColumnHeaderCell4.Name = "ColumnHeaderCell4"
        Me.ColumnHeaderCell4.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell4.Size = New System.Drawing.Size(79, 24)
        CellStyle15.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle15.Border = Border16
        CellStyle15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle15.ForeColor = System.Drawing.SystemColors.Info
        CellStyle15.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle15.TextAngle = 0!
        CellStyle15.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle15.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle15.TextIndent = 0
        CellStyle15.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell4.Style = CellStyle15
        Me.ColumnHeaderCell4.TabIndex = 6
        Me.ColumnHeaderCell4.Value = "前受金"
        '
        'ColumnHeaderCell10
        '
        Me.ColumnHeaderCell10.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell10.Location = New System.Drawing.Point(587, 24)
        Me.ColumnHeaderCell10.Name = "ColumnHeaderCell10"
        Me.ColumnHeaderCell10.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell10.Size = New System.Drawing.Size(79, 22)
        CellStyle16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle16.Border = Border17
        CellStyle16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle16.ForeColor = System.Drawing.SystemColors.Info
        CellStyle16.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle16.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle16.TextAngle = 0!
        CellStyle16.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle16.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle16.TextIndent = 0
        CellStyle16.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell10.Style = CellStyle16
        Me.ColumnHeaderCell10.TabIndex = 7
        Me.ColumnHeaderCell10.Value = "残金"
        '
        'ColumnHeaderCell12
        '
        Me.ColumnHeaderCell12.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell12.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell12.Location = New System.Drawing.Point(427, 0)
        Me.ColumnHeaderCell12.Name = "ColumnHeaderCell12"
        Me.ColumnHeaderCell12.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell12.Size = New System.Drawing.Size(57, 24)
        CellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle17.Border = Border18
        CellStyle17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle17.ForeColor = System.Drawing.SystemColors.Info
        CellStyle17.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle17.TextAngle = 0!
        CellStyle17.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle17.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle17.TextIndent = 0
        CellStyle17.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell12.Style = CellStyle17
        Me.ColumnHeaderCell12.TabIndex = 8
        Me.ColumnHeaderCell12.Value = "仕上時間"
        '
        'ColumnHeaderCell18
        '
        Me.ColumnHeaderCell18.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell18.Location = New System.Drawing.Point(427, 24)
        Me.ColumnHeaderCell18.Name = "ColumnHeaderCell18"
        Me.ColumnHeaderCell18.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell18.Size = New System.Drawing.Size(57, 24)
        CellStyle18.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle18.Border = Border19
        CellStyle18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle18.ForeColor = System.Drawing.SystemColors.Info
        CellStyle18.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle18.TextAngle = 0!
        CellStyle18.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle18.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle18.TextIndent = 0
        CellStyle18.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell18.Style = CellStyle18
        Me.ColumnHeaderCell18.TabIndex = 9
        Me.ColumnHeaderCell18.Value = "精算時間"
        '
        'ColumnHeaderCell19
        '
        Me.ColumnHeaderCell19.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell19.Location = New System.Drawing.Point(34, -2)
        Me.ColumnHeaderCell19.Name = "ColumnHeaderCell19"
        Me.ColumnHeaderCell19.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell19.Size = New System.Drawing.Size(82, 47)
        CellStyle19.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle19.Border = Border20
        CellStyle19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle19.ForeColor = System.Drawing.SystemColors.Info
        CellStyle19.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle19.TextAngle = 0!
        CellStyle19.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle19.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle19.TextIndent = 0
        CellStyle19.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell19.Style = CellStyle19
        Me.ColumnHeaderCell19.TabIndex = 10
        Me.ColumnHeaderCell19.Value = "前受種別"
        '
        'ColumnHeaderCell20
        '
        Me.ColumnHeaderCell20.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell20.Location = New System.Drawing.Point(116, 21)
        Me.ColumnHeaderCell20.Name = "ColumnHeaderCell20"
        Me.ColumnHeaderCell20.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell20.Size = New System.Drawing.Size(189, 24)
        CellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle20.Border = Border21
        CellStyle20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle20.ForeColor = System.Drawing.SystemColors.Info
        CellStyle20.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle20.TextAngle = 0!
        CellStyle20.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle20.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle20.TextIndent = 0
        CellStyle20.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell20.Style = CellStyle20
        Me.ColumnHeaderCell20.TabIndex = 11
        Me.ColumnHeaderCell20.Value = "前受番号"
        '
        'ColumnHeaderCell21
        '
        Me.ColumnHeaderCell21.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell21.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell21.Location = New System.Drawing.Point(116, 0)
        Me.ColumnHeaderCell21.Name = "ColumnHeaderCell21"
        Me.ColumnHeaderCell21.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell21.Size = New System.Drawing.Size(70, 21)
        CellStyle21.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle21.Border = Border22
        CellStyle21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle21.ForeColor = System.Drawing.SystemColors.Info
        CellStyle21.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle21.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle21.TextAngle = 0!
        CellStyle21.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle21.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle21.TextIndent = 0
        CellStyle21.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell21.Style = CellStyle21
        Me.ColumnHeaderCell21.TabIndex = 12
        Me.ColumnHeaderCell21.Value = "受付日"
        '
        'ColumnHeaderCell22
        '
        Me.ColumnHeaderCell22.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell22.HoverDirection = GrapeCity.Win.MultiRow.HoverDirection.None
        Me.ColumnHeaderCell22.Location = New System.Drawing.Point(186, 0)
        Me.ColumnHeaderCell22.Name = "ColumnHeaderCell22"
        Me.ColumnHeaderCell22.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell22.Size = New System.Drawing.Size(54, 21)
        CellStyle22.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle22.Border = Border23
        CellStyle22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle22.ForeColor = System.Drawing.SystemColors.Info
        CellStyle22.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle22.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle22.TextAngle = 0!
        CellStyle22.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle22.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle22.TextIndent = 0
        CellStyle22.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell22.Style = CellStyle22
        Me.ColumnHeaderCell22.TabIndex = 13
        Me.ColumnHeaderCell22.Value = "受付時間"
        '
        'ColumnHeaderCell23
        '
        Me.ColumnHeaderCell23.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ColumnHeaderCell23.Location = New System.Drawing.Point(240, 0)
        Me.ColumnHeaderCell23.Name = "ColumnHeaderCell23"
        Me.ColumnHeaderCell23.SelectionMode = GrapeCity.Win.MultiRow.MultiRowSelectionMode.CellOrMergedCell
        Me.ColumnHeaderCell23.Size = New System.Drawing.Size(65, 21)
        CellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        CellStyle23.Border = Border24
        CellStyle23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!)
        CellStyle23.ForeColor = System.Drawing.SystemColors.Info
        CellStyle23.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle23.TextAngle = 0!
        CellStyle23.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle23.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle23.TextIndent = 0
        CellStyle23.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.ColumnHeaderCell23.Style = CellStyle23
        Me.ColumnHeaderCell23.TabIndex = 14
        Me.ColumnHeaderCell23.Value = "受付番号"
        '
        'SHIAGE_DATE
        '
        Me.SHIAGE_DATE.Location = New System.Drawing.Point(359, 0)
        Me.SHIAGE_DATE.Name = "SHIAGE_DATE"
        Me.SHIAGE_DATE.Selectable = False
        Me.SHIAGE_DATE.Size = New System.Drawing.Size(68, 20)
        CellStyle24.BackColor = System.Drawing.SystemColors.Window
        Border25.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border25.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border25.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle24.Border = Border25
        CellStyle24.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle24.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle24.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle24.Format = ""
        CellStyle24.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle24.NullValue = "0"
        CellStyle24.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle24.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle24.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle24.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SHIAGE_DATE.Style = CellStyle24
        Me.SHIAGE_DATE.TabIndex = 0
        Me.SHIAGE_DATE.Value = ""
        '
        'RowHeaderCell1
        '
        Me.RowHeaderCell1.Location = New System.Drawing.Point(0, 0)
        Me.RowHeaderCell1.Name = "RowHeaderCell1"
        Me.RowHeaderCell1.ShowIndicator = False
        Me.RowHeaderCell1.Size = New System.Drawing.Size(34, 40)
        CellStyle25.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        CellStyle25.Border = Border26
        CellStyle25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle25.ForeColor = System.Drawing.SystemColors.ControlText
        CellStyle25.ImageAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle25.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle25.TextAngle = 0!
        CellStyle25.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle25.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle25.TextIndent = 0
        CellStyle25.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.RowHeaderCell1.Style = CellStyle25
        Me.RowHeaderCell1.TabIndex = 0
        Me.RowHeaderCell1.ValueFormat = "%1%"
        '
        'DENP
        '
        Me.DENP.Location = New System.Drawing.Point(532, -1)
        Me.DENP.Name = "DENP"
        Me.DENP.Selectable = False
        Me.DENP.Size = New System.Drawing.Size(54, 20)
        CellStyle26.BackColor = System.Drawing.SystemColors.Window
        Border27.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border27.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border27.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle26.Border = Border27
        CellStyle26.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle26.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle26.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle26.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle26.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle26.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle26.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle26.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.DENP.Style = CellStyle26
        Me.DENP.TabIndex = 8
        Me.DENP.Value = ""
        '
        'REGNO
        '
        Me.REGNO.Location = New System.Drawing.Point(484, -1)
        Me.REGNO.Name = "REGNO"
        Me.REGNO.Selectable = False
        Me.REGNO.Size = New System.Drawing.Size(48, 20)
        CellStyle27.BackColor = System.Drawing.SystemColors.Window
        Border28.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border28.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border28.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border28.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle27.Border = Border28
        CellStyle27.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle27.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle27.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle27.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle27.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle27.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle27.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.REGNO.Style = CellStyle27
        Me.REGNO.TabIndex = 9
        Me.REGNO.Value = ""
        '
        'TOTAL_URKEI
        '
        Me.TOTAL_URKEI.Location = New System.Drawing.Point(666, 0)
        Me.TOTAL_URKEI.Name = "TOTAL_URKEI"
        Me.TOTAL_URKEI.Selectable = False
        Me.TOTAL_URKEI.Size = New System.Drawing.Size(80, 20)
        CellStyle28.BackColor = System.Drawing.SystemColors.Window
        Border29.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border29.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border29.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle28.Border = Border29
        CellStyle28.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle28.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        CellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle28.Format = "N0"
        CellStyle28.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle28.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle28.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle28.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle28.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TOTAL_URKEI.Style = CellStyle28
        Me.TOTAL_URKEI.TabIndex = 11
        Me.TOTAL_URKEI.Value = ""
        '
        'KYAKU_NM
        '
        Me.KYAKU_NM.Location = New System.Drawing.Point(746, 0)
        Me.KYAKU_NM.Name = "KYAKU_NM"
        Me.KYAKU_NM.Selectable = False
        Me.KYAKU_NM.Size = New System.Drawing.Size(187, 20)
        CellStyle29.BackColor = System.Drawing.SystemColors.Window
        Border30.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border30.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border30.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border30.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle29.Border = Border30
        CellStyle29.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle29.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        CellStyle29.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle29.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle29.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle29.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle29.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle29.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle29.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.KYAKU_NM.Style = CellStyle29
        Me.KYAKU_NM.TabIndex = 12
        Me.KYAKU_NM.Value = ""
        '
        'TEL
        '
        Me.TEL.Location = New System.Drawing.Point(746, 19)
        Me.TEL.Name = "TEL"
        Me.TEL.Selectable = False
        Me.TEL.Size = New System.Drawing.Size(96, 20)
        CellStyle30.BackColor = System.Drawing.SystemColors.Window
        Border31.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border31.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border31.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border31.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle30.Border = Border31
        CellStyle30.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle30.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        CellStyle30.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle30.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle30.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle30.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle30.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle30.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TEL.Style = CellStyle30
        Me.TEL.TabIndex = 13
        Me.TEL.Value = ""
        '
        'btnDisp
        '
        Me.btnDisp.Location = New System.Drawing.Point(932, -1)
        Me.btnDisp.Name = "btnDisp"
        Me.btnDisp.ReadOnly = False
        Me.btnDisp.Size = New System.Drawing.Size(49, 40)
        CellStyle31.BackColor = System.Drawing.SystemColors.Window
        Border32.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border32.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border32.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle31.Border = Border32
        CellStyle31.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle31.EditingForeColor = System.Drawing.Color.Blue
        CellStyle31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle31.ForeColor = System.Drawing.Color.Blue
        CellStyle31.ImeMode = System.Windows.Forms.ImeMode.NoControl
        CellStyle31.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle31.SelectionForeColor = System.Drawing.Color.Blue
        CellStyle31.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle31.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle31.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.btnDisp.Style = CellStyle31
        Me.btnDisp.TabIndex = 6
        Me.btnDisp.TabStop = False
        Me.btnDisp.Value = "表示"
        '
        'SEISAN_DATE
        '
        Me.SEISAN_DATE.Location = New System.Drawing.Point(359, 20)
        Me.SEISAN_DATE.Name = "SEISAN_DATE"
        Me.SEISAN_DATE.Selectable = False
        Me.SEISAN_DATE.Size = New System.Drawing.Size(68, 20)
        CellStyle32.BackColor = System.Drawing.SystemColors.Window
        Border33.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border33.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border33.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle32.Border = Border33
        CellStyle32.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle32.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle32.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle32.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle32.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle32.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle32.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SEISAN_DATE.Style = CellStyle32
        Me.SEISAN_DATE.TabIndex = 14
        Me.SEISAN_DATE.Value = ""
        '
        'SEISAN_DENP
        '
        Me.SEISAN_DENP.Location = New System.Drawing.Point(532, 19)
        Me.SEISAN_DENP.Name = "SEISAN_DENP"
        Me.SEISAN_DENP.Selectable = False
        Me.SEISAN_DENP.Size = New System.Drawing.Size(54, 20)
        CellStyle33.BackColor = System.Drawing.SystemColors.Window
        Border34.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border34.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border34.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle33.Border = Border34
        CellStyle33.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle33.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle33.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle33.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle33.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle33.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle33.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle33.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SEISAN_DENP.Style = CellStyle33
        Me.SEISAN_DENP.TabIndex = 15
        Me.SEISAN_DENP.Value = ""
        '
        'SEISAN_REGNO
        '
        Me.SEISAN_REGNO.Location = New System.Drawing.Point(484, 19)
        Me.SEISAN_REGNO.Name = "SEISAN_REGNO"
        Me.SEISAN_REGNO.Selectable = False
        Me.SEISAN_REGNO.Size = New System.Drawing.Size(48, 20)
        CellStyle34.BackColor = System.Drawing.SystemColors.Window
        Border35.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border35.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border35.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border35.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle34.Border = Border35
        CellStyle34.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle34.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle34.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle34.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle34.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle34.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle34.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SEISAN_REGNO.Style = CellStyle34
        Me.SEISAN_REGNO.TabIndex = 16
        Me.SEISAN_REGNO.Value = ""
        '
        'SEISAN_URKEI
        '
        Me.SEISAN_URKEI.Location = New System.Drawing.Point(666, 20)
        Me.SEISAN_URKEI.Name = "SEISAN_URKEI"
        Me.SEISAN_URKEI.Selectable = False
        Me.SEISAN_URKEI.Size = New System.Drawing.Size(80, 20)
        CellStyle35.BackColor = System.Drawing.SystemColors.Window
        Border36.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border36.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border36.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border36.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle35.Border = Border36
        CellStyle35.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle35.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        CellStyle35.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle35.Format = "N0"
        CellStyle35.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle35.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle35.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle35.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle35.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SEISAN_URKEI.Style = CellStyle35
        Me.SEISAN_URKEI.TabIndex = 18
        Me.SEISAN_URKEI.Value = ""
        '
        'Dummy
        '
        Me.Dummy.Location = New System.Drawing.Point(788, 0)
        Me.Dummy.Name = "Dummy"
        Me.Dummy.Selectable = False
        Me.Dummy.Size = New System.Drawing.Size(119, 20)
        CellStyle36.BackColor = System.Drawing.SystemColors.Window
        Border37.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border37.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border37.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border37.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle36.Border = Border37
        CellStyle36.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle36.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle36.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle36.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle36.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle36.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle36.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle36.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.Dummy.Style = CellStyle36
        Me.Dummy.TabIndex = 20
        Me.Dummy.Value = ""
        '
        'KYAKU
        '
        Me.KYAKU.Location = New System.Drawing.Point(842, 19)
        Me.KYAKU.Name = "KYAKU"
        Me.KYAKU.Selectable = False
        Me.KYAKU.Size = New System.Drawing.Size(91, 20)
        CellStyle37.BackColor = System.Drawing.SystemColors.Window
        CellStyle37.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        CellStyle37.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.KYAKU.Style = CellStyle37
        Me.KYAKU.TabIndex = 21
        Me.KYAKU.Value = ""
        '
        'RECEIVED
        '
        Me.RECEIVED.Location = New System.Drawing.Point(586, -1)
        Me.RECEIVED.Name = "RECEIVED"
        Me.RECEIVED.Selectable = False
        Me.RECEIVED.Size = New System.Drawing.Size(78, 20)
        CellStyle38.BackColor = System.Drawing.SystemColors.Window
        Border38.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border38.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border38.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle38.Border = Border38
        CellStyle38.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle38.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        CellStyle38.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle38.Format = "N0"
        CellStyle38.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle38.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle38.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle38.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle38.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.RECEIVED.Style = CellStyle38
        Me.RECEIVED.TabIndex = 22
        Me.RECEIVED.Value = ""
        '
        'BALANCE
        '
        Me.BALANCE.Location = New System.Drawing.Point(586, 19)
        Me.BALANCE.Name = "BALANCE"
        Me.BALANCE.Selectable = False
        Me.BALANCE.Size = New System.Drawing.Size(78, 20)
        CellStyle39.BackColor = System.Drawing.SystemColors.Window
        Border39.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border39.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border39.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle39.Border = Border39
        CellStyle39.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle39.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.5!)
        CellStyle39.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle39.Format = "N0"
        CellStyle39.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle39.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle39.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle39.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle39.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.BALANCE.Style = CellStyle39
        Me.BALANCE.TabIndex = 23
        Me.BALANCE.Value = ""
        '
        'SHIAGE_TIME
        '
        Me.SHIAGE_TIME.Location = New System.Drawing.Point(427, 0)
        Me.SHIAGE_TIME.Name = "SHIAGE_TIME"
        Me.SHIAGE_TIME.Selectable = False
        Me.SHIAGE_TIME.Size = New System.Drawing.Size(57, 20)
        CellStyle40.BackColor = System.Drawing.SystemColors.Window
        Border40.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border40.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border40.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border40.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle40.Border = Border40
        CellStyle40.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle40.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        CellStyle40.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle40.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle40.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle40.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle40.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle40.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SHIAGE_TIME.Style = CellStyle40
        Me.SHIAGE_TIME.TabIndex = 24
        Me.SHIAGE_TIME.Value = ""
        '
        'SEISAN_TIME
        '
        Me.SEISAN_TIME.Location = New System.Drawing.Point(427, 20)
        Me.SEISAN_TIME.Name = "SEISAN_TIME"
        Me.SEISAN_TIME.Selectable = False
        Me.SEISAN_TIME.Size = New System.Drawing.Size(57, 20)
        CellStyle41.BackColor = System.Drawing.SystemColors.Window
        Border41.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border41.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border41.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border41.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle41.Border = Border41
        CellStyle41.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle41.Font = New System.Drawing.Font("ＭＳ ゴシック", 7.25!)
        CellStyle41.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle41.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle41.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle41.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle41.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle41.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SEISAN_TIME.Style = CellStyle41
        Me.SEISAN_TIME.TabIndex = 25
        Me.SEISAN_TIME.Value = ""
        '
        'STATUS
        '
        Me.STATUS.Location = New System.Drawing.Point(304, 0)
        Me.STATUS.Name = "STATUS"
        Me.STATUS.Selectable = False
        Me.STATUS.Size = New System.Drawing.Size(55, 40)
        CellStyle42.BackColor = System.Drawing.SystemColors.Window
        Border42.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border42.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border42.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border42.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle42.Border = Border42
        CellStyle42.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle42.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        CellStyle42.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle42.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle42.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle42.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle42.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle42.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.STATUS.Style = CellStyle42
        Me.STATUS.TabIndex = 26
        Me.STATUS.Value = "ｷｬﾝｾﾙ"
        '
        'MAEUKETYPE
        '
        Me.MAEUKETYPE.Location = New System.Drawing.Point(34, 0)
        Me.MAEUKETYPE.Name = "MAEUKETYPE"
        Me.MAEUKETYPE.Selectable = False
        Me.MAEUKETYPE.Size = New System.Drawing.Size(82, 40)
        CellStyle43.BackColor = System.Drawing.SystemColors.Window
        Border43.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border43.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border43.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle43.Border = Border43
        CellStyle43.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle43.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle43.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle43.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle43.Multiline = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        CellStyle43.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle43.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle43.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle43.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.MAEUKETYPE.Style = CellStyle43
        Me.MAEUKETYPE.TabIndex = 27
        Me.MAEUKETYPE.Value = "証明写真"
        '
        'MAEUKECD
        '
        Me.MAEUKECD.Location = New System.Drawing.Point(116, 20)
        Me.MAEUKECD.Name = "MAEUKECD"
        Me.MAEUKECD.Selectable = False
        Me.MAEUKECD.Size = New System.Drawing.Size(188, 20)
        CellStyle44.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        CellStyle44.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.MAEUKECD.Style = CellStyle44
        Me.MAEUKECD.TabIndex = 28
        Me.MAEUKECD.Value = ""
        '
        'MAEUKEDATE
        '
        Me.MAEUKEDATE.Location = New System.Drawing.Point(116, -1)
        Me.MAEUKEDATE.Name = "MAEUKEDATE"
        Me.MAEUKEDATE.Selectable = False
        Me.MAEUKEDATE.Size = New System.Drawing.Size(70, 21)
        CellStyle45.BackColor = System.Drawing.SystemColors.Window
        Border44.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border44.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border44.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle45.Border = Border44
        CellStyle45.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle45.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle45.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle45.Format = ""
        CellStyle45.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle45.NullValue = "0"
        CellStyle45.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle45.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle45.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle45.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.MAEUKEDATE.Style = CellStyle45
        Me.MAEUKEDATE.TabIndex = 29
        Me.MAEUKEDATE.Value = ""
        '
        'MAEUKETIME
        '
        Me.MAEUKETIME.Location = New System.Drawing.Point(186, 0)
        Me.MAEUKETIME.Name = "MAEUKETIME"
        Me.MAEUKETIME.Selectable = False
        Me.MAEUKETIME.Size = New System.Drawing.Size(54, 20)
        CellStyle46.BackColor = System.Drawing.SystemColors.Window
        Border45.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border45.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border45.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle46.Border = Border45
        CellStyle46.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle46.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle46.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle46.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle46.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle46.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle46.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.MAEUKETIME.Style = CellStyle46
        Me.MAEUKETIME.TabIndex = 30
        Me.MAEUKETIME.Value = ""
        '
        'MAEUKERENBAN
        '
        Me.MAEUKERENBAN.Location = New System.Drawing.Point(240, 0)
        Me.MAEUKERENBAN.Name = "MAEUKERENBAN"
        Me.MAEUKERENBAN.Selectable = False
        Me.MAEUKERENBAN.Size = New System.Drawing.Size(64, 20)
        CellStyle47.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        CellStyle47.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        Me.MAEUKERENBAN.Style = CellStyle47
        Me.MAEUKERENBAN.TabIndex = 31
        Me.MAEUKERENBAN.Value = ""
        '
        'TOTAL_KOSU
        '
        Me.TOTAL_KOSU.Enabled = False
        Me.TOTAL_KOSU.Location = New System.Drawing.Point(421, 69)
        Me.TOTAL_KOSU.Name = "TOTAL_KOSU"
        Me.TOTAL_KOSU.Selectable = False
        Me.TOTAL_KOSU.Size = New System.Drawing.Size(69, 20)
        CellStyle48.BackColor = System.Drawing.SystemColors.Window
        Border46.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border46.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border46.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle48.Border = Border46
        CellStyle48.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle48.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle48.Format = "N0"
        CellStyle48.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle48.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle48.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle48.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle48.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.TOTAL_KOSU.Style = CellStyle48
        Me.TOTAL_KOSU.TabIndex = 34
        Me.TOTAL_KOSU.Value = ""
        Me.TOTAL_KOSU.Visible = False
        '
        'TANTO
        '
        Me.TANTO.Enabled = False
        Me.TANTO.Location = New System.Drawing.Point(492, 69)
        Me.TANTO.Name = "TANTO"
        Me.TANTO.Selectable = False
        Me.TANTO.Size = New System.Drawing.Size(104, 20)
        CellStyle49.BackColor = System.Drawing.SystemColors.Window
        Border47.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border47.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border47.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border47.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle49.Border = Border47
        CellStyle49.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle49.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        CellStyle49.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle49.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle49.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle49.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle49.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle49.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.TANTO.Style = CellStyle49
        Me.TANTO.TabIndex = 36
        Me.TANTO.Value = ""
        Me.TANTO.Visible = False
        '
        'SEISAN_TANTO
        '
        Me.SEISAN_TANTO.Enabled = False
        Me.SEISAN_TANTO.Location = New System.Drawing.Point(492, 89)
        Me.SEISAN_TANTO.Name = "SEISAN_TANTO"
        Me.SEISAN_TANTO.Selectable = False
        Me.SEISAN_TANTO.Size = New System.Drawing.Size(104, 20)
        CellStyle50.BackColor = System.Drawing.SystemColors.Window
        Border48.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border48.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border48.Right = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border48.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle50.Border = Border48
        CellStyle50.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle50.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.0!)
        CellStyle50.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle50.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle50.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleLeft
        CellStyle50.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle50.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle50.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[False]
        Me.SEISAN_TANTO.Style = CellStyle50
        Me.SEISAN_TANTO.TabIndex = 37
        Me.SEISAN_TANTO.Value = ""
        Me.SEISAN_TANTO.Visible = False
        '
        'SEISAN_KOSU
        '
        Me.SEISAN_KOSU.Enabled = False
        Me.SEISAN_KOSU.Location = New System.Drawing.Point(421, 89)
        Me.SEISAN_KOSU.Name = "SEISAN_KOSU"
        Me.SEISAN_KOSU.Selectable = False
        Me.SEISAN_KOSU.Size = New System.Drawing.Size(69, 20)
        CellStyle51.BackColor = System.Drawing.SystemColors.Window
        Border49.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border49.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border49.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle51.Border = Border49
        CellStyle51.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle51.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle51.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle51.Format = "N0"
        CellStyle51.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle51.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleRight
        CellStyle51.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle51.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle51.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.SEISAN_KOSU.Style = CellStyle51
        Me.SEISAN_KOSU.TabIndex = 38
        Me.SEISAN_KOSU.Value = ""
        Me.SEISAN_KOSU.Visible = False
        '
        'S_DATE
        '
        Me.S_DATE.Enabled = False
        Me.S_DATE.Location = New System.Drawing.Point(314, 89)
        Me.S_DATE.Name = "S_DATE"
        Me.S_DATE.Selectable = False
        Me.S_DATE.Size = New System.Drawing.Size(68, 20)
        CellStyle52.BackColor = System.Drawing.SystemColors.Window
        Border50.Bottom = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border50.Left = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        Border50.Top = New GrapeCity.Win.MultiRow.Line(GrapeCity.Win.MultiRow.LineStyle.Thin, System.Drawing.Color.LightGray)
        CellStyle52.Border = Border50
        CellStyle52.DisabledForeColor = System.Drawing.SystemColors.GrayText
        CellStyle52.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        CellStyle52.ForeColor = System.Drawing.SystemColors.WindowText
        CellStyle52.Format = ""
        CellStyle52.ImeSentenceMode = GrapeCity.Win.MultiRow.ImeSentenceMode.Disabled
        CellStyle52.NullValue = "0"
        CellStyle52.TextAlign = GrapeCity.Win.MultiRow.MultiRowContentAlignment.MiddleCenter
        CellStyle52.TextEffect = GrapeCity.Win.MultiRow.TextEffect.Flat
        CellStyle52.TextImageRelation = GrapeCity.Win.MultiRow.MultiRowTextImageRelation.ImageBeforeText
        CellStyle52.WordWrap = GrapeCity.Win.MultiRow.MultiRowTriState.[True]
        Me.S_DATE.Style = CellStyle52
        Me.S_DATE.TabIndex = 39
        Me.S_DATE.Value = ""
        Me.S_DATE.Visible = False
        '
        'Template_Denp
        '
        Me.ColumnHeaders.AddRange(New GrapeCity.Win.MultiRow.ColumnHeaderSection() {Me.ColumnHeaderSection1})
        Me.Height = 85
        Me.Width = 982

    End Sub

    Friend WithEvents SHIAGE_DATE As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents RowHeaderCell1 As GrapeCity.Win.MultiRow.RowHeaderCell
    Friend WithEvents ColumnHeaderSection1 As GrapeCity.Win.MultiRow.ColumnHeaderSection
    Friend WithEvents ColumnHeaderCell1 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell2 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell3 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell5 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell6 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell7 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell8 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell9 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell11 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell13 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents DENP As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents REGNO As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents TOTAL_URKEI As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents KYAKU_NM As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents TEL As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents ColumnHeaderCell14 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents btnDisp As GrapeCity.Win.MultiRow.ButtonCell
    Friend WithEvents ColumnHeaderCell16 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell15 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents SEISAN_DATE As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents SEISAN_DENP As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents SEISAN_REGNO As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents SEISAN_URKEI As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents Dummy As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents KYAKU As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents ColumnHeaderCell17 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents RECEIVED As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents BALANCE As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents SHIAGE_TIME As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents SEISAN_TIME As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents ColumnHeaderCell4 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell10 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell12 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell18 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents STATUS As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents MAEUKETYPE As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents ColumnHeaderCell19 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell20 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents MAEUKECD As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents MAEUKEDATE As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents MAEUKETIME As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents MAEUKERENBAN As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents ColumnHeaderCell21 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell22 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents ColumnHeaderCell23 As GrapeCity.Win.MultiRow.ColumnHeaderCell
    Friend WithEvents TOTAL_KOSU As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents TANTO As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents SEISAN_TANTO As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents SEISAN_KOSU As GrapeCity.Win.MultiRow.LabelCell
    Friend WithEvents S_DATE As GrapeCity.Win.MultiRow.LabelCell
End Class
