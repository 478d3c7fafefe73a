<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMeisai
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle1 = New System.Windows.Forms.Label()
        Me.lblTitle2 = New System.Windows.Forms.Label()
        Me.lblS_Date = New System.Windows.Forms.Label()
        Me.lblDENP = New System.Windows.Forms.Label()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblSEISAN_REGNO = New System.Windows.Forms.Label()
        Me.lblREGNO = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_SEIISAN_SDATE = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblSEISAN_DENP = New System.Windows.Forms.Label()
        Me.mrsMeisai = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template_Meisai1 = New H2803KC.Template_Meisai()
        Me.Panel1.SuspendLayout()
        CType(Me.mrsMeisai, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitle1
        '
        Me.lblTitle1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTitle1.Location = New System.Drawing.Point(12, 4)
        Me.lblTitle1.Name = "lblTitle1"
        Me.lblTitle1.Size = New System.Drawing.Size(84, 22)
        Me.lblTitle1.TabIndex = 9
        Me.lblTitle1.Text = "登録日付:"
        Me.lblTitle1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitle2
        '
        Me.lblTitle2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitle2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTitle2.Location = New System.Drawing.Point(244, 4)
        Me.lblTitle2.Name = "lblTitle2"
        Me.lblTitle2.Size = New System.Drawing.Size(116, 22)
        Me.lblTitle2.TabIndex = 11
        Me.lblTitle2.Text = "伝票番号:"
        Me.lblTitle2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblS_Date
        '
        Me.lblS_Date.BackColor = System.Drawing.Color.White
        Me.lblS_Date.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblS_Date.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblS_Date.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblS_Date.Location = New System.Drawing.Point(96, 4)
        Me.lblS_Date.Name = "lblS_Date"
        Me.lblS_Date.Size = New System.Drawing.Size(108, 22)
        Me.lblS_Date.TabIndex = 13
        Me.lblS_Date.Text = "2018/12/31"
        Me.lblS_Date.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDENP
        '
        Me.lblDENP.BackColor = System.Drawing.Color.White
        Me.lblDENP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDENP.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDENP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDENP.Location = New System.Drawing.Point(360, 4)
        Me.lblDENP.Name = "lblDENP"
        Me.lblDENP.Size = New System.Drawing.Size(84, 22)
        Me.lblDENP.TabIndex = 14
        Me.lblDENP.Text = "12345678"
        Me.lblDENP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Teal
        Me.lblTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblTitle.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(831, 32)
        Me.lblTitle.TabIndex = 15
        Me.lblTitle.Text = "前受伝票 表示"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnExit
        '
        Me.btnExit.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnExit.Location = New System.Drawing.Point(20, 612)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(96, 28)
        Me.btnExit.TabIndex = 61
        Me.btnExit.Text = "F1. 戻る"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2.Location = New System.Drawing.Point(488, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 22)
        Me.Label2.TabIndex = 63
        Me.Label2.Text = "端末No:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lblSEISAN_REGNO)
        Me.Panel1.Controls.Add(Me.lblREGNO)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.lbl_SEIISAN_SDATE)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblSEISAN_DENP)
        Me.Panel1.Controls.Add(Me.lblS_Date)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.lblTitle1)
        Me.Panel1.Controls.Add(Me.lblTitle2)
        Me.Panel1.Controls.Add(Me.lblDENP)
        Me.Panel1.Location = New System.Drawing.Point(0, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(824, 60)
        Me.Panel1.TabIndex = 64
        '
        'lblSEISAN_REGNO
        '
        Me.lblSEISAN_REGNO.BackColor = System.Drawing.Color.White
        Me.lblSEISAN_REGNO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSEISAN_REGNO.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSEISAN_REGNO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSEISAN_REGNO.Location = New System.Drawing.Point(584, 28)
        Me.lblSEISAN_REGNO.Name = "lblSEISAN_REGNO"
        Me.lblSEISAN_REGNO.Size = New System.Drawing.Size(84, 22)
        Me.lblSEISAN_REGNO.TabIndex = 70
        Me.lblSEISAN_REGNO.Text = "12345678"
        Me.lblSEISAN_REGNO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblREGNO
        '
        Me.lblREGNO.BackColor = System.Drawing.Color.White
        Me.lblREGNO.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblREGNO.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblREGNO.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblREGNO.Location = New System.Drawing.Point(584, 4)
        Me.lblREGNO.Name = "lblREGNO"
        Me.lblREGNO.Size = New System.Drawing.Size(84, 22)
        Me.lblREGNO.TabIndex = 69
        Me.lblREGNO.Text = "12345678"
        Me.lblREGNO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label7.Location = New System.Drawing.Point(488, 28)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 22)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "精算ﾚｼﾞNo:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_SEIISAN_SDATE
        '
        Me.lbl_SEIISAN_SDATE.BackColor = System.Drawing.Color.White
        Me.lbl_SEIISAN_SDATE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_SEIISAN_SDATE.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_SEIISAN_SDATE.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl_SEIISAN_SDATE.Location = New System.Drawing.Point(96, 28)
        Me.lbl_SEIISAN_SDATE.Name = "lbl_SEIISAN_SDATE"
        Me.lbl_SEIISAN_SDATE.Size = New System.Drawing.Size(108, 22)
        Me.lbl_SEIISAN_SDATE.TabIndex = 66
        Me.lbl_SEIISAN_SDATE.Text = "2018/12/31"
        Me.lbl_SEIISAN_SDATE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label4.Location = New System.Drawing.Point(12, 28)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 22)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "売上日付:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label5.Location = New System.Drawing.Point(244, 28)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(116, 22)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "精算伝票番号:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSEISAN_DENP
        '
        Me.lblSEISAN_DENP.BackColor = System.Drawing.Color.White
        Me.lblSEISAN_DENP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSEISAN_DENP.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSEISAN_DENP.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblSEISAN_DENP.Location = New System.Drawing.Point(360, 28)
        Me.lblSEISAN_DENP.Name = "lblSEISAN_DENP"
        Me.lblSEISAN_DENP.Size = New System.Drawing.Size(84, 22)
        Me.lblSEISAN_DENP.TabIndex = 67
        Me.lblSEISAN_DENP.Text = "12345678"
        Me.lblSEISAN_DENP.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mrsMeisai
        '
        Me.mrsMeisai.AllowUserToAddRows = False
        Me.mrsMeisai.AllowUserToDeleteRows = False
        Me.mrsMeisai.AllowUserToResize = False
        Me.mrsMeisai.Location = New System.Drawing.Point(4, 96)
        Me.mrsMeisai.Name = "mrsMeisai"
        Me.mrsMeisai.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.mrsMeisai.Size = New System.Drawing.Size(822, 512)
        Me.mrsMeisai.TabIndex = 62
        Me.mrsMeisai.Template = Me.Template_Meisai1
        Me.mrsMeisai.Text = "GcMultiRow1"
        '
        'Template_Meisai1
        '
        '
        'frmMeisai
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(831, 650)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.mrsMeisai)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.lblTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMeisai"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Panel1.ResumeLayout(False)
        CType(Me.mrsMeisai, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblTitle1 As System.Windows.Forms.Label
    Friend WithEvents lblTitle2 As System.Windows.Forms.Label
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents mrsMeisai As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Template_Meisai1 As H2803KC.Template_Meisai
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents lblS_Date As System.Windows.Forms.Label
    Public WithEvents lblDENP As System.Windows.Forms.Label
    Public WithEvents lbl_SEIISAN_SDATE As System.Windows.Forms.Label
    Public WithEvents lblSEISAN_DENP As System.Windows.Forms.Label
    Public WithEvents lblSEISAN_REGNO As System.Windows.Forms.Label
    Public WithEvents lblREGNO As System.Windows.Forms.Label
End Class
