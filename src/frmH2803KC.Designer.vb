<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmH2803KC
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.cntPanel1 = New System.Windows.Forms.Panel()
        Me.btn08 = New System.Windows.Forms.Button()
        Me.lbl08 = New System.Windows.Forms.Label()
        Me.lblMessage = New System.Windows.Forms.Label()
        Me.lbl09 = New System.Windows.Forms.Label()
        Me.lbl07 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.lbl11 = New System.Windows.Forms.Label()
        Me.lbl05 = New System.Windows.Forms.Label()
        Me.lbl04 = New System.Windows.Forms.Label()
        Me.lbl03 = New System.Windows.Forms.Label()
        Me.lbl02 = New System.Windows.Forms.Label()
        Me.btn11 = New System.Windows.Forms.Button()
        Me.btn09 = New System.Windows.Forms.Button()
        Me.btn07 = New System.Windows.Forms.Button()
        Me.btn05 = New System.Windows.Forms.Button()
        Me.btn04 = New System.Windows.Forms.Button()
        Me.btn01 = New System.Windows.Forms.Button()
        Me.btn02 = New System.Windows.Forms.Button()
        Me.btn03 = New System.Windows.Forms.Button()
        Me.lbl01 = New System.Windows.Forms.Label()
        Me.CntHP = New cntHaedPanel.cntHeadPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdoDPE = New System.Windows.Forms.RadioButton()
        Me.rdo前受 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkキャンセル = New System.Windows.Forms.CheckBox()
        Me.chk処理中 = New System.Windows.Forms.CheckBox()
        Me.chk引渡済 = New System.Windows.Forms.CheckBox()
        Me.chk未引渡 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt日付To = New NnsTextBox.NnsTextBox()
        Me.txt日付From = New NnsTextBox.NnsTextBox()
        Me.lbl日付 = New System.Windows.Forms.Label()
        Me.cboTenpo = New System.Windows.Forms.ComboBox()
        Me.txtTenpo = New NnsTextBox.NnsTextBox()
        Me.lblTenpoNM = New System.Windows.Forms.Label()
        Me.lblTenpoCD = New System.Windows.Forms.Label()
        Me.mrsDenp = New GrapeCity.Win.MultiRow.GcMultiRow()
        Me.Template_Denp2 = New H2803KC.Template_Denp()
        Me.cntPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.mrsDenp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cntPanel1
        '
        Me.cntPanel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cntPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cntPanel1.Controls.Add(Me.btn08)
        Me.cntPanel1.Controls.Add(Me.lbl08)
        Me.cntPanel1.Controls.Add(Me.lblMessage)
        Me.cntPanel1.Controls.Add(Me.lbl09)
        Me.cntPanel1.Controls.Add(Me.lbl07)
        Me.cntPanel1.Controls.Add(Me.ProgressBar1)
        Me.cntPanel1.Controls.Add(Me.lbl11)
        Me.cntPanel1.Controls.Add(Me.lbl05)
        Me.cntPanel1.Controls.Add(Me.lbl04)
        Me.cntPanel1.Controls.Add(Me.lbl03)
        Me.cntPanel1.Controls.Add(Me.lbl02)
        Me.cntPanel1.Controls.Add(Me.btn11)
        Me.cntPanel1.Controls.Add(Me.btn09)
        Me.cntPanel1.Controls.Add(Me.btn07)
        Me.cntPanel1.Controls.Add(Me.btn05)
        Me.cntPanel1.Controls.Add(Me.btn04)
        Me.cntPanel1.Controls.Add(Me.btn01)
        Me.cntPanel1.Controls.Add(Me.btn02)
        Me.cntPanel1.Controls.Add(Me.btn03)
        Me.cntPanel1.Controls.Add(Me.lbl01)
        Me.cntPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.cntPanel1.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.cntPanel1.Location = New System.Drawing.Point(0, 616)
        Me.cntPanel1.Name = "cntPanel1"
        Me.cntPanel1.Size = New System.Drawing.Size(1015, 99)
        Me.cntPanel1.TabIndex = 8
        '
        'btn08
        '
        Me.btn08.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn08.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn08.ForeColor = System.Drawing.Color.Green
        Me.btn08.Location = New System.Drawing.Point(584, 60)
        Me.btn08.Name = "btn08"
        Me.btn08.Size = New System.Drawing.Size(80, 32)
        Me.btn08.TabIndex = 1004
        Me.btn08.TabStop = False
        Me.btn08.Tag = "1"
        Me.btn08.Text = "CSV"
        Me.btn08.UseVisualStyleBackColor = False
        Me.btn08.Visible = False
        '
        'lbl08
        '
        Me.lbl08.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl08.BackColor = System.Drawing.Color.Silver
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl08.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl08.Location = New System.Drawing.Point(584, 38)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.Size = New System.Drawing.Size(78, 20)
        Me.lbl08.TabIndex = 1003
        Me.lbl08.Text = "F8"
        Me.lbl08.Visible = False
        '
        'lblMessage
        '
        Me.lblMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblMessage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMessage.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMessage.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMessage.Location = New System.Drawing.Point(20, 8)
        Me.lblMessage.Name = "lblMessage"
        Me.lblMessage.Size = New System.Drawing.Size(644, 26)
        Me.lblMessage.TabIndex = 1002
        Me.lblMessage.Text = "処理中です"
        Me.lblMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl09
        '
        Me.lbl09.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl09.BackColor = System.Drawing.Color.Silver
        Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl09.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09.Location = New System.Drawing.Point(712, 38)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.Size = New System.Drawing.Size(78, 20)
        Me.lbl09.TabIndex = 1001
        Me.lbl09.Text = "F9"
        Me.lbl09.Visible = False
        '
        'lbl07
        '
        Me.lbl07.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl07.BackColor = System.Drawing.Color.Silver
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl07.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.Location = New System.Drawing.Point(500, 39)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(78, 20)
        Me.lbl07.TabIndex = 1000
        Me.lbl07.Text = "F7"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Enabled = False
        Me.ProgressBar1.Location = New System.Drawing.Point(674, 18)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(316, 16)
        Me.ProgressBar1.TabIndex = 999
        Me.ProgressBar1.Visible = False
        '
        'lbl11
        '
        Me.lbl11.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl11.BackColor = System.Drawing.Color.Silver
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11.Location = New System.Drawing.Point(864, 39)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(78, 20)
        Me.lbl11.TabIndex = 25
        Me.lbl11.Text = "F11"
        '
        'lbl05
        '
        Me.lbl05.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl05.BackColor = System.Drawing.Color.Silver
        Me.lbl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl05.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl05.Location = New System.Drawing.Point(352, 39)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(78, 20)
        Me.lbl05.TabIndex = 19
        Me.lbl05.Text = "F5"
        '
        'lbl04
        '
        Me.lbl04.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl04.BackColor = System.Drawing.Color.Silver
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl04.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.Location = New System.Drawing.Point(264, 39)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(78, 20)
        Me.lbl04.TabIndex = 18
        Me.lbl04.Text = "F4"
        Me.lbl04.Visible = False
        '
        'lbl03
        '
        Me.lbl03.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl03.BackColor = System.Drawing.Color.Silver
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.Location = New System.Drawing.Point(184, 39)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(78, 20)
        Me.lbl03.TabIndex = 17
        Me.lbl03.Text = "F3"
        '
        'lbl02
        '
        Me.lbl02.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl02.BackColor = System.Drawing.Color.Silver
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lbl02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.Location = New System.Drawing.Point(96, 39)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(78, 20)
        Me.lbl02.TabIndex = 16
        Me.lbl02.Text = "F2"
        Me.lbl02.Visible = False
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn11.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.btn11.Location = New System.Drawing.Point(864, 59)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(84, 32)
        Me.btn11.TabIndex = 0
        Me.btn11.TabStop = False
        Me.btn11.Tag = "11"
        Me.btn11.Text = "検索"
        Me.btn11.UseVisualStyleBackColor = False
        '
        'btn09
        '
        Me.btn09.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.btn09.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn09.ForeColor = System.Drawing.Color.Red
        Me.btn09.Location = New System.Drawing.Point(712, 59)
        Me.btn09.Name = "btn09"
        Me.btn09.Size = New System.Drawing.Size(84, 32)
        Me.btn09.TabIndex = 0
        Me.btn09.TabStop = False
        Me.btn09.Tag = "9"
        Me.btn09.Text = "完全削除"
        Me.btn09.UseVisualStyleBackColor = False
        Me.btn09.Visible = False
        '
        'btn07
        '
        Me.btn07.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn07.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn07.ForeColor = System.Drawing.Color.DarkOrange
        Me.btn07.Location = New System.Drawing.Point(500, 59)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(84, 32)
        Me.btn07.TabIndex = 0
        Me.btn07.TabStop = False
        Me.btn07.Tag = "7"
        Me.btn07.Text = "ＰＤＦ"
        Me.btn07.UseVisualStyleBackColor = False
        '
        'btn05
        '
        Me.btn05.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn05.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn05.ForeColor = System.Drawing.Color.Green
        Me.btn05.Location = New System.Drawing.Point(352, 59)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(84, 32)
        Me.btn05.TabIndex = 0
        Me.btn05.TabStop = False
        Me.btn05.Tag = "5"
        Me.btn05.Text = "表示"
        Me.btn05.UseVisualStyleBackColor = False
        '
        'btn04
        '
        Me.btn04.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btn04.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn04.Location = New System.Drawing.Point(264, 59)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(80, 32)
        Me.btn04.TabIndex = 0
        Me.btn04.TabStop = False
        Me.btn04.Tag = "4"
        Me.btn04.Text = "設定"
        Me.btn04.UseVisualStyleBackColor = False
        Me.btn04.Visible = False
        '
        'btn01
        '
        Me.btn01.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.ForeColor = System.Drawing.Color.Black
        Me.btn01.Location = New System.Drawing.Point(16, 59)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(80, 32)
        Me.btn01.TabIndex = 0
        Me.btn01.TabStop = False
        Me.btn01.Tag = "1"
        Me.btn01.Text = "終了"
        Me.btn01.UseVisualStyleBackColor = False
        '
        'btn02
        '
        Me.btn02.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btn02.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn02.Location = New System.Drawing.Point(96, 59)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(88, 32)
        Me.btn02.TabIndex = 0
        Me.btn02.TabStop = False
        Me.btn02.Tag = "2"
        Me.btn02.Text = "履歴消去"
        Me.btn02.UseVisualStyleBackColor = False
        Me.btn02.Visible = False
        '
        'btn03
        '
        Me.btn03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn03.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn03.ForeColor = System.Drawing.Color.Red
        Me.btn03.Location = New System.Drawing.Point(184, 59)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(80, 32)
        Me.btn03.TabIndex = 0
        Me.btn03.TabStop = False
        Me.btn03.Tag = "3"
        Me.btn03.Text = "中止"
        Me.btn03.UseVisualStyleBackColor = False
        '
        'lbl01
        '
        Me.lbl01.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.lbl01.BackColor = System.Drawing.Color.Silver
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.Location = New System.Drawing.Point(16, 39)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(78, 20)
        Me.lbl01.TabIndex = 4
        Me.lbl01.Text = "F1"
        '
        'CntHP
        '
        Me.CntHP.Dock = System.Windows.Forms.DockStyle.Top
        Me.CntHP.Location = New System.Drawing.Point(0, 0)
        Me.CntHP.Name = "CntHP"
        Me.CntHP.Size = New System.Drawing.Size(1015, 100)
        Me.CntHP.TabIndex = 9
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightCyan
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.GroupBox2)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txt日付To)
        Me.Panel1.Controls.Add(Me.txt日付From)
        Me.Panel1.Controls.Add(Me.lbl日付)
        Me.Panel1.Controls.Add(Me.cboTenpo)
        Me.Panel1.Controls.Add(Me.txtTenpo)
        Me.Panel1.Controls.Add(Me.lblTenpoNM)
        Me.Panel1.Controls.Add(Me.lblTenpoCD)
        Me.Panel1.Location = New System.Drawing.Point(0, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 80)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoDPE)
        Me.GroupBox2.Controls.Add(Me.rdo前受)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(407, 2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(283, 39)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "前受種別"
        '
        'rdoDPE
        '
        Me.rdoDPE.AutoSize = True
        Me.rdoDPE.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.rdoDPE.ForeColor = System.Drawing.Color.Black
        Me.rdoDPE.Location = New System.Drawing.Point(155, 13)
        Me.rdoDPE.Name = "rdoDPE"
        Me.rdoDPE.Size = New System.Drawing.Size(84, 18)
        Me.rdoDPE.TabIndex = 1
        Me.rdoDPE.TabStop = True
        Me.rdoDPE.Text = "ＤＰＥ受付"
        Me.rdoDPE.UseVisualStyleBackColor = True
        '
        'rdo前受
        '
        Me.rdo前受.AutoSize = True
        Me.rdo前受.Checked = True
        Me.rdo前受.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.rdo前受.ForeColor = System.Drawing.Color.Black
        Me.rdo前受.Location = New System.Drawing.Point(63, 13)
        Me.rdo前受.Name = "rdo前受"
        Me.rdo前受.Size = New System.Drawing.Size(81, 18)
        Me.rdo前受.TabIndex = 0
        Me.rdo前受.TabStop = True
        Me.rdo前受.Text = "客注前受"
        Me.rdo前受.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkキャンセル)
        Me.GroupBox1.Controls.Add(Me.chk処理中)
        Me.GroupBox1.Controls.Add(Me.chk引渡済)
        Me.GroupBox1.Controls.Add(Me.chk未引渡)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.GroupBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.GroupBox1.Location = New System.Drawing.Point(407, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 35)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ステータス"
        '
        'chkキャンセル
        '
        Me.chkキャンセル.AutoSize = True
        Me.chkキャンセル.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.chkキャンセル.ForeColor = System.Drawing.Color.Black
        Me.chkキャンセル.Location = New System.Drawing.Point(347, 12)
        Me.chkキャンセル.Name = "chkキャンセル"
        Me.chkキャンセル.Size = New System.Drawing.Size(78, 18)
        Me.chkキャンセル.TabIndex = 3
        Me.chkキャンセル.Text = "キャンセル"
        Me.chkキャンセル.UseVisualStyleBackColor = True
        '
        'chk処理中
        '
        Me.chk処理中.AutoSize = True
        Me.chk処理中.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.chk処理中.ForeColor = System.Drawing.Color.Black
        Me.chk処理中.Location = New System.Drawing.Point(251, 12)
        Me.chk処理中.Name = "chk処理中"
        Me.chk処理中.Size = New System.Drawing.Size(68, 18)
        Me.chk処理中.TabIndex = 2
        Me.chk処理中.Text = "処理中"
        Me.chk処理中.UseVisualStyleBackColor = True
        '
        'chk引渡済
        '
        Me.chk引渡済.AutoSize = True
        Me.chk引渡済.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.chk引渡済.ForeColor = System.Drawing.Color.Black
        Me.chk引渡済.Location = New System.Drawing.Point(155, 12)
        Me.chk引渡済.Name = "chk引渡済"
        Me.chk引渡済.Size = New System.Drawing.Size(68, 18)
        Me.chk引渡済.TabIndex = 1
        Me.chk引渡済.Text = "引渡済"
        Me.chk引渡済.UseVisualStyleBackColor = True
        '
        'chk未引渡
        '
        Me.chk未引渡.AutoSize = True
        Me.chk未引渡.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.chk未引渡.ForeColor = System.Drawing.Color.Black
        Me.chk未引渡.Location = New System.Drawing.Point(63, 12)
        Me.chk未引渡.Name = "chk未引渡"
        Me.chk未引渡.Size = New System.Drawing.Size(68, 18)
        Me.chk未引渡.TabIndex = 0
        Me.chk未引渡.Text = "未引渡"
        Me.chk未引渡.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(236, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 29
        Me.Label1.Tag = "11"
        Me.Label1.Text = "～"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt日付To
        '
        Me.txt日付To.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付To.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt日付To.Location = New System.Drawing.Point(260, 40)
        Me.txt日付To.MaxLength = 10
        Me.txt日付To.Name = "txt日付To"
        Me.txt日付To.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt日付To.NnsDecimal = 0
        Me.txt日付To.NnsDefault = ""
        Me.txt日付To.NnsErrValue = False
        Me.txt日付To.NnsExitCheck = True
        Me.txt日付To.NnsFormat = "0000/00/00"
        Me.txt日付To.NnsMaxByte = 10
        Me.txt日付To.NnsMaxValue = New Decimal(New Integer() {99999999, 0, 0, 0})
        Me.txt日付To.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt日付To.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt日付To.NnsMsg = "入力は 日付 です。"
        Me.txt日付To.NnsNextFocus = True
        Me.txt日付To.NnsOnlyChar = ""
        Me.txt日付To.NnsSelAll = True
        Me.txt日付To.Nnsﾏｲﾅｽ = False
        Me.txt日付To.Size = New System.Drawing.Size(110, 23)
        Me.txt日付To.TabIndex = 2
        Me.txt日付To.Tag = "5"
        Me.txt日付To.Text = "9999/99/99"
        Me.txt日付To.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt日付From
        '
        Me.txt日付From.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt日付From.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txt日付From.Location = New System.Drawing.Point(124, 40)
        Me.txt日付From.MaxLength = 10
        Me.txt日付From.Name = "txt日付From"
        Me.txt日付From.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txt日付From.NnsDecimal = 0
        Me.txt日付From.NnsDefault = ""
        Me.txt日付From.NnsErrValue = False
        Me.txt日付From.NnsExitCheck = True
        Me.txt日付From.NnsFormat = "0000/00/00"
        Me.txt日付From.NnsMaxByte = 10
        Me.txt日付From.NnsMaxValue = New Decimal(New Integer() {88888888, 0, 0, 0})
        Me.txt日付From.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txt日付From.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.日付
        Me.txt日付From.NnsMsg = "入力は 日付 です。"
        Me.txt日付From.NnsNextFocus = True
        Me.txt日付From.NnsOnlyChar = ""
        Me.txt日付From.NnsSelAll = True
        Me.txt日付From.Nnsﾏｲﾅｽ = False
        Me.txt日付From.Size = New System.Drawing.Size(110, 23)
        Me.txt日付From.TabIndex = 1
        Me.txt日付From.Tag = "5"
        Me.txt日付From.Text = "9999/99/99"
        Me.txt日付From.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl日付
        '
        Me.lbl日付.BackColor = System.Drawing.Color.Transparent
        Me.lbl日付.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl日付.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl日付.ForeColor = System.Drawing.Color.Black
        Me.lbl日付.Location = New System.Drawing.Point(12, 40)
        Me.lbl日付.Name = "lbl日付"
        Me.lbl日付.Size = New System.Drawing.Size(114, 23)
        Me.lbl日付.TabIndex = 28
        Me.lbl日付.Tag = "3"
        Me.lbl日付.Text = "処理日付*:"
        Me.lbl日付.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboTenpo
        '
        Me.cboTenpo.AutoCompleteCustomSource.AddRange(New String() {"01(仕入)", "02(返品)", "03(値引)", "04(現金仕入)", "05(現金返品)"})
        Me.cboTenpo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTenpo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.cboTenpo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboTenpo.FormattingEnabled = True
        Me.cboTenpo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.cboTenpo.Location = New System.Drawing.Point(196, 8)
        Me.cboTenpo.MaxDropDownItems = 10
        Me.cboTenpo.Name = "cboTenpo"
        Me.cboTenpo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboTenpo.Size = New System.Drawing.Size(20, 21)
        Me.cboTenpo.TabIndex = 25
        Me.cboTenpo.TabStop = False
        Me.cboTenpo.Tag = "1"
        '
        'txtTenpo
        '
        Me.txtTenpo.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTenpo.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtTenpo.Location = New System.Drawing.Point(124, 8)
        Me.txtTenpo.MaxLength = 5
        Me.txtTenpo.Name = "txtTenpo"
        Me.txtTenpo.NnsCharMode = NnsTextBox.NnsTextBox.CHAR_MODE.All
        Me.txtTenpo.NnsDecimal = 0
        Me.txtTenpo.NnsDefault = "0"
        Me.txtTenpo.NnsErrValue = False
        Me.txtTenpo.NnsExitCheck = True
        Me.txtTenpo.NnsFormat = ""
        Me.txtTenpo.NnsMaxByte = 32767
        Me.txtTenpo.NnsMaxValue = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.txtTenpo.NnsMinValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTenpo.NnsMode = NnsTextBox.NnsTextBox.USE_MODE.数値
        Me.txtTenpo.NnsMsg = "入力の値が正しくありません"
        Me.txtTenpo.NnsNextFocus = True
        Me.txtTenpo.NnsOnlyChar = ""
        Me.txtTenpo.NnsSelAll = True
        Me.txtTenpo.Nnsﾏｲﾅｽ = False
        Me.txtTenpo.Size = New System.Drawing.Size(72, 22)
        Me.txtTenpo.TabIndex = 0
        Me.txtTenpo.Tag = "4"
        Me.txtTenpo.Text = "12345"
        Me.txtTenpo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTenpoNM
        '
        Me.lblTenpoNM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTenpoNM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoNM.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTenpoNM.Location = New System.Drawing.Point(216, 8)
        Me.lblTenpoNM.Name = "lblTenpoNM"
        Me.lblTenpoNM.Size = New System.Drawing.Size(184, 21)
        Me.lblTenpoNM.TabIndex = 24
        Me.lblTenpoNM.Text = "123456789A123456789B"
        Me.lblTenpoNM.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblTenpoCD
        '
        Me.lblTenpoCD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTenpoCD.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTenpoCD.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTenpoCD.Location = New System.Drawing.Point(12, 8)
        Me.lblTenpoCD.Name = "lblTenpoCD"
        Me.lblTenpoCD.Size = New System.Drawing.Size(112, 22)
        Me.lblTenpoCD.TabIndex = 22
        Me.lblTenpoCD.Text = "店舗ｺｰﾄﾞ*:"
        Me.lblTenpoCD.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'mrsDenp
        '
        Me.mrsDenp.AllowUserToAddRows = False
        Me.mrsDenp.AllowUserToDeleteRows = False
        Me.mrsDenp.AllowUserToResize = False
        Me.mrsDenp.Location = New System.Drawing.Point(5, 180)
        Me.mrsDenp.Name = "mrsDenp"
        Me.mrsDenp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.mrsDenp.Size = New System.Drawing.Size(1004, 409)
        Me.mrsDenp.TabIndex = 33
        Me.mrsDenp.Template = Me.Template_Denp2
        Me.mrsDenp.Text = "GcMultiRow1"
        '
        'frmH2803KC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1015, 715)
        Me.ControlBox = False
        Me.Controls.Add(Me.mrsDenp)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.CntHP)
        Me.Controls.Add(Me.cntPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmH2803KC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.cntPanel1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.mrsDenp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cntPanel1 As System.Windows.Forms.Panel
    Friend WithEvents btn08 As System.Windows.Forms.Button
    Friend WithEvents lbl08 As System.Windows.Forms.Label
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents lbl09 As System.Windows.Forms.Label
    Friend WithEvents lbl07 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents lbl11 As System.Windows.Forms.Label
    Friend WithEvents lbl05 As System.Windows.Forms.Label
    Friend WithEvents lbl04 As System.Windows.Forms.Label
    Friend WithEvents lbl03 As System.Windows.Forms.Label
    Friend WithEvents lbl02 As System.Windows.Forms.Label
    Friend WithEvents btn11 As System.Windows.Forms.Button
    Friend WithEvents btn09 As System.Windows.Forms.Button
    Friend WithEvents btn07 As System.Windows.Forms.Button
    Friend WithEvents btn05 As System.Windows.Forms.Button
    Friend WithEvents btn04 As System.Windows.Forms.Button
    Friend WithEvents btn01 As System.Windows.Forms.Button
    Friend WithEvents btn02 As System.Windows.Forms.Button
    Friend WithEvents btn03 As System.Windows.Forms.Button
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents CntHP As cntHaedPanel.cntHeadPanel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cboTenpo As System.Windows.Forms.ComboBox
    Friend WithEvents txtTenpo As NnsTextBox.NnsTextBox
    Friend WithEvents lblTenpoNM As System.Windows.Forms.Label
    Friend WithEvents lblTenpoCD As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txt日付To As NnsTextBox.NnsTextBox
    Public WithEvents txt日付From As NnsTextBox.NnsTextBox
    Public WithEvents lbl日付 As System.Windows.Forms.Label
    Friend WithEvents mrsDenp As GrapeCity.Win.MultiRow.GcMultiRow
    Friend WithEvents Template_Denp2 As Template_Denp
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents chkキャンセル As System.Windows.Forms.CheckBox
    Friend WithEvents chk処理中 As System.Windows.Forms.CheckBox
    Friend WithEvents chk引渡済 As System.Windows.Forms.CheckBox
    Friend WithEvents chk未引渡 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoDPE As System.Windows.Forms.RadioButton
    Friend WithEvents rdo前受 As System.Windows.Forms.RadioButton

End Class
