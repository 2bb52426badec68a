Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form8
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form8))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer17 = New System.Windows.Forms.SplitContainer()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.終了ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.翻訳ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.翻訳音声ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.翻訳中止ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.メール送受信ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ヘルプToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer18 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer19 = New System.Windows.Forms.SplitContainer()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.cbTargetsOfTranslate = New System.Windows.Forms.ComboBox()
        Me.SplitContainer20 = New System.Windows.Forms.SplitContainer()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.cbLang = New System.Windows.Forms.ComboBox()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.txOrgnSubj = New System.Windows.Forms.TextBox()
        Me.cms選択範囲の翻訳_件名 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmi選択範囲の翻訳_件名 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.SplitContainer11 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer13 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer15 = New System.Windows.Forms.SplitContainer()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TBtransOrg = New System.Windows.Forms.TrackBar()
        Me.RB検証後 = New System.Windows.Forms.RadioButton()
        Me.RB原文 = New System.Windows.Forms.RadioButton()
        Me.txOrgn = New System.Windows.Forms.TextBox()
        Me.cms選択範囲の翻訳_本文 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmi選択範囲の翻訳_本文 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txSubject = New System.Windows.Forms.TextBox()
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.SplitContainer12 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer14 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer16 = New System.Windows.Forms.SplitContainer()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TBtranslated = New System.Windows.Forms.TrackBar()
        Me.CB翻訳検証 = New System.Windows.Forms.CheckBox()
        Me.txBody = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TB件名非表示 = New System.Windows.Forms.TextBox()
        Me.TB本文非表示 = New System.Windows.Forms.TextBox()
        Me.TE翻訳検証点滅 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer17.Panel1.SuspendLayout()
        Me.SplitContainer17.Panel2.SuspendLayout()
        Me.SplitContainer17.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SplitContainer18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer18.Panel1.SuspendLayout()
        Me.SplitContainer18.Panel2.SuspendLayout()
        Me.SplitContainer18.SuspendLayout()
        CType(Me.SplitContainer19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer19.Panel1.SuspendLayout()
        Me.SplitContainer19.Panel2.SuspendLayout()
        Me.SplitContainer19.SuspendLayout()
        CType(Me.SplitContainer20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer20.Panel1.SuspendLayout()
        Me.SplitContainer20.Panel2.SuspendLayout()
        Me.SplitContainer20.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.cms選択範囲の翻訳_件名.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer11.Panel1.SuspendLayout()
        Me.SplitContainer11.Panel2.SuspendLayout()
        Me.SplitContainer11.SuspendLayout()
        CType(Me.SplitContainer13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer13.Panel1.SuspendLayout()
        Me.SplitContainer13.Panel2.SuspendLayout()
        Me.SplitContainer13.SuspendLayout()
        CType(Me.SplitContainer15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer15.Panel1.SuspendLayout()
        Me.SplitContainer15.Panel2.SuspendLayout()
        Me.SplitContainer15.SuspendLayout()
        CType(Me.TBtransOrg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms選択範囲の翻訳_本文.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer12.Panel1.SuspendLayout()
        Me.SplitContainer12.Panel2.SuspendLayout()
        Me.SplitContainer12.SuspendLayout()
        CType(Me.SplitContainer14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer14.Panel1.SuspendLayout()
        Me.SplitContainer14.Panel2.SuspendLayout()
        Me.SplitContainer14.SuspendLayout()
        CType(Me.SplitContainer16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer16.Panel1.SuspendLayout()
        Me.SplitContainer16.Panel2.SuspendLayout()
        Me.SplitContainer16.SuspendLayout()
        CType(Me.TBtranslated, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(5, 5)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer17)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1034, 485)
        Me.SplitContainer1.SplitterDistance = 63
        Me.SplitContainer1.TabIndex = 0
        '
        'SplitContainer17
        '
        Me.SplitContainer17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer17.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer17.Name = "SplitContainer17"
        Me.SplitContainer17.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer17.Panel1
        '
        Me.SplitContainer17.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer17.Panel1.Controls.Add(Me.MenuStrip1)
        '
        'SplitContainer17.Panel2
        '
        Me.SplitContainer17.Panel2.Controls.Add(Me.SplitContainer18)
        Me.SplitContainer17.Size = New System.Drawing.Size(1034, 63)
        Me.SplitContainer17.SplitterDistance = 29
        Me.SplitContainer17.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.終了ToolStripMenuItem, Me.翻訳ToolStripMenuItem, Me.翻訳音声ToolStripMenuItem, Me.翻訳中止ToolStripMenuItem, Me.メール送受信ToolStripMenuItem, Me.設定ToolStripMenuItem, Me.ヘルプToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4})
        Me.MenuStrip1.Location = New System.Drawing.Point(10, 3)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(482, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '終了ToolStripMenuItem
        '
        Me.終了ToolStripMenuItem.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.終了ToolStripMenuItem.Name = "終了ToolStripMenuItem"
        Me.終了ToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.終了ToolStripMenuItem.Text = "終了"
        AddHandler Me.終了ToolStripMenuItem.Click, AddressOf Me.終了_Click
        '
        '翻訳ToolStripMenuItem
        '
        Me.翻訳ToolStripMenuItem.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.翻訳ToolStripMenuItem.Name = "翻訳ToolStripMenuItem"
        Me.翻訳ToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.翻訳ToolStripMenuItem.Text = "翻訳"
        AddHandler Me.翻訳ToolStripMenuItem.Click, AddressOf Me.翻訳_Click
        '
        '翻訳音声ToolStripMenuItem
        '
        Me.翻訳音声ToolStripMenuItem.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.翻訳音声ToolStripMenuItem.Name = "翻訳音声ToolStripMenuItem"
        Me.翻訳音声ToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.翻訳音声ToolStripMenuItem.Text = "翻訳♪"
        AddHandler Me.翻訳音声ToolStripMenuItem.Click, AddressOf Me.翻訳音声_Click
        '
        '翻訳中止ToolStripMenuItem
        '
        Me.翻訳中止ToolStripMenuItem.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.翻訳中止ToolStripMenuItem.Name = "翻訳中止ToolStripMenuItem"
        Me.翻訳中止ToolStripMenuItem.Size = New System.Drawing.Size(75, 20)
        Me.翻訳中止ToolStripMenuItem.Text = "翻訳中止"
        AddHandler Me.翻訳中止ToolStripMenuItem.Click, AddressOf Me.翻訳中止_Click
        '
        'メール送受信ToolStripMenuItem
        '
        Me.メール送受信ToolStripMenuItem.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.メール送受信ToolStripMenuItem.Name = "メール送受信ToolStripMenuItem"
        Me.メール送受信ToolStripMenuItem.Size = New System.Drawing.Size(95, 20)
        Me.メール送受信ToolStripMenuItem.Text = "メール送受信"
        AddHandler Me.メール送受信ToolStripMenuItem.Click, AddressOf Me.メール送受信_Click
        '
        '設定ToolStripMenuItem
        '
        Me.設定ToolStripMenuItem.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.設定ToolStripMenuItem.Name = "設定ToolStripMenuItem"
        Me.設定ToolStripMenuItem.Size = New System.Drawing.Size(47, 20)
        Me.設定ToolStripMenuItem.Text = "設定"
        AddHandler Me.設定ToolStripMenuItem.Click, AddressOf Me.設定_Click
        '
        'ヘルプToolStripMenuItem
        '
        Me.ヘルプToolStripMenuItem.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ヘルプToolStripMenuItem.Name = "ヘルプToolStripMenuItem"
        Me.ヘルプToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.ヘルプToolStripMenuItem.Text = "ヘルプ"
        AddHandler Me.ヘルプToolStripMenuItem.Click, AddressOf Me.ヘルプ_Click
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(12, 20)
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(12, 20)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(12, 20)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(12, 20)
        '
        'SplitContainer18
        '
        Me.SplitContainer18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer18.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer18.Name = "SplitContainer18"
        '
        'SplitContainer18.Panel1
        '
        Me.SplitContainer18.Panel1.Controls.Add(Me.SplitContainer19)
        '
        'SplitContainer18.Panel2
        '
        Me.SplitContainer18.Panel2.Controls.Add(Me.SplitContainer20)
        Me.SplitContainer18.Size = New System.Drawing.Size(1034, 30)
        Me.SplitContainer18.SplitterDistance = 518
        Me.SplitContainer18.TabIndex = 0
        '
        'SplitContainer19
        '
        Me.SplitContainer19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer19.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer19.Name = "SplitContainer19"
        '
        'SplitContainer19.Panel1
        '
        Me.SplitContainer19.Panel1.Controls.Add(Me.TextBox7)
        '
        'SplitContainer19.Panel2
        '
        Me.SplitContainer19.Panel2.Controls.Add(Me.cbTargetsOfTranslate)
        Me.SplitContainer19.Size = New System.Drawing.Size(518, 30)
        Me.SplitContainer19.SplitterDistance = 111
        Me.SplitContainer19.TabIndex = 0
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(4, 8)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(72, 12)
        Me.TextBox7.TabIndex = 3
        Me.TextBox7.Text = "選択対象"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbTargetsOfTranslate
        '
        Me.cbTargetsOfTranslate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cbTargetsOfTranslate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTargetsOfTranslate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTargetsOfTranslate.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbTargetsOfTranslate.FormattingEnabled = True
        Me.cbTargetsOfTranslate.ItemHeight = 13
        Me.cbTargetsOfTranslate.Location = New System.Drawing.Point(4, 4)
        Me.cbTargetsOfTranslate.Name = "cbTargetsOfTranslate"
        Me.cbTargetsOfTranslate.Size = New System.Drawing.Size(200, 21)
        Me.cbTargetsOfTranslate.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.cbTargetsOfTranslate, "画面入力で翻訳をするかOutlookメールから翻訳するかを選択してください。")
        '
        'SplitContainer20
        '
        Me.SplitContainer20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer20.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer20.Name = "SplitContainer20"
        '
        'SplitContainer20.Panel1
        '
        Me.SplitContainer20.Panel1.Controls.Add(Me.TextBox8)
        '
        'SplitContainer20.Panel2
        '
        Me.SplitContainer20.Panel2.Controls.Add(Me.cbLang)
        Me.SplitContainer20.Size = New System.Drawing.Size(512, 30)
        Me.SplitContainer20.SplitterDistance = 116
        Me.SplitContainer20.TabIndex = 0
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(5, 9)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(75, 12)
        Me.TextBox8.TabIndex = 4
        Me.TextBox8.Text = "翻訳方法"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbLang
        '
        Me.cbLang.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbLang.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLang.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbLang.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbLang.FormattingEnabled = True
        Me.cbLang.Location = New System.Drawing.Point(3, 4)
        Me.cbLang.Name = "cbLang"
        Me.cbLang.Size = New System.Drawing.Size(201, 21)
        Me.cbLang.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cbLang, "翻訳元と翻訳先の言語を選択してください。")
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Size = New System.Drawing.Size(1034, 418)
        Me.SplitContainer2.SplitterDistance = 519
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer3.Size = New System.Drawing.Size(519, 418)
        Me.SplitContainer3.SplitterDistance = 25
        Me.SplitContainer3.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(99, 5)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(299, 16)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.Text = "翻訳前"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer5
        '
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SplitContainer7)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer9)
        Me.SplitContainer5.Size = New System.Drawing.Size(519, 389)
        Me.SplitContainer5.SplitterDistance = 27
        Me.SplitContainer5.TabIndex = 0
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer7.Panel1.Controls.Add(Me.TextBox3)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.txOrgnSubj)
        Me.SplitContainer7.Size = New System.Drawing.Size(519, 27)
        Me.SplitContainer7.SplitterDistance = 54
        Me.SplitContainer7.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(10, 9)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(39, 12)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.Text = "件名"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txOrgnSubj
        '
        Me.txOrgnSubj.AcceptsReturn = True
        Me.txOrgnSubj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txOrgnSubj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txOrgnSubj.ContextMenuStrip = Me.cms選択範囲の翻訳_件名
        Me.txOrgnSubj.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
        Me.txOrgnSubj.Location = New System.Drawing.Point(3, 4)
        Me.txOrgnSubj.Name = "txOrgnSubj"
        Me.txOrgnSubj.Size = New System.Drawing.Size(455, 19)
        Me.txOrgnSubj.TabIndex = 10
        Me.txOrgnSubj.WordWrap = False
        '
        'cms選択範囲の翻訳_件名
        '
        Me.cms選択範囲の翻訳_件名.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms選択範囲の翻訳_件名.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi選択範囲の翻訳_件名})
        Me.cms選択範囲の翻訳_件名.Name = "cms選択範囲の翻訳"
        Me.cms選択範囲の翻訳_件名.Size = New System.Drawing.Size(157, 26)
        '
        'tsmi選択範囲の翻訳_件名
        '
        Me.tsmi選択範囲の翻訳_件名.Name = "tsmi選択範囲の翻訳_件名"
        Me.tsmi選択範囲の翻訳_件名.Size = New System.Drawing.Size(156, 22)
        Me.tsmi選択範囲の翻訳_件名.Text = "選択範囲の翻訳"
        '
        'SplitContainer9
        '
        Me.SplitContainer9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer9.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer9.Name = "SplitContainer9"
        '
        'SplitContainer9.Panel1
        '
        Me.SplitContainer9.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer9.Panel1.Controls.Add(Me.TextBox5)
        '
        'SplitContainer9.Panel2
        '
        Me.SplitContainer9.Panel2.Controls.Add(Me.SplitContainer11)
        Me.SplitContainer9.Size = New System.Drawing.Size(519, 358)
        Me.SplitContainer9.SplitterDistance = 53
        Me.SplitContainer9.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(4, 189)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(45, 13)
        Me.TextBox5.TabIndex = 3
        Me.TextBox5.Text = "本文"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer11
        '
        Me.SplitContainer11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer11.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer11.Name = "SplitContainer11"
        Me.SplitContainer11.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer11.Panel1
        '
        Me.SplitContainer11.Panel1.Controls.Add(Me.SplitContainer13)
        '
        'SplitContainer11.Panel2
        '
        Me.SplitContainer11.Panel2.Controls.Add(Me.txOrgn)
        Me.SplitContainer11.Size = New System.Drawing.Size(462, 358)
        Me.SplitContainer11.SplitterDistance = 25
        Me.SplitContainer11.TabIndex = 0
        '
        'SplitContainer13
        '
        Me.SplitContainer13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer13.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer13.Name = "SplitContainer13"
        '
        'SplitContainer13.Panel1
        '
        Me.SplitContainer13.Panel1.Controls.Add(Me.SplitContainer15)
        '
        'SplitContainer13.Panel2
        '
        Me.SplitContainer13.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer13.Panel2.Controls.Add(Me.RB検証後)
        Me.SplitContainer13.Panel2.Controls.Add(Me.RB原文)
        Me.SplitContainer13.Size = New System.Drawing.Size(462, 25)
        Me.SplitContainer13.SplitterDistance = 264
        Me.SplitContainer13.TabIndex = 0
        '
        'SplitContainer15
        '
        Me.SplitContainer15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer15.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer15.Name = "SplitContainer15"
        '
        'SplitContainer15.Panel1
        '
        Me.SplitContainer15.Panel1.Controls.Add(Me.TextBox9)
        '
        'SplitContainer15.Panel2
        '
        Me.SplitContainer15.Panel2.Controls.Add(Me.TBtransOrg)
        Me.SplitContainer15.Size = New System.Drawing.Size(264, 25)
        Me.SplitContainer15.SplitterDistance = 99
        Me.SplitContainer15.TabIndex = 0
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(3, 6)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(93, 12)
        Me.TextBox9.TabIndex = 3
        Me.TextBox9.Text = "文字サイズ"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBtransOrg
        '
        Me.TBtransOrg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtransOrg.AutoSize = False
        Me.TBtransOrg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TBtransOrg.LargeChange = 10
        Me.TBtransOrg.Location = New System.Drawing.Point(3, 6)
        Me.TBtransOrg.Maximum = 100
        Me.TBtransOrg.Name = "TBtransOrg"
        Me.TBtransOrg.Size = New System.Drawing.Size(155, 16)
        Me.TBtransOrg.TabIndex = 3
        Me.TBtransOrg.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'RB検証後
        '
        Me.RB検証後.AutoSize = True
        Me.RB検証後.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RB検証後.Location = New System.Drawing.Point(64, 5)
        Me.RB検証後.Name = "RB検証後"
        Me.RB検証後.Size = New System.Drawing.Size(62, 16)
        Me.RB検証後.TabIndex = 1
        Me.RB検証後.TabStop = True
        Me.RB検証後.Text = "検証後"
        Me.ToolTip1.SetToolTip(Me.RB検証後, "翻訳検証にチェックすると有効になり、翻訳後の文章を翻訳前の言語で逆に翻訳した結果を表示します。原文を選択すれば原文を表示します。")
        Me.RB検証後.UseVisualStyleBackColor = True
        '
        'RB原文
        '
        Me.RB原文.AutoSize = True
        Me.RB原文.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RB原文.Location = New System.Drawing.Point(9, 5)
        Me.RB原文.Name = "RB原文"
        Me.RB原文.Size = New System.Drawing.Size(49, 16)
        Me.RB原文.TabIndex = 0
        Me.RB原文.TabStop = True
        Me.RB原文.Text = "原文"
        Me.ToolTip1.SetToolTip(Me.RB原文, "翻訳検証にチェックすると有効になり、翻訳後に翻訳前の文書を表示します。検証後を選択すれば翻訳後から逆に翻訳した結果を表示します。")
        Me.RB原文.UseVisualStyleBackColor = True
        '
        'txOrgn
        '
        Me.txOrgn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txOrgn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txOrgn.ContextMenuStrip = Me.cms選択範囲の翻訳_本文
        Me.txOrgn.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txOrgn.Location = New System.Drawing.Point(0, 3)
        Me.txOrgn.Multiline = True
        Me.txOrgn.Name = "txOrgn"
        Me.txOrgn.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txOrgn.Size = New System.Drawing.Size(459, 323)
        Me.txOrgn.TabIndex = 2
        '
        'cms選択範囲の翻訳_本文
        '
        Me.cms選択範囲の翻訳_本文.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms選択範囲の翻訳_本文.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi選択範囲の翻訳_本文})
        Me.cms選択範囲の翻訳_本文.Name = "cms選択範囲の翻訳_本文"
        Me.cms選択範囲の翻訳_本文.Size = New System.Drawing.Size(157, 26)
        '
        'tsmi選択範囲の翻訳_本文
        '
        Me.tsmi選択範囲の翻訳_本文.Name = "tsmi選択範囲の翻訳_本文"
        Me.tsmi選択範囲の翻訳_本文.Size = New System.Drawing.Size(156, 22)
        Me.tsmi選択範囲の翻訳_本文.Text = "選択範囲の翻訳"
        '
        'SplitContainer4
        '
        Me.SplitContainer4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer4.Panel1.Controls.Add(Me.TextBox2)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer4.Size = New System.Drawing.Size(511, 418)
        Me.SplitContainer4.SplitterDistance = 26
        Me.SplitContainer4.TabIndex = 0
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(74, 5)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(365, 16)
        Me.TextBox2.TabIndex = 5
        Me.TextBox2.Text = "翻訳後 ・ メール送信"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer6
        '
        Me.SplitContainer6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.SplitContainer8)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.SplitContainer10)
        Me.SplitContainer6.Size = New System.Drawing.Size(511, 388)
        Me.SplitContainer6.SplitterDistance = 26
        Me.SplitContainer6.TabIndex = 0
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer8.Panel1.Controls.Add(Me.TextBox4)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer8.Panel2.Controls.Add(Me.txSubject)
        Me.SplitContainer8.Size = New System.Drawing.Size(511, 26)
        Me.SplitContainer8.SplitterDistance = 52
        Me.SplitContainer8.TabIndex = 0
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(3, 8)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(44, 12)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.Text = "件名"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txSubject
        '
        Me.txSubject.AcceptsReturn = True
        Me.txSubject.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txSubject.BackColor = System.Drawing.SystemColors.Window
        Me.txSubject.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txSubject.ContextMenuStrip = Me.cms選択範囲の翻訳_本文
        Me.txSubject.Font = New System.Drawing.Font("MS UI Gothic", 14.25!)
        Me.txSubject.Location = New System.Drawing.Point(3, 3)
        Me.txSubject.Name = "txSubject"
        Me.txSubject.Size = New System.Drawing.Size(448, 19)
        Me.txSubject.TabIndex = 6
        Me.txSubject.WordWrap = False
        '
        'SplitContainer10
        '
        Me.SplitContainer10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer10.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer10.Name = "SplitContainer10"
        '
        'SplitContainer10.Panel1
        '
        Me.SplitContainer10.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer10.Panel1.Controls.Add(Me.TextBox6)
        '
        'SplitContainer10.Panel2
        '
        Me.SplitContainer10.Panel2.Controls.Add(Me.SplitContainer12)
        Me.SplitContainer10.Size = New System.Drawing.Size(511, 358)
        Me.SplitContainer10.SplitterDistance = 51
        Me.SplitContainer10.TabIndex = 0
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(3, 189)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(44, 13)
        Me.TextBox6.TabIndex = 4
        Me.TextBox6.Text = "本文"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer12
        '
        Me.SplitContainer12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer12.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer12.Name = "SplitContainer12"
        Me.SplitContainer12.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer12.Panel1
        '
        Me.SplitContainer12.Panel1.Controls.Add(Me.SplitContainer14)
        '
        'SplitContainer12.Panel2
        '
        Me.SplitContainer12.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer12.Panel2.Controls.Add(Me.txBody)
        Me.SplitContainer12.Size = New System.Drawing.Size(456, 358)
        Me.SplitContainer12.SplitterDistance = 25
        Me.SplitContainer12.TabIndex = 0
        '
        'SplitContainer14
        '
        Me.SplitContainer14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer14.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer14.Name = "SplitContainer14"
        '
        'SplitContainer14.Panel1
        '
        Me.SplitContainer14.Panel1.Controls.Add(Me.SplitContainer16)
        '
        'SplitContainer14.Panel2
        '
        Me.SplitContainer14.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer14.Panel2.Controls.Add(Me.CB翻訳検証)
        Me.SplitContainer14.Size = New System.Drawing.Size(456, 25)
        Me.SplitContainer14.SplitterDistance = 268
        Me.SplitContainer14.TabIndex = 0
        '
        'SplitContainer16
        '
        Me.SplitContainer16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer16.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer16.Name = "SplitContainer16"
        '
        'SplitContainer16.Panel1
        '
        Me.SplitContainer16.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer16.Panel1.Controls.Add(Me.TextBox10)
        '
        'SplitContainer16.Panel2
        '
        Me.SplitContainer16.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer16.Panel2.Controls.Add(Me.TBtranslated)
        Me.SplitContainer16.Size = New System.Drawing.Size(268, 25)
        Me.SplitContainer16.SplitterDistance = 106
        Me.SplitContainer16.TabIndex = 0
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(4, 6)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(99, 12)
        Me.TextBox10.TabIndex = 4
        Me.TextBox10.Text = "文字サイズ"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TBtranslated
        '
        Me.TBtranslated.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtranslated.AutoSize = False
        Me.TBtranslated.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TBtranslated.LargeChange = 10
        Me.TBtranslated.Location = New System.Drawing.Point(3, 5)
        Me.TBtranslated.Maximum = 100
        Me.TBtranslated.Name = "TBtranslated"
        Me.TBtranslated.Size = New System.Drawing.Size(154, 17)
        Me.TBtranslated.TabIndex = 2
        Me.TBtranslated.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CB翻訳検証
        '
        Me.CB翻訳検証.AutoSize = True
        Me.CB翻訳検証.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CB翻訳検証.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CB翻訳検証.Location = New System.Drawing.Point(12, 6)
        Me.CB翻訳検証.Name = "CB翻訳検証"
        Me.CB翻訳検証.Size = New System.Drawing.Size(76, 16)
        Me.CB翻訳検証.TabIndex = 8
        Me.CB翻訳検証.Text = "翻訳検証"
        Me.CB翻訳検証.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.CB翻訳検証, "翻訳後の文章が相手にどう伝わるか翻訳前の言語で逆翻訳したいときにチェックを入れて翻訳ボタンをクリックします。")
        Me.CB翻訳検証.UseVisualStyleBackColor = False
        '
        'txBody
        '
        Me.txBody.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txBody.BackColor = System.Drawing.SystemColors.Window
        Me.txBody.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txBody.ContextMenuStrip = Me.cms選択範囲の翻訳_本文
        Me.txBody.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txBody.Location = New System.Drawing.Point(3, 2)
        Me.txBody.Multiline = True
        Me.txBody.Name = "txBody"
        Me.txBody.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txBody.Size = New System.Drawing.Size(450, 324)
        Me.txBody.TabIndex = 10
        '
        'TB件名非表示
        '
        Me.TB件名非表示.Location = New System.Drawing.Point(332, 531)
        Me.TB件名非表示.Multiline = True
        Me.TB件名非表示.Name = "TB件名非表示"
        Me.TB件名非表示.Size = New System.Drawing.Size(100, 19)
        Me.TB件名非表示.TabIndex = 2
        Me.TB件名非表示.Visible = False
        '
        'TB本文非表示
        '
        Me.TB本文非表示.Location = New System.Drawing.Point(489, 494)
        Me.TB本文非表示.Multiline = True
        Me.TB本文非表示.Name = "TB本文非表示"
        Me.TB本文非表示.Size = New System.Drawing.Size(112, 8)
        Me.TB本文非表示.TabIndex = 3
        Me.TB本文非表示.Visible = False
        '
        'TE翻訳検証点滅
        '
        Me.TE翻訳検証点滅.Interval = 3000
        '
        'Form8
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1044, 495)
        Me.Controls.Add(Me.TB本文非表示)
        Me.Controls.Add(Me.TB件名非表示)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form8"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ちょっとめーる翻訳"
        AddHandler Me.Load, AddressOf Me.Form8_Load
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer17.Panel1.ResumeLayout(False)
        Me.SplitContainer17.Panel1.PerformLayout()
        Me.SplitContainer17.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer17.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer18.Panel1.ResumeLayout(False)
        Me.SplitContainer18.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer18.ResumeLayout(False)
        Me.SplitContainer19.Panel1.ResumeLayout(False)
        Me.SplitContainer19.Panel1.PerformLayout()
        Me.SplitContainer19.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer19.ResumeLayout(False)
        Me.SplitContainer20.Panel1.ResumeLayout(False)
        Me.SplitContainer20.Panel1.PerformLayout()
        Me.SplitContainer20.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer20.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel1.PerformLayout()
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.Panel2.PerformLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        Me.cms選択範囲の翻訳_件名.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel1.PerformLayout()
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer9.ResumeLayout(False)
        Me.SplitContainer11.Panel1.ResumeLayout(False)
        Me.SplitContainer11.Panel2.ResumeLayout(False)
        Me.SplitContainer11.Panel2.PerformLayout()
        CType(Me.SplitContainer11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer11.ResumeLayout(False)
        Me.SplitContainer13.Panel1.ResumeLayout(False)
        Me.SplitContainer13.Panel2.ResumeLayout(False)
        Me.SplitContainer13.Panel2.PerformLayout()
        CType(Me.SplitContainer13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer13.ResumeLayout(False)
        Me.SplitContainer15.Panel1.ResumeLayout(False)
        Me.SplitContainer15.Panel1.PerformLayout()
        Me.SplitContainer15.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer15.ResumeLayout(False)
        CType(Me.TBtransOrg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms選択範囲の翻訳_本文.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel1.PerformLayout()
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel1.PerformLayout()
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        Me.SplitContainer8.Panel2.PerformLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel1.PerformLayout()
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer10.ResumeLayout(False)
        Me.SplitContainer12.Panel1.ResumeLayout(False)
        Me.SplitContainer12.Panel2.ResumeLayout(False)
        Me.SplitContainer12.Panel2.PerformLayout()
        CType(Me.SplitContainer12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer12.ResumeLayout(False)
        Me.SplitContainer14.Panel1.ResumeLayout(False)
        Me.SplitContainer14.Panel2.ResumeLayout(False)
        Me.SplitContainer14.Panel2.PerformLayout()
        CType(Me.SplitContainer14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer14.ResumeLayout(False)
        Me.SplitContainer16.Panel1.ResumeLayout(False)
        Me.SplitContainer16.Panel1.PerformLayout()
        Me.SplitContainer16.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer16.ResumeLayout(False)
        CType(Me.TBtranslated, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer4 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer5 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer6 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer7 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer8 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer9 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer10 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer11 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer13 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer15 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer12 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer14 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer16 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txOrgnSubj As System.Windows.Forms.TextBox
    Friend WithEvents txSubject As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TBtransOrg As System.Windows.Forms.TrackBar
    Friend WithEvents TBtranslated As System.Windows.Forms.TrackBar
    Friend WithEvents txOrgn As System.Windows.Forms.TextBox
    Friend WithEvents txBody As System.Windows.Forms.TextBox
    Friend WithEvents cms選択範囲の翻訳_件名 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmi選択範囲の翻訳_件名 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cms選択範囲の翻訳_本文 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmi選択範囲の翻訳_本文 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SplitContainer17 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer18 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer19 As System.Windows.Forms.SplitContainer
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents cbTargetsOfTranslate As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents cbLang As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 終了ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 翻訳ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 翻訳音声ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 翻訳中止ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents メール送受信ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 設定ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CB翻訳検証 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TB件名非表示 As System.Windows.Forms.TextBox
    Friend WithEvents TB本文非表示 As System.Windows.Forms.TextBox
    Friend WithEvents RB原文 As System.Windows.Forms.RadioButton
    Friend WithEvents RB検証後 As System.Windows.Forms.RadioButton
    Friend WithEvents TE翻訳検証点滅 As System.Windows.Forms.Timer
    Friend WithEvents SplitContainer20 As System.Windows.Forms.SplitContainer
End Class
End Namespace
