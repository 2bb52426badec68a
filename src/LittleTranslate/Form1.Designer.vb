Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer21 = New System.Windows.Forms.SplitContainer()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.cbTargetsOfTranslate = New System.Windows.Forms.ComboBox()
        Me.SplitContainer22 = New System.Windows.Forms.SplitContainer()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.cbLang = New System.Windows.Forms.ComboBox()
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer29 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer34 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer36 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer39 = New System.Windows.Forms.SplitContainer()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.SplitContainer40 = New System.Windows.Forms.SplitContainer()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.SplitContainer35 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer37 = New System.Windows.Forms.SplitContainer()
        Me.txRecipient = New System.Windows.Forms.TextBox()
        Me.txSender = New System.Windows.Forms.TextBox()
        Me.SplitContainer38 = New System.Windows.Forms.SplitContainer()
        Me.txCC = New System.Windows.Forms.TextBox()
        Me.txDeliveryTime = New System.Windows.Forms.TextBox()
        Me.SplitContainer30 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer31 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer33 = New System.Windows.Forms.SplitContainer()
        Me.btn添付ファイル = New System.Windows.Forms.Button()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.lb添付ファイル = New System.Windows.Forms.ListBox()
        Me.cms添付ファイルコンテキスト = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmi選択を取り消し = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmiファイルを選択する = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer18 = New System.Windows.Forms.SplitContainer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer19 = New System.Windows.Forms.SplitContainer()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TB件名非表示 = New System.Windows.Forms.TextBox()
        Me.cms選択範囲の翻訳_件名 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmi選択範囲の翻訳_件名 = New System.Windows.Forms.ToolStripMenuItem()
        Me.txOrgnSubj = New System.Windows.Forms.TextBox()
        Me.SplitContainer20 = New System.Windows.Forms.SplitContainer()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.txSubject = New System.Windows.Forms.TextBox()
        Me.SplitContainer8 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer9 = New System.Windows.Forms.SplitContainer()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.SplitContainer23 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer24 = New System.Windows.Forms.SplitContainer()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.SplitContainer25 = New System.Windows.Forms.SplitContainer()
        Me.TBtransOrg = New System.Windows.Forms.TrackBar()
        Me.RB検証後 = New System.Windows.Forms.RadioButton()
        Me.RB原文 = New System.Windows.Forms.RadioButton()
        Me.TB本文非表示 = New System.Windows.Forms.TextBox()
        Me.cms選択範囲の翻訳_本文 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmi選択範囲の翻訳_本文 = New System.Windows.Forms.ToolStripMenuItem()
        Me.txOrgn = New System.Windows.Forms.TextBox()
        Me.SplitContainer10 = New System.Windows.Forms.SplitContainer()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.SplitContainer26 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer27 = New System.Windows.Forms.SplitContainer()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.SplitContainer28 = New System.Windows.Forms.SplitContainer()
        Me.TBtranslated = New System.Windows.Forms.TrackBar()
        Me.CB翻訳検証 = New System.Windows.Forms.CheckBox()
        Me.txBody = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TE翻訳検証点滅 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.SplitContainer21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer21.Panel1.SuspendLayout()
        Me.SplitContainer21.Panel2.SuspendLayout()
        Me.SplitContainer21.SuspendLayout()
        CType(Me.SplitContainer22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer22.Panel1.SuspendLayout()
        Me.SplitContainer22.Panel2.SuspendLayout()
        Me.SplitContainer22.SuspendLayout()
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        CType(Me.SplitContainer29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer29.Panel1.SuspendLayout()
        Me.SplitContainer29.Panel2.SuspendLayout()
        Me.SplitContainer29.SuspendLayout()
        CType(Me.SplitContainer34, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer34.Panel1.SuspendLayout()
        Me.SplitContainer34.Panel2.SuspendLayout()
        Me.SplitContainer34.SuspendLayout()
        CType(Me.SplitContainer36, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer36.Panel1.SuspendLayout()
        Me.SplitContainer36.Panel2.SuspendLayout()
        Me.SplitContainer36.SuspendLayout()
        CType(Me.SplitContainer39, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer39.Panel1.SuspendLayout()
        Me.SplitContainer39.Panel2.SuspendLayout()
        Me.SplitContainer39.SuspendLayout()
        CType(Me.SplitContainer40, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer40.Panel1.SuspendLayout()
        Me.SplitContainer40.Panel2.SuspendLayout()
        Me.SplitContainer40.SuspendLayout()
        CType(Me.SplitContainer35, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer35.Panel1.SuspendLayout()
        Me.SplitContainer35.Panel2.SuspendLayout()
        Me.SplitContainer35.SuspendLayout()
        CType(Me.SplitContainer37, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer37.Panel1.SuspendLayout()
        Me.SplitContainer37.Panel2.SuspendLayout()
        Me.SplitContainer37.SuspendLayout()
        CType(Me.SplitContainer38, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer38.Panel1.SuspendLayout()
        Me.SplitContainer38.Panel2.SuspendLayout()
        Me.SplitContainer38.SuspendLayout()
        CType(Me.SplitContainer30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer30.Panel1.SuspendLayout()
        Me.SplitContainer30.Panel2.SuspendLayout()
        Me.SplitContainer30.SuspendLayout()
        CType(Me.SplitContainer31, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer31.Panel1.SuspendLayout()
        Me.SplitContainer31.SuspendLayout()
        CType(Me.SplitContainer33, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer33.Panel1.SuspendLayout()
        Me.SplitContainer33.SuspendLayout()
        Me.cms添付ファイルコンテキスト.SuspendLayout()
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        CType(Me.SplitContainer18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer18.Panel1.SuspendLayout()
        Me.SplitContainer18.Panel2.SuspendLayout()
        Me.SplitContainer18.SuspendLayout()
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        CType(Me.SplitContainer19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer19.Panel1.SuspendLayout()
        Me.SplitContainer19.Panel2.SuspendLayout()
        Me.SplitContainer19.SuspendLayout()
        Me.cms選択範囲の翻訳_件名.SuspendLayout()
        CType(Me.SplitContainer20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer20.Panel1.SuspendLayout()
        Me.SplitContainer20.Panel2.SuspendLayout()
        Me.SplitContainer20.SuspendLayout()
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer8.Panel1.SuspendLayout()
        Me.SplitContainer8.Panel2.SuspendLayout()
        Me.SplitContainer8.SuspendLayout()
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer9.Panel1.SuspendLayout()
        Me.SplitContainer9.Panel2.SuspendLayout()
        Me.SplitContainer9.SuspendLayout()
        CType(Me.SplitContainer23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer23.Panel1.SuspendLayout()
        Me.SplitContainer23.Panel2.SuspendLayout()
        Me.SplitContainer23.SuspendLayout()
        CType(Me.SplitContainer24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer24.Panel1.SuspendLayout()
        Me.SplitContainer24.Panel2.SuspendLayout()
        Me.SplitContainer24.SuspendLayout()
        CType(Me.SplitContainer25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer25.Panel1.SuspendLayout()
        Me.SplitContainer25.Panel2.SuspendLayout()
        Me.SplitContainer25.SuspendLayout()
        CType(Me.TBtransOrg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cms選択範囲の翻訳_本文.SuspendLayout()
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer10.Panel1.SuspendLayout()
        Me.SplitContainer10.Panel2.SuspendLayout()
        Me.SplitContainer10.SuspendLayout()
        CType(Me.SplitContainer26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer26.Panel1.SuspendLayout()
        Me.SplitContainer26.Panel2.SuspendLayout()
        Me.SplitContainer26.SuspendLayout()
        CType(Me.SplitContainer27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer27.Panel1.SuspendLayout()
        Me.SplitContainer27.Panel2.SuspendLayout()
        Me.SplitContainer27.SuspendLayout()
        CType(Me.SplitContainer28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer28.Panel1.SuspendLayout()
        Me.SplitContainer28.Panel2.SuspendLayout()
        Me.SplitContainer28.SuspendLayout()
        CType(Me.TBtranslated, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainer1.Location = New System.Drawing.Point(2, 5)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.MenuStrip1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1034, 620)
        Me.SplitContainer1.SplitterDistance = 31
        Me.SplitContainer1.TabIndex = 0
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MenuStrip1.BackColor = System.Drawing.Color.Transparent
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9})
        Me.MenuStrip1.Location = New System.Drawing.Point(3, 4)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(508, 24)
        Me.MenuStrip1.TabIndex = 4
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(47, 20)
        Me.ToolStripMenuItem1.Text = "終了"
        AddHandler Me.ToolStripMenuItem1.Click, AddressOf Me.終了_Click
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(47, 20)
        Me.ToolStripMenuItem2.Text = "送信"
        AddHandler Me.ToolStripMenuItem2.Click, AddressOf Me.送信_Click
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(75, 20)
        Me.ToolStripMenuItem3.Text = "送信履歴"
        AddHandler Me.ToolStripMenuItem3.Click, AddressOf Me.送信履歴_Click
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(47, 20)
        Me.ToolStripMenuItem4.Text = "受信"
        AddHandler Me.ToolStripMenuItem4.Click, AddressOf Me.受信_Click
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(47, 20)
        Me.ToolStripMenuItem5.Text = "翻訳"
        AddHandler Me.ToolStripMenuItem5.Click, AddressOf Me.翻訳_Click
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(61, 20)
        Me.ToolStripMenuItem6.Text = "翻訳♪"
        AddHandler Me.ToolStripMenuItem6.Click, AddressOf Me.翻訳音声_Click
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(75, 20)
        Me.ToolStripMenuItem7.Text = "翻訳中止"
        AddHandler Me.ToolStripMenuItem7.Click, AddressOf Me.翻訳中止_Click
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(47, 20)
        Me.ToolStripMenuItem8.Text = "設定"
        AddHandler Me.ToolStripMenuItem8.Click, AddressOf Me.設定_Click
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(54, 20)
        Me.ToolStripMenuItem9.Text = "ヘルプ"
        AddHandler Me.ToolStripMenuItem9.Click, AddressOf Me.ヘルプ_Click
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Size = New System.Drawing.Size(1034, 585)
        Me.SplitContainer2.SplitterDistance = 27
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.SplitContainer21)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SplitContainer22)
        Me.SplitContainer3.Size = New System.Drawing.Size(1034, 27)
        Me.SplitContainer3.SplitterDistance = 510
        Me.SplitContainer3.TabIndex = 0
        '
        'SplitContainer21
        '
        Me.SplitContainer21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer21.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer21.Name = "SplitContainer21"
        '
        'SplitContainer21.Panel1
        '
        Me.SplitContainer21.Panel1.Controls.Add(Me.TextBox7)
        '
        'SplitContainer21.Panel2
        '
        Me.SplitContainer21.Panel2.Controls.Add(Me.cbTargetsOfTranslate)
        Me.SplitContainer21.Size = New System.Drawing.Size(510, 27)
        Me.SplitContainer21.SplitterDistance = 108
        Me.SplitContainer21.TabIndex = 0
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(2, 6)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(100, 12)
        Me.TextBox7.TabIndex = 2
        Me.TextBox7.Text = "選択対象"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbTargetsOfTranslate
        '
        Me.cbTargetsOfTranslate.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cbTargetsOfTranslate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTargetsOfTranslate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cbTargetsOfTranslate.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cbTargetsOfTranslate.FormattingEnabled = True
        Me.cbTargetsOfTranslate.ItemHeight = 13
        Me.cbTargetsOfTranslate.Location = New System.Drawing.Point(4, 3)
        Me.cbTargetsOfTranslate.Name = "cbTargetsOfTranslate"
        Me.cbTargetsOfTranslate.Size = New System.Drawing.Size(200, 21)
        Me.cbTargetsOfTranslate.TabIndex = 8
        '
        'SplitContainer22
        '
        Me.SplitContainer22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer22.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer22.Name = "SplitContainer22"
        '
        'SplitContainer22.Panel1
        '
        Me.SplitContainer22.Panel1.Controls.Add(Me.TextBox8)
        '
        'SplitContainer22.Panel2
        '
        Me.SplitContainer22.Panel2.Controls.Add(Me.cbLang)
        Me.SplitContainer22.Size = New System.Drawing.Size(520, 27)
        Me.SplitContainer22.SplitterDistance = 119
        Me.SplitContainer22.TabIndex = 0
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(2, 6)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(113, 12)
        Me.TextBox8.TabIndex = 3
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
        Me.cbLang.Location = New System.Drawing.Point(3, 1)
        Me.cbLang.Name = "cbLang"
        Me.cbLang.Size = New System.Drawing.Size(200, 21)
        Me.cbLang.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.cbLang, "翻訳元と翻訳先の言語を選択してください。")
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        Me.SplitContainer4.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.SplitContainer29)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Size = New System.Drawing.Size(1034, 554)
        Me.SplitContainer4.SplitterDistance = 120
        Me.SplitContainer4.TabIndex = 0
        '
        'SplitContainer29
        '
        Me.SplitContainer29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer29.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer29.Name = "SplitContainer29"
        '
        'SplitContainer29.Panel1
        '
        Me.SplitContainer29.Panel1.Controls.Add(Me.SplitContainer34)
        '
        'SplitContainer29.Panel2
        '
        Me.SplitContainer29.Panel2.Controls.Add(Me.SplitContainer30)
        Me.SplitContainer29.Size = New System.Drawing.Size(1034, 120)
        Me.SplitContainer29.SplitterDistance = 510
        Me.SplitContainer29.TabIndex = 0
        '
        'SplitContainer34
        '
        Me.SplitContainer34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer34.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer34.Name = "SplitContainer34"
        '
        'SplitContainer34.Panel1
        '
        Me.SplitContainer34.Panel1.Controls.Add(Me.SplitContainer36)
        '
        'SplitContainer34.Panel2
        '
        Me.SplitContainer34.Panel2.Controls.Add(Me.SplitContainer35)
        Me.SplitContainer34.Size = New System.Drawing.Size(510, 120)
        Me.SplitContainer34.SplitterDistance = 108
        Me.SplitContainer34.TabIndex = 0
        '
        'SplitContainer36
        '
        Me.SplitContainer36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer36.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer36.Name = "SplitContainer36"
        Me.SplitContainer36.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer36.Panel1
        '
        Me.SplitContainer36.Panel1.Controls.Add(Me.SplitContainer39)
        '
        'SplitContainer36.Panel2
        '
        Me.SplitContainer36.Panel2.Controls.Add(Me.SplitContainer40)
        Me.SplitContainer36.Size = New System.Drawing.Size(108, 120)
        Me.SplitContainer36.SplitterDistance = 52
        Me.SplitContainer36.TabIndex = 0
        '
        'SplitContainer39
        '
        Me.SplitContainer39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer39.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer39.Name = "SplitContainer39"
        Me.SplitContainer39.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer39.Panel1
        '
        Me.SplitContainer39.Panel1.Controls.Add(Me.TextBox13)
        '
        'SplitContainer39.Panel2
        '
        Me.SplitContainer39.Panel2.Controls.Add(Me.TextBox11)
        Me.SplitContainer39.Size = New System.Drawing.Size(108, 52)
        Me.SplitContainer39.SplitterDistance = 25
        Me.SplitContainer39.TabIndex = 0
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox13.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(2, 7)
        Me.TextBox13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(102, 12)
        Me.TextBox13.TabIndex = 2
        Me.TextBox13.Text = "宛先"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(3, 7)
        Me.TextBox11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(102, 12)
        Me.TextBox11.TabIndex = 0
        Me.TextBox11.Text = "送信者"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer40
        '
        Me.SplitContainer40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer40.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer40.Name = "SplitContainer40"
        Me.SplitContainer40.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer40.Panel1
        '
        Me.SplitContainer40.Panel1.Controls.Add(Me.TextBox12)
        '
        'SplitContainer40.Panel2
        '
        Me.SplitContainer40.Panel2.Controls.Add(Me.TextBox14)
        Me.SplitContainer40.Size = New System.Drawing.Size(108, 64)
        Me.SplitContainer40.SplitterDistance = 31
        Me.SplitContainer40.TabIndex = 0
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox12.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(2, 7)
        Me.TextBox12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(102, 12)
        Me.TextBox12.TabIndex = 3
        Me.TextBox12.Text = "CC"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(2, 7)
        Me.TextBox14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(102, 12)
        Me.TextBox14.TabIndex = 4
        Me.TextBox14.Text = "日時"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer35
        '
        Me.SplitContainer35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer35.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer35.Name = "SplitContainer35"
        Me.SplitContainer35.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer35.Panel1
        '
        Me.SplitContainer35.Panel1.Controls.Add(Me.SplitContainer37)
        '
        'SplitContainer35.Panel2
        '
        Me.SplitContainer35.Panel2.Controls.Add(Me.SplitContainer38)
        Me.SplitContainer35.Size = New System.Drawing.Size(398, 120)
        Me.SplitContainer35.SplitterDistance = 53
        Me.SplitContainer35.TabIndex = 0
        '
        'SplitContainer37
        '
        Me.SplitContainer37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer37.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer37.Name = "SplitContainer37"
        Me.SplitContainer37.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer37.Panel1
        '
        Me.SplitContainer37.Panel1.Controls.Add(Me.txRecipient)
        '
        'SplitContainer37.Panel2
        '
        Me.SplitContainer37.Panel2.Controls.Add(Me.txSender)
        Me.SplitContainer37.Size = New System.Drawing.Size(398, 53)
        Me.SplitContainer37.SplitterDistance = 25
        Me.SplitContainer37.TabIndex = 0
        '
        'txRecipient
        '
        Me.txRecipient.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txRecipient.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txRecipient.Location = New System.Drawing.Point(0, 0)
        Me.txRecipient.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.txRecipient.Multiline = True
        Me.txRecipient.Name = "txRecipient"
        Me.txRecipient.Size = New System.Drawing.Size(398, 28)
        Me.txRecipient.TabIndex = 6
        '
        'txSender
        '
        Me.txSender.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txSender.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txSender.Location = New System.Drawing.Point(0, 0)
        Me.txSender.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.txSender.Multiline = True
        Me.txSender.Name = "txSender"
        Me.txSender.Size = New System.Drawing.Size(398, 26)
        Me.txSender.TabIndex = 5
        '
        'SplitContainer38
        '
        Me.SplitContainer38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer38.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer38.Name = "SplitContainer38"
        Me.SplitContainer38.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer38.Panel1
        '
        Me.SplitContainer38.Panel1.Controls.Add(Me.txCC)
        '
        'SplitContainer38.Panel2
        '
        Me.SplitContainer38.Panel2.Controls.Add(Me.txDeliveryTime)
        Me.SplitContainer38.Size = New System.Drawing.Size(398, 63)
        Me.SplitContainer38.SplitterDistance = 30
        Me.SplitContainer38.TabIndex = 0
        '
        'txCC
        '
        Me.txCC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txCC.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txCC.Location = New System.Drawing.Point(0, 0)
        Me.txCC.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.txCC.Multiline = True
        Me.txCC.Name = "txCC"
        Me.txCC.Size = New System.Drawing.Size(398, 30)
        Me.txCC.TabIndex = 7
        '
        'txDeliveryTime
        '
        Me.txDeliveryTime.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txDeliveryTime.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txDeliveryTime.Location = New System.Drawing.Point(0, 0)
        Me.txDeliveryTime.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.txDeliveryTime.Multiline = True
        Me.txDeliveryTime.Name = "txDeliveryTime"
        Me.txDeliveryTime.Size = New System.Drawing.Size(398, 29)
        Me.txDeliveryTime.TabIndex = 8
        '
        'SplitContainer30
        '
        Me.SplitContainer30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer30.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer30.Name = "SplitContainer30"
        '
        'SplitContainer30.Panel1
        '
        Me.SplitContainer30.Panel1.Controls.Add(Me.SplitContainer31)
        '
        'SplitContainer30.Panel2
        '
        Me.SplitContainer30.Panel2.Controls.Add(Me.lb添付ファイル)
        Me.SplitContainer30.Size = New System.Drawing.Size(520, 120)
        Me.SplitContainer30.SplitterDistance = 171
        Me.SplitContainer30.TabIndex = 0
        '
        'SplitContainer31
        '
        Me.SplitContainer31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer31.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer31.Name = "SplitContainer31"
        Me.SplitContainer31.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer31.Panel1
        '
        Me.SplitContainer31.Panel1.Controls.Add(Me.SplitContainer33)
        Me.SplitContainer31.Size = New System.Drawing.Size(171, 120)
        Me.SplitContainer31.SplitterDistance = 55
        Me.SplitContainer31.TabIndex = 0
        '
        'SplitContainer33
        '
        Me.SplitContainer33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer33.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer33.Name = "SplitContainer33"
        Me.SplitContainer33.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer33.Panel1
        '
        Me.SplitContainer33.Panel1.Controls.Add(Me.btn添付ファイル)
        Me.SplitContainer33.Panel1.Controls.Add(Me.TextBox16)
        Me.SplitContainer33.Size = New System.Drawing.Size(171, 55)
        Me.SplitContainer33.SplitterDistance = 25
        Me.SplitContainer33.TabIndex = 0
        '
        'btn添付ファイル
        '
        Me.btn添付ファイル.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn添付ファイル.BackColor = System.Drawing.Color.LightGray
        Me.btn添付ファイル.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn添付ファイル.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn添付ファイル.Location = New System.Drawing.Point(93, 1)
        Me.btn添付ファイル.Name = "btn添付ファイル"
        Me.btn添付ファイル.Size = New System.Drawing.Size(75, 23)
        Me.btn添付ファイル.TabIndex = 38
        Me.btn添付ファイル.Text = "添付"
        Me.btn添付ファイル.UseCompatibleTextRendering = True
        Me.btn添付ファイル.UseVisualStyleBackColor = False
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(5, 7)
        Me.TextBox16.Margin = New System.Windows.Forms.Padding(3, 3, 3, 0)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(82, 12)
        Me.TextBox16.TabIndex = 2
        Me.TextBox16.Text = "添付ファイル"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lb添付ファイル
        '
        Me.lb添付ファイル.AllowDrop = True
        Me.lb添付ファイル.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.lb添付ファイル.ContextMenuStrip = Me.cms添付ファイルコンテキスト
        Me.lb添付ファイル.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lb添付ファイル.FormattingEnabled = True
        Me.lb添付ファイル.HorizontalScrollbar = True
        Me.lb添付ファイル.ItemHeight = 12
        Me.lb添付ファイル.Location = New System.Drawing.Point(0, 0)
        Me.lb添付ファイル.Margin = New System.Windows.Forms.Padding(2)
        Me.lb添付ファイル.Name = "lb添付ファイル"
        Me.lb添付ファイル.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.lb添付ファイル.Size = New System.Drawing.Size(345, 120)
        Me.lb添付ファイル.TabIndex = 35
        '
        'cms添付ファイルコンテキスト
        '
        Me.cms添付ファイルコンテキスト.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.cms添付ファイルコンテキスト.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi選択を取り消し, Me.tsmiファイルを選択する})
        Me.cms添付ファイルコンテキスト.Name = "ContextMenuStrip1"
        Me.cms添付ファイルコンテキスト.Size = New System.Drawing.Size(161, 48)
        '
        'tsmi選択を取り消し
        '
        Me.tsmi選択を取り消し.Name = "tsmi選択を取り消し"
        Me.tsmi選択を取り消し.Size = New System.Drawing.Size(160, 22)
        Me.tsmi選択を取り消し.Text = "選択を取り消し"
        '
        'tsmiファイルを選択する
        '
        Me.tsmiファイルを選択する.Name = "tsmiファイルを選択する"
        Me.tsmiファイルを選択する.Size = New System.Drawing.Size(160, 22)
        Me.tsmiファイルを選択する.Text = "ファイルを選択する"
        '
        'SplitContainer5
        '
        Me.SplitContainer5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer5.Panel1
        '
        Me.SplitContainer5.Panel1.Controls.Add(Me.SplitContainer18)
        '
        'SplitContainer5.Panel2
        '
        Me.SplitContainer5.Panel2.Controls.Add(Me.SplitContainer6)
        Me.SplitContainer5.Size = New System.Drawing.Size(1034, 430)
        Me.SplitContainer5.SplitterDistance = 25
        Me.SplitContainer5.TabIndex = 0
        '
        'SplitContainer18
        '
        Me.SplitContainer18.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer18.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer18.Name = "SplitContainer18"
        '
        'SplitContainer18.Panel1
        '
        Me.SplitContainer18.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.SplitContainer18.Panel1.Controls.Add(Me.TextBox1)
        '
        'SplitContainer18.Panel2
        '
        Me.SplitContainer18.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.SplitContainer18.Panel2.Controls.Add(Me.TextBox2)
        Me.SplitContainer18.Size = New System.Drawing.Size(1034, 25)
        Me.SplitContainer18.SplitterDistance = 510
        Me.SplitContainer18.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(0, 5)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(507, 17)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "翻訳前"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(0, 5)
        Me.TextBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(516, 20)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "翻訳後 ・ メール送信"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.SplitContainer7)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.SplitContainer8)
        Me.SplitContainer6.Size = New System.Drawing.Size(1034, 401)
        Me.SplitContainer6.SplitterDistance = 27
        Me.SplitContainer6.TabIndex = 0
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer7.Name = "SplitContainer7"
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.SplitContainer19)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.SplitContainer20)
        Me.SplitContainer7.Size = New System.Drawing.Size(1034, 27)
        Me.SplitContainer7.SplitterDistance = 509
        Me.SplitContainer7.TabIndex = 0
        '
        'SplitContainer19
        '
        Me.SplitContainer19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer19.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer19.Name = "SplitContainer19"
        '
        'SplitContainer19.Panel1
        '
        Me.SplitContainer19.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer19.Panel1.Controls.Add(Me.TextBox3)
        '
        'SplitContainer19.Panel2
        '
        Me.SplitContainer19.Panel2.Controls.Add(Me.TB件名非表示)
        Me.SplitContainer19.Panel2.Controls.Add(Me.txOrgnSubj)
        Me.SplitContainer19.Panel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SplitContainer19.Size = New System.Drawing.Size(509, 27)
        Me.SplitContainer19.SplitterDistance = 45
        Me.SplitContainer19.TabIndex = 0
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(4, 4)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox3.TabIndex = 1
        Me.TextBox3.Text = "件名"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TB件名非表示
        '
        Me.TB件名非表示.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB件名非表示.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB件名非表示.ContextMenuStrip = Me.cms選択範囲の翻訳_件名
        Me.TB件名非表示.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TB件名非表示.Location = New System.Drawing.Point(1, 3)
        Me.TB件名非表示.Name = "TB件名非表示"
        Me.TB件名非表示.Size = New System.Drawing.Size(456, 19)
        Me.TB件名非表示.TabIndex = 10
        Me.TB件名非表示.Visible = False
        Me.TB件名非表示.WordWrap = False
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
        'txOrgnSubj
        '
        Me.txOrgnSubj.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txOrgnSubj.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txOrgnSubj.ContextMenuStrip = Me.cms選択範囲の翻訳_件名
        Me.txOrgnSubj.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txOrgnSubj.Location = New System.Drawing.Point(2, 3)
        Me.txOrgnSubj.Name = "txOrgnSubj"
        Me.txOrgnSubj.Size = New System.Drawing.Size(456, 19)
        Me.txOrgnSubj.TabIndex = 9
        Me.txOrgnSubj.WordWrap = False
        '
        'SplitContainer20
        '
        Me.SplitContainer20.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer20.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer20.Name = "SplitContainer20"
        '
        'SplitContainer20.Panel1
        '
        Me.SplitContainer20.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer20.Panel1.Controls.Add(Me.TextBox4)
        '
        'SplitContainer20.Panel2
        '
        Me.SplitContainer20.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer20.Panel2.Controls.Add(Me.txSubject)
        Me.SplitContainer20.Size = New System.Drawing.Size(521, 27)
        Me.SplitContainer20.SplitterDistance = 44
        Me.SplitContainer20.TabIndex = 0
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(3, 5)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(38, 19)
        Me.TextBox4.TabIndex = 2
        Me.TextBox4.Text = "件名"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txSubject
        '
        Me.txSubject.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txSubject.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txSubject.ContextMenuStrip = Me.cms選択範囲の翻訳_件名
        Me.txSubject.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txSubject.Location = New System.Drawing.Point(0, 2)
        Me.txSubject.Name = "txSubject"
        Me.txSubject.Size = New System.Drawing.Size(470, 19)
        Me.txSubject.TabIndex = 5
        Me.txSubject.WordWrap = False
        '
        'SplitContainer8
        '
        Me.SplitContainer8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer8.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer8.Name = "SplitContainer8"
        '
        'SplitContainer8.Panel1
        '
        Me.SplitContainer8.Panel1.Controls.Add(Me.SplitContainer9)
        '
        'SplitContainer8.Panel2
        '
        Me.SplitContainer8.Panel2.Controls.Add(Me.SplitContainer10)
        Me.SplitContainer8.Size = New System.Drawing.Size(1034, 370)
        Me.SplitContainer8.SplitterDistance = 509
        Me.SplitContainer8.TabIndex = 0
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
        Me.SplitContainer9.Panel2.Controls.Add(Me.SplitContainer23)
        Me.SplitContainer9.Size = New System.Drawing.Size(509, 370)
        Me.SplitContainer9.SplitterDistance = 44
        Me.SplitContainer9.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(5, 180)
        Me.TextBox5.Multiline = True
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(36, 21)
        Me.TextBox5.TabIndex = 2
        Me.TextBox5.Text = "本文"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer23
        '
        Me.SplitContainer23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer23.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer23.Name = "SplitContainer23"
        Me.SplitContainer23.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer23.Panel1
        '
        Me.SplitContainer23.Panel1.Controls.Add(Me.SplitContainer24)
        '
        'SplitContainer23.Panel2
        '
        Me.SplitContainer23.Panel2.Controls.Add(Me.TB本文非表示)
        Me.SplitContainer23.Panel2.Controls.Add(Me.txOrgn)
        Me.SplitContainer23.Size = New System.Drawing.Size(461, 370)
        Me.SplitContainer23.SplitterDistance = 28
        Me.SplitContainer23.TabIndex = 0
        '
        'SplitContainer24
        '
        Me.SplitContainer24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer24.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer24.Name = "SplitContainer24"
        '
        'SplitContainer24.Panel1
        '
        Me.SplitContainer24.Panel1.Controls.Add(Me.TextBox9)
        '
        'SplitContainer24.Panel2
        '
        Me.SplitContainer24.Panel2.Controls.Add(Me.SplitContainer25)
        Me.SplitContainer24.Size = New System.Drawing.Size(461, 28)
        Me.SplitContainer24.SplitterDistance = 74
        Me.SplitContainer24.TabIndex = 0
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(8, 6)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(57, 12)
        Me.TextBox9.TabIndex = 2
        Me.TextBox9.Text = "文字サイズ"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer25
        '
        Me.SplitContainer25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer25.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer25.Name = "SplitContainer25"
        '
        'SplitContainer25.Panel1
        '
        Me.SplitContainer25.Panel1.Controls.Add(Me.TBtransOrg)
        '
        'SplitContainer25.Panel2
        '
        Me.SplitContainer25.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer25.Panel2.Controls.Add(Me.RB検証後)
        Me.SplitContainer25.Panel2.Controls.Add(Me.RB原文)
        Me.SplitContainer25.Size = New System.Drawing.Size(383, 28)
        Me.SplitContainer25.SplitterDistance = 115
        Me.SplitContainer25.TabIndex = 0
        '
        'TBtransOrg
        '
        Me.TBtransOrg.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtransOrg.AutoSize = False
        Me.TBtransOrg.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TBtransOrg.LargeChange = 10
        Me.TBtransOrg.Location = New System.Drawing.Point(3, 4)
        Me.TBtransOrg.Maximum = 100
        Me.TBtransOrg.Name = "TBtransOrg"
        Me.TBtransOrg.Size = New System.Drawing.Size(109, 22)
        Me.TBtransOrg.TabIndex = 2
        Me.TBtransOrg.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'RB検証後
        '
        Me.RB検証後.AutoSize = True
        Me.RB検証後.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RB検証後.Location = New System.Drawing.Point(74, 5)
        Me.RB検証後.Name = "RB検証後"
        Me.RB検証後.Size = New System.Drawing.Size(62, 16)
        Me.RB検証後.TabIndex = 3
        Me.RB検証後.TabStop = True
        Me.RB検証後.Text = "検証後"
        Me.ToolTip1.SetToolTip(Me.RB検証後, "翻訳検証にチェックすると有効になり、翻訳後の文章を翻訳前の言語で逆に翻訳した結果を表示します。原文を選択すれば原文を表示します。")
        Me.RB検証後.UseVisualStyleBackColor = True
        '
        'RB原文
        '
        Me.RB原文.AutoSize = True
        Me.RB原文.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold)
        Me.RB原文.Location = New System.Drawing.Point(21, 5)
        Me.RB原文.Name = "RB原文"
        Me.RB原文.Size = New System.Drawing.Size(49, 16)
        Me.RB原文.TabIndex = 2
        Me.RB原文.TabStop = True
        Me.RB原文.Text = "原文"
        Me.ToolTip1.SetToolTip(Me.RB原文, "翻訳検証にチェックすると有効になり、翻訳後に翻訳前の文書を表示します。検証後を選択すれば翻訳後から逆に翻訳した結果を表示します。")
        Me.RB原文.UseVisualStyleBackColor = True
        '
        'TB本文非表示
        '
        Me.TB本文非表示.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TB本文非表示.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TB本文非表示.ContextMenuStrip = Me.cms選択範囲の翻訳_本文
        Me.TB本文非表示.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TB本文非表示.Location = New System.Drawing.Point(-2, 0)
        Me.TB本文非表示.Multiline = True
        Me.TB本文非表示.Name = "TB本文非表示"
        Me.TB本文非表示.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TB本文非表示.Size = New System.Drawing.Size(460, 309)
        Me.TB本文非表示.TabIndex = 2
        Me.TB本文非表示.Visible = False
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
        'txOrgn
        '
        Me.txOrgn.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txOrgn.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txOrgn.ContextMenuStrip = Me.cms選択範囲の翻訳_本文
        Me.txOrgn.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txOrgn.Location = New System.Drawing.Point(0, 0)
        Me.txOrgn.Multiline = True
        Me.txOrgn.Name = "txOrgn"
        Me.txOrgn.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txOrgn.Size = New System.Drawing.Size(461, 335)
        Me.txOrgn.TabIndex = 1
        '
        'SplitContainer10
        '
        Me.SplitContainer10.BackColor = System.Drawing.Color.LightSteelBlue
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
        Me.SplitContainer10.Panel2.Controls.Add(Me.SplitContainer26)
        Me.SplitContainer10.Size = New System.Drawing.Size(521, 370)
        Me.SplitContainer10.SplitterDistance = 44
        Me.SplitContainer10.TabIndex = 0
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(6, 180)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(35, 19)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.Text = "本文"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer26
        '
        Me.SplitContainer26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer26.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer26.Name = "SplitContainer26"
        Me.SplitContainer26.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer26.Panel1
        '
        Me.SplitContainer26.Panel1.Controls.Add(Me.SplitContainer27)
        '
        'SplitContainer26.Panel2
        '
        Me.SplitContainer26.Panel2.Controls.Add(Me.txBody)
        Me.SplitContainer26.Size = New System.Drawing.Size(473, 370)
        Me.SplitContainer26.SplitterDistance = 28
        Me.SplitContainer26.TabIndex = 0
        '
        'SplitContainer27
        '
        Me.SplitContainer27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer27.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer27.Name = "SplitContainer27"
        '
        'SplitContainer27.Panel1
        '
        Me.SplitContainer27.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer27.Panel1.Controls.Add(Me.TextBox10)
        '
        'SplitContainer27.Panel2
        '
        Me.SplitContainer27.Panel2.Controls.Add(Me.SplitContainer28)
        Me.SplitContainer27.Size = New System.Drawing.Size(473, 28)
        Me.SplitContainer27.SplitterDistance = 74
        Me.SplitContainer27.TabIndex = 0
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(10, 6)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(58, 12)
        Me.TextBox10.TabIndex = 3
        Me.TextBox10.Text = "文字サイズ"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SplitContainer28
        '
        Me.SplitContainer28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer28.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer28.Name = "SplitContainer28"
        '
        'SplitContainer28.Panel1
        '
        Me.SplitContainer28.Panel1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer28.Panel1.Controls.Add(Me.TBtranslated)
        '
        'SplitContainer28.Panel2
        '
        Me.SplitContainer28.Panel2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SplitContainer28.Panel2.Controls.Add(Me.CB翻訳検証)
        Me.SplitContainer28.Size = New System.Drawing.Size(395, 28)
        Me.SplitContainer28.SplitterDistance = 132
        Me.SplitContainer28.TabIndex = 0
        '
        'TBtranslated
        '
        Me.TBtranslated.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TBtranslated.AutoSize = False
        Me.TBtranslated.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TBtranslated.LargeChange = 10
        Me.TBtranslated.Location = New System.Drawing.Point(5, 3)
        Me.TBtranslated.Maximum = 100
        Me.TBtranslated.Name = "TBtranslated"
        Me.TBtranslated.Size = New System.Drawing.Size(111, 22)
        Me.TBtranslated.TabIndex = 1
        Me.TBtranslated.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CB翻訳検証
        '
        Me.CB翻訳検証.AutoSize = True
        Me.CB翻訳検証.BackColor = System.Drawing.Color.LightSteelBlue
        Me.CB翻訳検証.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CB翻訳検証.Location = New System.Drawing.Point(12, 5)
        Me.CB翻訳検証.Name = "CB翻訳検証"
        Me.CB翻訳検証.Size = New System.Drawing.Size(76, 16)
        Me.CB翻訳検証.TabIndex = 9
        Me.CB翻訳検証.Text = "翻訳検証"
        Me.CB翻訳検証.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ToolTip1.SetToolTip(Me.CB翻訳検証, "翻訳後の文章が相手にどう伝わるか翻訳前の言語で逆翻訳したいときにチェックを入れて翻訳ボタンをクリックしま" &
        "す。")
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
        Me.txBody.Location = New System.Drawing.Point(0, 0)
        Me.txBody.Multiline = True
        Me.txBody.Name = "txBody"
        Me.txBody.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txBody.Size = New System.Drawing.Size(473, 335)
        Me.txBody.TabIndex = 9
        '
        'ToolTip1
        '
        '
        'TE翻訳検証点滅
        '
        Me.TE翻訳検証点滅.Interval = 3000
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(1044, 633)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Padding = New System.Windows.Forms.Padding(5)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ちょっとめーる翻訳"
        AddHandler Me.Load, AddressOf Me.Form1_Load
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer21.Panel1.ResumeLayout(False)
        Me.SplitContainer21.Panel1.PerformLayout()
        Me.SplitContainer21.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer21.ResumeLayout(False)
        Me.SplitContainer22.Panel1.ResumeLayout(False)
        Me.SplitContainer22.Panel1.PerformLayout()
        Me.SplitContainer22.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer22.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer4.ResumeLayout(False)
        Me.SplitContainer29.Panel1.ResumeLayout(False)
        Me.SplitContainer29.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer29.ResumeLayout(False)
        Me.SplitContainer34.Panel1.ResumeLayout(False)
        Me.SplitContainer34.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer34, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer34.ResumeLayout(False)
        Me.SplitContainer36.Panel1.ResumeLayout(False)
        Me.SplitContainer36.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer36, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer36.ResumeLayout(False)
        Me.SplitContainer39.Panel1.ResumeLayout(False)
        Me.SplitContainer39.Panel1.PerformLayout()
        Me.SplitContainer39.Panel2.ResumeLayout(False)
        Me.SplitContainer39.Panel2.PerformLayout()
        CType(Me.SplitContainer39, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer39.ResumeLayout(False)
        Me.SplitContainer40.Panel1.ResumeLayout(False)
        Me.SplitContainer40.Panel1.PerformLayout()
        Me.SplitContainer40.Panel2.ResumeLayout(False)
        Me.SplitContainer40.Panel2.PerformLayout()
        CType(Me.SplitContainer40, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer40.ResumeLayout(False)
        Me.SplitContainer35.Panel1.ResumeLayout(False)
        Me.SplitContainer35.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer35, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer35.ResumeLayout(False)
        Me.SplitContainer37.Panel1.ResumeLayout(False)
        Me.SplitContainer37.Panel1.PerformLayout()
        Me.SplitContainer37.Panel2.ResumeLayout(False)
        Me.SplitContainer37.Panel2.PerformLayout()
        CType(Me.SplitContainer37, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer37.ResumeLayout(False)
        Me.SplitContainer38.Panel1.ResumeLayout(False)
        Me.SplitContainer38.Panel1.PerformLayout()
        Me.SplitContainer38.Panel2.ResumeLayout(False)
        Me.SplitContainer38.Panel2.PerformLayout()
        CType(Me.SplitContainer38, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer38.ResumeLayout(False)
        Me.SplitContainer30.Panel1.ResumeLayout(False)
        Me.SplitContainer30.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer30.ResumeLayout(False)
        Me.SplitContainer31.Panel1.ResumeLayout(False)
        CType(Me.SplitContainer31, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer31.ResumeLayout(False)
        Me.SplitContainer33.Panel1.ResumeLayout(False)
        Me.SplitContainer33.Panel1.PerformLayout()
        CType(Me.SplitContainer33, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer33.ResumeLayout(False)
        Me.cms添付ファイルコンテキスト.ResumeLayout(False)
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer5.ResumeLayout(False)
        Me.SplitContainer18.Panel1.ResumeLayout(False)
        Me.SplitContainer18.Panel1.PerformLayout()
        Me.SplitContainer18.Panel2.ResumeLayout(False)
        Me.SplitContainer18.Panel2.PerformLayout()
        CType(Me.SplitContainer18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer18.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer6.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer7.ResumeLayout(False)
        Me.SplitContainer19.Panel1.ResumeLayout(False)
        Me.SplitContainer19.Panel1.PerformLayout()
        Me.SplitContainer19.Panel2.ResumeLayout(False)
        Me.SplitContainer19.Panel2.PerformLayout()
        CType(Me.SplitContainer19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer19.ResumeLayout(False)
        Me.cms選択範囲の翻訳_件名.ResumeLayout(False)
        Me.SplitContainer20.Panel1.ResumeLayout(False)
        Me.SplitContainer20.Panel1.PerformLayout()
        Me.SplitContainer20.Panel2.ResumeLayout(False)
        Me.SplitContainer20.Panel2.PerformLayout()
        CType(Me.SplitContainer20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer20.ResumeLayout(False)
        Me.SplitContainer8.Panel1.ResumeLayout(False)
        Me.SplitContainer8.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer8.ResumeLayout(False)
        Me.SplitContainer9.Panel1.ResumeLayout(False)
        Me.SplitContainer9.Panel1.PerformLayout()
        Me.SplitContainer9.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer9.ResumeLayout(False)
        Me.SplitContainer23.Panel1.ResumeLayout(False)
        Me.SplitContainer23.Panel2.ResumeLayout(False)
        Me.SplitContainer23.Panel2.PerformLayout()
        CType(Me.SplitContainer23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer23.ResumeLayout(False)
        Me.SplitContainer24.Panel1.ResumeLayout(False)
        Me.SplitContainer24.Panel1.PerformLayout()
        Me.SplitContainer24.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer24.ResumeLayout(False)
        Me.SplitContainer25.Panel1.ResumeLayout(False)
        Me.SplitContainer25.Panel2.ResumeLayout(False)
        Me.SplitContainer25.Panel2.PerformLayout()
        CType(Me.SplitContainer25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer25.ResumeLayout(False)
        CType(Me.TBtransOrg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cms選択範囲の翻訳_本文.ResumeLayout(False)
        Me.SplitContainer10.Panel1.ResumeLayout(False)
        Me.SplitContainer10.Panel1.PerformLayout()
        Me.SplitContainer10.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer10.ResumeLayout(False)
        Me.SplitContainer26.Panel1.ResumeLayout(False)
        Me.SplitContainer26.Panel2.ResumeLayout(False)
        Me.SplitContainer26.Panel2.PerformLayout()
        CType(Me.SplitContainer26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer26.ResumeLayout(False)
        Me.SplitContainer27.Panel1.ResumeLayout(False)
        Me.SplitContainer27.Panel1.PerformLayout()
        Me.SplitContainer27.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer27.ResumeLayout(False)
        Me.SplitContainer28.Panel1.ResumeLayout(False)
        Me.SplitContainer28.Panel2.ResumeLayout(False)
        Me.SplitContainer28.Panel2.PerformLayout()
        CType(Me.SplitContainer28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer28.ResumeLayout(False)
        CType(Me.TBtranslated, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents SplitContainer4 As SplitContainer
    Friend WithEvents SplitContainer5 As SplitContainer
    Friend WithEvents SplitContainer6 As SplitContainer
    Friend WithEvents SplitContainer7 As SplitContainer
    Friend WithEvents SplitContainer8 As SplitContainer
    Friend WithEvents SplitContainer9 As SplitContainer
    Friend WithEvents SplitContainer10 As SplitContainer
    Friend WithEvents SplitContainer18 As SplitContainer
    Friend WithEvents SplitContainer19 As SplitContainer
    Friend WithEvents SplitContainer20 As SplitContainer
    Friend WithEvents txSubject As TextBox
    Friend WithEvents txOrgnSubj As TextBox
    Friend WithEvents SplitContainer21 As SplitContainer
    Friend WithEvents SplitContainer22 As SplitContainer
    Friend WithEvents cbTargetsOfTranslate As ComboBox
    Friend WithEvents cbLang As ComboBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents SplitContainer23 As SplitContainer
    Friend WithEvents SplitContainer24 As SplitContainer
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents SplitContainer25 As SplitContainer
    Friend WithEvents txOrgn As TextBox
    Friend WithEvents SplitContainer26 As SplitContainer
    Friend WithEvents SplitContainer27 As SplitContainer
    Friend WithEvents SplitContainer28 As SplitContainer
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TBtranslated As TrackBar
    Friend WithEvents txBody As TextBox
    Friend WithEvents TBtransOrg As TrackBar
    Friend WithEvents SplitContainer29 As SplitContainer
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents txDeliveryTime As TextBox
    Friend WithEvents txCC As TextBox
    Friend WithEvents txRecipient As TextBox
    Friend WithEvents txSender As TextBox
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents SplitContainer30 As SplitContainer
    Friend WithEvents SplitContainer31 As SplitContainer
    Friend WithEvents SplitContainer33 As SplitContainer
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents btn添付ファイル As Button
    Friend WithEvents lb添付ファイル As ListBox
    Friend WithEvents cms添付ファイルコンテキスト As ContextMenuStrip
    Friend WithEvents tsmi選択を取り消し As ToolStripMenuItem
    Friend WithEvents tsmiファイルを選択する As ToolStripMenuItem
    Friend WithEvents cms選択範囲の翻訳_本文 As ContextMenuStrip
    Friend WithEvents tsmi選択範囲の翻訳_本文 As ToolStripMenuItem
    Friend WithEvents cms選択範囲の翻訳_件名 As ContextMenuStrip
    Friend WithEvents tsmi選択範囲の翻訳_件名 As ToolStripMenuItem
    Friend WithEvents SplitContainer34 As SplitContainer
    Friend WithEvents SplitContainer36 As SplitContainer
    Friend WithEvents SplitContainer35 As SplitContainer
    Friend WithEvents SplitContainer37 As SplitContainer
    Friend WithEvents SplitContainer39 As SplitContainer
    Friend WithEvents SplitContainer38 As SplitContainer
    Friend WithEvents SplitContainer40 As SplitContainer
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ToolStripMenuItem1 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As ToolStripMenuItem
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents CB翻訳検証 As CheckBox
    Friend WithEvents RB検証後 As RadioButton
    Friend WithEvents RB原文 As RadioButton
    Friend WithEvents TE翻訳検証点滅 As Timer
    Friend WithEvents TB本文非表示 As TextBox
    Friend WithEvents TB件名非表示 As TextBox
End Class
End Namespace
