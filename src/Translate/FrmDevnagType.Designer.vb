Namespace Translate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDevnagType
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDevnagType))
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.cmd125 = New System.Windows.Forms.Button
        Me.cmd124 = New System.Windows.Forms.Button
        Me.cmd123 = New System.Windows.Forms.Button
        Me.cmd122 = New System.Windows.Forms.Button
        Me.cmd121 = New System.Windows.Forms.Button
        Me.cmd120 = New System.Windows.Forms.Button
        Me.cmd119 = New System.Windows.Forms.Button
        Me.cmd118 = New System.Windows.Forms.Button
        Me.cmd117 = New System.Windows.Forms.Button
        Me.cmd116 = New System.Windows.Forms.Button
        Me.cmd115 = New System.Windows.Forms.Button
        Me.cmd114 = New System.Windows.Forms.Button
        Me.cmd113 = New System.Windows.Forms.Button
        Me.cmd141 = New System.Windows.Forms.Button
        Me.cmd140 = New System.Windows.Forms.Button
        Me.cmd139 = New System.Windows.Forms.Button
        Me.cmd138 = New System.Windows.Forms.Button
        Me.cmd35 = New System.Windows.Forms.Button
        Me.cmd136 = New System.Windows.Forms.Button
        Me.cmd135 = New System.Windows.Forms.Button
        Me.cmd99 = New System.Windows.Forms.Button
        Me.cmd104 = New System.Windows.Forms.Button
        Me.cmd105 = New System.Windows.Forms.Button
        Me.cmd134 = New System.Windows.Forms.Button
        Me.cmd130 = New System.Windows.Forms.Button
        Me.cmd129 = New System.Windows.Forms.Button
        Me.cmd128 = New System.Windows.Forms.Button
        Me.cmd127 = New System.Windows.Forms.Button
        Me.cmd126 = New System.Windows.Forms.Button
        Me.cmd112 = New System.Windows.Forms.Button
        Me.cmd111 = New System.Windows.Forms.Button
        Me.cmd110 = New System.Windows.Forms.Button
        Me.cmd109 = New System.Windows.Forms.Button
        Me.cmd108 = New System.Windows.Forms.Button
        Me.cmd107 = New System.Windows.Forms.Button
        Me.cmd106 = New System.Windows.Forms.Button
        Me.cmd103 = New System.Windows.Forms.Button
        Me.cmd133 = New System.Windows.Forms.Button
        Me.cmd132 = New System.Windows.Forms.Button
        Me.cmd131 = New System.Windows.Forms.Button
        Me.cmd10 = New System.Windows.Forms.Button
        Me.cmd101 = New System.Windows.Forms.Button
        Me.cmd100 = New System.Windows.Forms.Button
        Me.cmd98 = New System.Windows.Forms.Button
        Me.cmd97 = New System.Windows.Forms.Button
        Me.cmd96 = New System.Windows.Forms.Button
        Me.cmd95 = New System.Windows.Forms.Button
        Me.cmd94 = New System.Windows.Forms.Button
        Me.cmd93 = New System.Windows.Forms.Button
        Me.cmd92 = New System.Windows.Forms.Button
        Me.cmd91 = New System.Windows.Forms.Button
        Me.cmd90 = New System.Windows.Forms.Button
        Me.cmd89 = New System.Windows.Forms.Button
        Me.cmd88 = New System.Windows.Forms.Button
        Me.cmd87 = New System.Windows.Forms.Button
        Me.cmd86 = New System.Windows.Forms.Button
        Me.cmd85 = New System.Windows.Forms.Button
        Me.cmd84 = New System.Windows.Forms.Button
        Me.cmd83 = New System.Windows.Forms.Button
        Me.cmd82 = New System.Windows.Forms.Button
        Me.cmd81 = New System.Windows.Forms.Button
        Me.cmd71 = New System.Windows.Forms.Button
        Me.cmd80 = New System.Windows.Forms.Button
        Me.cmd79 = New System.Windows.Forms.Button
        Me.cmd78 = New System.Windows.Forms.Button
        Me.cmd77 = New System.Windows.Forms.Button
        Me.cmd76 = New System.Windows.Forms.Button
        Me.cmd75 = New System.Windows.Forms.Button
        Me.cmd74 = New System.Windows.Forms.Button
        Me.cmd73 = New System.Windows.Forms.Button
        Me.cmd72 = New System.Windows.Forms.Button
        Me.cmd70 = New System.Windows.Forms.Button
        Me.cmd69 = New System.Windows.Forms.Button
        Me.cmd68 = New System.Windows.Forms.Button
        Me.cmd67 = New System.Windows.Forms.Button
        Me.cmd66 = New System.Windows.Forms.Button
        Me.cmd65 = New System.Windows.Forms.Button
        Me.cmd64 = New System.Windows.Forms.Button
        Me.cmd63 = New System.Windows.Forms.Button
        Me.cmd62 = New System.Windows.Forms.Button
        Me.cmd61 = New System.Windows.Forms.Button
        Me.cmd60 = New System.Windows.Forms.Button
        Me.cmd59 = New System.Windows.Forms.Button
        Me.cmd58 = New System.Windows.Forms.Button
        Me.cmd57 = New System.Windows.Forms.Button
        Me.cmd56 = New System.Windows.Forms.Button
        Me.cmd55 = New System.Windows.Forms.Button
        Me.cmd54 = New System.Windows.Forms.Button
        Me.cmd53 = New System.Windows.Forms.Button
        Me.cmd52 = New System.Windows.Forms.Button
        Me.cmd51 = New System.Windows.Forms.Button
        Me.cmd50 = New System.Windows.Forms.Button
        Me.cmd49 = New System.Windows.Forms.Button
        Me.cmd137 = New System.Windows.Forms.Button
        Me.cmd48 = New System.Windows.Forms.Button
        Me.cmd47 = New System.Windows.Forms.Button
        Me.cmd46 = New System.Windows.Forms.Button
        Me.cmd45 = New System.Windows.Forms.Button
        Me.cmd44 = New System.Windows.Forms.Button
        Me.cmd43 = New System.Windows.Forms.Button
        Me.cmd42 = New System.Windows.Forms.Button
        Me.cmd41 = New System.Windows.Forms.Button
        Me.cmd40 = New System.Windows.Forms.Button
        Me.cmd39 = New System.Windows.Forms.Button
        Me.cmd38 = New System.Windows.Forms.Button
        Me.cmd37 = New System.Windows.Forms.Button
        Me.cmd36 = New System.Windows.Forms.Button
        Me.cmd34 = New System.Windows.Forms.Button
        Me.cmd33 = New System.Windows.Forms.Button
        Me.cmd32 = New System.Windows.Forms.Button
        Me.cmd31 = New System.Windows.Forms.Button
        Me.cmd30 = New System.Windows.Forms.Button
        Me.cmd29 = New System.Windows.Forms.Button
        Me.cmd28 = New System.Windows.Forms.Button
        Me.cmd27 = New System.Windows.Forms.Button
        Me.cmd26 = New System.Windows.Forms.Button
        Me.cmd25 = New System.Windows.Forms.Button
        Me.cmd24 = New System.Windows.Forms.Button
        Me.cmd23 = New System.Windows.Forms.Button
        Me.cmd22 = New System.Windows.Forms.Button
        Me.cmd21 = New System.Windows.Forms.Button
        Me.cmd20 = New System.Windows.Forms.Button
        Me.cmd19 = New System.Windows.Forms.Button
        Me.cmd18 = New System.Windows.Forms.Button
        Me.cmd17 = New System.Windows.Forms.Button
        Me.cmd16 = New System.Windows.Forms.Button
        Me.cmd15 = New System.Windows.Forms.Button
        Me.cmd14 = New System.Windows.Forms.Button
        Me.cmd13 = New System.Windows.Forms.Button
        Me.cmd12 = New System.Windows.Forms.Button
        Me.cmd11 = New System.Windows.Forms.Button
        Me.cmd9 = New System.Windows.Forms.Button
        Me.cmd102 = New System.Windows.Forms.Button
        Me.cmd8 = New System.Windows.Forms.Button
        Me.cmd7 = New System.Windows.Forms.Button
        Me.cmd6 = New System.Windows.Forms.Button
        Me.cmd5 = New System.Windows.Forms.Button
        Me.cmd4 = New System.Windows.Forms.Button
        Me.cmd3 = New System.Windows.Forms.Button
        Me.cmd2 = New System.Windows.Forms.Button
        Me.cmd1 = New System.Windows.Forms.Button
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.DomainUpDown1 = New System.Windows.Forms.DomainUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.CmdInstallIME = New System.Windows.Forms.Button
        Me.cmdhelp = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.cmdclose = New System.Windows.Forms.Button
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.RadioButton7 = New System.Windows.Forms.RadioButton
        Me.RadioButton6 = New System.Windows.Forms.RadioButton
        Me.RadioButton5 = New System.Windows.Forms.RadioButton
        Me.RadioButton4 = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.cmdsave = New System.Windows.Forms.Button
        Me.CmdTextTransfer = New System.Windows.Forms.Button
        Me.Frame1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.cmd125)
        Me.Frame1.Controls.Add(Me.cmd124)
        Me.Frame1.Controls.Add(Me.cmd123)
        Me.Frame1.Controls.Add(Me.cmd122)
        Me.Frame1.Controls.Add(Me.cmd121)
        Me.Frame1.Controls.Add(Me.cmd120)
        Me.Frame1.Controls.Add(Me.cmd119)
        Me.Frame1.Controls.Add(Me.cmd118)
        Me.Frame1.Controls.Add(Me.cmd117)
        Me.Frame1.Controls.Add(Me.cmd116)
        Me.Frame1.Controls.Add(Me.cmd115)
        Me.Frame1.Controls.Add(Me.cmd114)
        Me.Frame1.Controls.Add(Me.cmd113)
        Me.Frame1.Controls.Add(Me.cmd141)
        Me.Frame1.Controls.Add(Me.cmd140)
        Me.Frame1.Controls.Add(Me.cmd139)
        Me.Frame1.Controls.Add(Me.cmd138)
        Me.Frame1.Controls.Add(Me.cmd35)
        Me.Frame1.Controls.Add(Me.cmd136)
        Me.Frame1.Controls.Add(Me.cmd135)
        Me.Frame1.Controls.Add(Me.cmd99)
        Me.Frame1.Controls.Add(Me.cmd104)
        Me.Frame1.Controls.Add(Me.cmd105)
        Me.Frame1.Controls.Add(Me.cmd134)
        Me.Frame1.Controls.Add(Me.cmd130)
        Me.Frame1.Controls.Add(Me.cmd129)
        Me.Frame1.Controls.Add(Me.cmd128)
        Me.Frame1.Controls.Add(Me.cmd127)
        Me.Frame1.Controls.Add(Me.cmd126)
        Me.Frame1.Controls.Add(Me.cmd112)
        Me.Frame1.Controls.Add(Me.cmd111)
        Me.Frame1.Controls.Add(Me.cmd110)
        Me.Frame1.Controls.Add(Me.cmd109)
        Me.Frame1.Controls.Add(Me.cmd108)
        Me.Frame1.Controls.Add(Me.cmd107)
        Me.Frame1.Controls.Add(Me.cmd106)
        Me.Frame1.Controls.Add(Me.cmd103)
        Me.Frame1.Controls.Add(Me.cmd133)
        Me.Frame1.Controls.Add(Me.cmd132)
        Me.Frame1.Controls.Add(Me.cmd131)
        Me.Frame1.Controls.Add(Me.cmd10)
        Me.Frame1.Controls.Add(Me.cmd101)
        Me.Frame1.Controls.Add(Me.cmd100)
        Me.Frame1.Controls.Add(Me.cmd98)
        Me.Frame1.Controls.Add(Me.cmd97)
        Me.Frame1.Controls.Add(Me.cmd96)
        Me.Frame1.Controls.Add(Me.cmd95)
        Me.Frame1.Controls.Add(Me.cmd94)
        Me.Frame1.Controls.Add(Me.cmd93)
        Me.Frame1.Controls.Add(Me.cmd92)
        Me.Frame1.Controls.Add(Me.cmd91)
        Me.Frame1.Controls.Add(Me.cmd90)
        Me.Frame1.Controls.Add(Me.cmd89)
        Me.Frame1.Controls.Add(Me.cmd88)
        Me.Frame1.Controls.Add(Me.cmd87)
        Me.Frame1.Controls.Add(Me.cmd86)
        Me.Frame1.Controls.Add(Me.cmd85)
        Me.Frame1.Controls.Add(Me.cmd84)
        Me.Frame1.Controls.Add(Me.cmd83)
        Me.Frame1.Controls.Add(Me.cmd82)
        Me.Frame1.Controls.Add(Me.cmd81)
        Me.Frame1.Controls.Add(Me.cmd71)
        Me.Frame1.Controls.Add(Me.cmd80)
        Me.Frame1.Controls.Add(Me.cmd79)
        Me.Frame1.Controls.Add(Me.cmd78)
        Me.Frame1.Controls.Add(Me.cmd77)
        Me.Frame1.Controls.Add(Me.cmd76)
        Me.Frame1.Controls.Add(Me.cmd75)
        Me.Frame1.Controls.Add(Me.cmd74)
        Me.Frame1.Controls.Add(Me.cmd73)
        Me.Frame1.Controls.Add(Me.cmd72)
        Me.Frame1.Controls.Add(Me.cmd70)
        Me.Frame1.Controls.Add(Me.cmd69)
        Me.Frame1.Controls.Add(Me.cmd68)
        Me.Frame1.Controls.Add(Me.cmd67)
        Me.Frame1.Controls.Add(Me.cmd66)
        Me.Frame1.Controls.Add(Me.cmd65)
        Me.Frame1.Controls.Add(Me.cmd64)
        Me.Frame1.Controls.Add(Me.cmd63)
        Me.Frame1.Controls.Add(Me.cmd62)
        Me.Frame1.Controls.Add(Me.cmd61)
        Me.Frame1.Controls.Add(Me.cmd60)
        Me.Frame1.Controls.Add(Me.cmd59)
        Me.Frame1.Controls.Add(Me.cmd58)
        Me.Frame1.Controls.Add(Me.cmd57)
        Me.Frame1.Controls.Add(Me.cmd56)
        Me.Frame1.Controls.Add(Me.cmd55)
        Me.Frame1.Controls.Add(Me.cmd54)
        Me.Frame1.Controls.Add(Me.cmd53)
        Me.Frame1.Controls.Add(Me.cmd52)
        Me.Frame1.Controls.Add(Me.cmd51)
        Me.Frame1.Controls.Add(Me.cmd50)
        Me.Frame1.Controls.Add(Me.cmd49)
        Me.Frame1.Controls.Add(Me.cmd137)
        Me.Frame1.Controls.Add(Me.cmd48)
        Me.Frame1.Controls.Add(Me.cmd47)
        Me.Frame1.Controls.Add(Me.cmd46)
        Me.Frame1.Controls.Add(Me.cmd45)
        Me.Frame1.Controls.Add(Me.cmd44)
        Me.Frame1.Controls.Add(Me.cmd43)
        Me.Frame1.Controls.Add(Me.cmd42)
        Me.Frame1.Controls.Add(Me.cmd41)
        Me.Frame1.Controls.Add(Me.cmd40)
        Me.Frame1.Controls.Add(Me.cmd39)
        Me.Frame1.Controls.Add(Me.cmd38)
        Me.Frame1.Controls.Add(Me.cmd37)
        Me.Frame1.Controls.Add(Me.cmd36)
        Me.Frame1.Controls.Add(Me.cmd34)
        Me.Frame1.Controls.Add(Me.cmd33)
        Me.Frame1.Controls.Add(Me.cmd32)
        Me.Frame1.Controls.Add(Me.cmd31)
        Me.Frame1.Controls.Add(Me.cmd30)
        Me.Frame1.Controls.Add(Me.cmd29)
        Me.Frame1.Controls.Add(Me.cmd28)
        Me.Frame1.Controls.Add(Me.cmd27)
        Me.Frame1.Controls.Add(Me.cmd26)
        Me.Frame1.Controls.Add(Me.cmd25)
        Me.Frame1.Controls.Add(Me.cmd24)
        Me.Frame1.Controls.Add(Me.cmd23)
        Me.Frame1.Controls.Add(Me.cmd22)
        Me.Frame1.Controls.Add(Me.cmd21)
        Me.Frame1.Controls.Add(Me.cmd20)
        Me.Frame1.Controls.Add(Me.cmd19)
        Me.Frame1.Controls.Add(Me.cmd18)
        Me.Frame1.Controls.Add(Me.cmd17)
        Me.Frame1.Controls.Add(Me.cmd16)
        Me.Frame1.Controls.Add(Me.cmd15)
        Me.Frame1.Controls.Add(Me.cmd14)
        Me.Frame1.Controls.Add(Me.cmd13)
        Me.Frame1.Controls.Add(Me.cmd12)
        Me.Frame1.Controls.Add(Me.cmd11)
        Me.Frame1.Controls.Add(Me.cmd9)
        Me.Frame1.Controls.Add(Me.cmd102)
        Me.Frame1.Controls.Add(Me.cmd8)
        Me.Frame1.Controls.Add(Me.cmd7)
        Me.Frame1.Controls.Add(Me.cmd6)
        Me.Frame1.Controls.Add(Me.cmd5)
        Me.Frame1.Controls.Add(Me.cmd4)
        Me.Frame1.Controls.Add(Me.cmd3)
        Me.Frame1.Controls.Add(Me.cmd2)
        Me.Frame1.Controls.Add(Me.cmd1)
        Me.Frame1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.Color.Red
        Me.Frame1.Location = New System.Drawing.Point(12, 224)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(691, 432)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Directly type or use following Unicode Devnagari Keyboard for typing. For typing " & _
            "help click on ""How to type"" button."
        '
        'cmd125
        '
        Me.cmd125.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd125.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd125.Font = New System.Drawing.Font("PI Dev Lat Uni", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd125.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd125.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd125.Location = New System.Drawing.Point(516, 334)
        Me.cmd125.Name = "cmd125"
        Me.cmd125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd125.Size = New System.Drawing.Size(166, 47)
        Me.cmd125.TabIndex = 143
        Me.cmd125.Text = "Space"
        Me.cmd125.UseVisualStyleBackColor = False
        '
        'cmd124
        '
        Me.cmd124.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd124.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd124.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd124.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd124.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd124.Location = New System.Drawing.Point(474, 334)
        Me.cmd124.Name = "cmd124"
        Me.cmd124.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd124.Size = New System.Drawing.Size(40, 47)
        Me.cmd124.TabIndex = 142
        Me.cmd124.UseVisualStyleBackColor = False
        '
        'cmd123
        '
        Me.cmd123.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd123.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd123.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd123.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd123.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd123.Location = New System.Drawing.Point(432, 334)
        Me.cmd123.Name = "cmd123"
        Me.cmd123.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd123.Size = New System.Drawing.Size(40, 47)
        Me.cmd123.TabIndex = 141
        Me.cmd123.UseVisualStyleBackColor = False
        '
        'cmd122
        '
        Me.cmd122.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd122.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd122.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd122.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd122.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd122.Location = New System.Drawing.Point(390, 334)
        Me.cmd122.Name = "cmd122"
        Me.cmd122.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd122.Size = New System.Drawing.Size(40, 47)
        Me.cmd122.TabIndex = 140
        Me.cmd122.Text = "९"
        Me.cmd122.UseVisualStyleBackColor = False
        '
        'cmd121
        '
        Me.cmd121.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd121.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd121.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd121.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd121.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd121.Location = New System.Drawing.Point(348, 334)
        Me.cmd121.Name = "cmd121"
        Me.cmd121.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd121.Size = New System.Drawing.Size(40, 47)
        Me.cmd121.TabIndex = 139
        Me.cmd121.Text = "८"
        Me.cmd121.UseVisualStyleBackColor = False
        '
        'cmd120
        '
        Me.cmd120.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd120.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd120.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd120.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd120.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd120.Location = New System.Drawing.Point(306, 334)
        Me.cmd120.Name = "cmd120"
        Me.cmd120.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd120.Size = New System.Drawing.Size(40, 47)
        Me.cmd120.TabIndex = 138
        Me.cmd120.Text = "७"
        Me.cmd120.UseVisualStyleBackColor = False
        '
        'cmd119
        '
        Me.cmd119.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd119.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd119.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd119.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd119.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd119.Location = New System.Drawing.Point(264, 334)
        Me.cmd119.Name = "cmd119"
        Me.cmd119.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd119.Size = New System.Drawing.Size(40, 47)
        Me.cmd119.TabIndex = 137
        Me.cmd119.Text = "६"
        Me.cmd119.UseVisualStyleBackColor = False
        '
        'cmd118
        '
        Me.cmd118.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd118.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd118.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd118.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd118.Location = New System.Drawing.Point(222, 334)
        Me.cmd118.Name = "cmd118"
        Me.cmd118.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd118.Size = New System.Drawing.Size(40, 47)
        Me.cmd118.TabIndex = 136
        Me.cmd118.Text = "५"
        Me.cmd118.UseVisualStyleBackColor = False
        '
        'cmd117
        '
        Me.cmd117.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd117.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd117.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd117.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd117.Location = New System.Drawing.Point(180, 334)
        Me.cmd117.Name = "cmd117"
        Me.cmd117.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd117.Size = New System.Drawing.Size(40, 47)
        Me.cmd117.TabIndex = 135
        Me.cmd117.Text = "४"
        Me.cmd117.UseVisualStyleBackColor = False
        '
        'cmd116
        '
        Me.cmd116.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd116.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd116.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd116.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd116.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd116.Location = New System.Drawing.Point(138, 334)
        Me.cmd116.Name = "cmd116"
        Me.cmd116.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd116.Size = New System.Drawing.Size(40, 47)
        Me.cmd116.TabIndex = 134
        Me.cmd116.Text = "३"
        Me.cmd116.UseVisualStyleBackColor = False
        '
        'cmd115
        '
        Me.cmd115.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd115.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd115.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd115.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd115.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd115.Location = New System.Drawing.Point(96, 334)
        Me.cmd115.Name = "cmd115"
        Me.cmd115.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd115.Size = New System.Drawing.Size(40, 47)
        Me.cmd115.TabIndex = 133
        Me.cmd115.Text = "२"
        Me.cmd115.UseVisualStyleBackColor = False
        '
        'cmd114
        '
        Me.cmd114.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd114.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd114.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd114.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd114.Location = New System.Drawing.Point(54, 334)
        Me.cmd114.Name = "cmd114"
        Me.cmd114.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd114.Size = New System.Drawing.Size(40, 47)
        Me.cmd114.TabIndex = 132
        Me.cmd114.Text = "१"
        Me.cmd114.UseVisualStyleBackColor = False
        '
        'cmd113
        '
        Me.cmd113.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cmd113.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd113.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd113.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd113.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd113.Location = New System.Drawing.Point(12, 334)
        Me.cmd113.Name = "cmd113"
        Me.cmd113.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd113.Size = New System.Drawing.Size(40, 47)
        Me.cmd113.TabIndex = 131
        Me.cmd113.Text = "०"
        Me.cmd113.UseVisualStyleBackColor = False
        '
        'cmd141
        '
        Me.cmd141.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd141.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd141.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd141.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd141.Location = New System.Drawing.Point(642, 383)
        Me.cmd141.Name = "cmd141"
        Me.cmd141.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd141.Size = New System.Drawing.Size(40, 43)
        Me.cmd141.TabIndex = 130
        Me.cmd141.Text = ")"
        Me.cmd141.UseVisualStyleBackColor = False
        '
        'cmd140
        '
        Me.cmd140.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd140.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd140.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd140.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd140.Location = New System.Drawing.Point(600, 383)
        Me.cmd140.Name = "cmd140"
        Me.cmd140.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd140.Size = New System.Drawing.Size(40, 43)
        Me.cmd140.TabIndex = 129
        Me.cmd140.Text = "("
        Me.cmd140.UseVisualStyleBackColor = False
        '
        'cmd139
        '
        Me.cmd139.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd139.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd139.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd139.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd139.Location = New System.Drawing.Point(558, 383)
        Me.cmd139.Name = "cmd139"
        Me.cmd139.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd139.Size = New System.Drawing.Size(40, 43)
        Me.cmd139.TabIndex = 128
        Me.cmd139.Text = "="
        Me.cmd139.UseVisualStyleBackColor = False
        '
        'cmd138
        '
        Me.cmd138.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd138.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd138.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd138.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd138.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd138.Location = New System.Drawing.Point(516, 383)
        Me.cmd138.Name = "cmd138"
        Me.cmd138.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd138.Size = New System.Drawing.Size(40, 43)
        Me.cmd138.TabIndex = 127
        Me.cmd138.Text = "÷"
        Me.cmd138.UseVisualStyleBackColor = False
        '
        'cmd35
        '
        Me.cmd35.BackColor = System.Drawing.Color.Pink
        Me.cmd35.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd35.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd35.Location = New System.Drawing.Point(96, 109)
        Me.cmd35.Name = "cmd35"
        Me.cmd35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd35.Size = New System.Drawing.Size(40, 42)
        Me.cmd35.TabIndex = 126
        Me.cmd35.Text = "ः"
        Me.cmd35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd35.UseVisualStyleBackColor = False
        '
        'cmd136
        '
        Me.cmd136.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd136.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd136.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd136.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd136.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd136.Location = New System.Drawing.Point(432, 383)
        Me.cmd136.Name = "cmd136"
        Me.cmd136.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd136.Size = New System.Drawing.Size(40, 43)
        Me.cmd136.TabIndex = 125
        Me.cmd136.Text = "-"
        Me.cmd136.UseVisualStyleBackColor = False
        '
        'cmd135
        '
        Me.cmd135.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd135.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd135.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd135.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd135.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd135.Location = New System.Drawing.Point(390, 383)
        Me.cmd135.Name = "cmd135"
        Me.cmd135.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd135.Size = New System.Drawing.Size(40, 43)
        Me.cmd135.TabIndex = 124
        Me.cmd135.Text = "+"
        Me.cmd135.UseVisualStyleBackColor = False
        '
        'cmd99
        '
        Me.cmd99.BackColor = System.Drawing.Color.Aqua
        Me.cmd99.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd99.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd99.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd99.Location = New System.Drawing.Point(96, 285)
        Me.cmd99.Name = "cmd99"
        Me.cmd99.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd99.Size = New System.Drawing.Size(40, 47)
        Me.cmd99.TabIndex = 123
        Me.cmd99.Text = "ख़"
        Me.cmd99.UseVisualStyleBackColor = False
        '
        'cmd104
        '
        Me.cmd104.BackColor = System.Drawing.Color.Aqua
        Me.cmd104.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd104.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd104.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd104.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd104.Location = New System.Drawing.Point(306, 285)
        Me.cmd104.Name = "cmd104"
        Me.cmd104.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd104.Size = New System.Drawing.Size(40, 47)
        Me.cmd104.TabIndex = 122
        Me.cmd104.Text = "फ़"
        Me.cmd104.UseVisualStyleBackColor = False
        '
        'cmd105
        '
        Me.cmd105.BackColor = System.Drawing.Color.Aqua
        Me.cmd105.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd105.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd105.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd105.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd105.Location = New System.Drawing.Point(348, 285)
        Me.cmd105.Name = "cmd105"
        Me.cmd105.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd105.Size = New System.Drawing.Size(40, 47)
        Me.cmd105.TabIndex = 121
        Me.cmd105.Text = "य़"
        Me.cmd105.UseVisualStyleBackColor = False
        '
        'cmd134
        '
        Me.cmd134.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd134.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd134.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd134.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd134.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd134.Location = New System.Drawing.Point(348, 383)
        Me.cmd134.Name = "cmd134"
        Me.cmd134.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd134.Size = New System.Drawing.Size(40, 43)
        Me.cmd134.TabIndex = 120
        Me.cmd134.Text = """"
        Me.cmd134.UseVisualStyleBackColor = False
        '
        'cmd130
        '
        Me.cmd130.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd130.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd130.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd130.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd130.Location = New System.Drawing.Point(180, 383)
        Me.cmd130.Name = "cmd130"
        Me.cmd130.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd130.Size = New System.Drawing.Size(40, 43)
        Me.cmd130.TabIndex = 119
        Me.cmd130.Text = "॥"
        Me.cmd130.UseVisualStyleBackColor = False
        '
        'cmd129
        '
        Me.cmd129.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd129.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd129.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd129.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd129.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd129.Location = New System.Drawing.Point(138, 383)
        Me.cmd129.Name = "cmd129"
        Me.cmd129.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd129.Size = New System.Drawing.Size(40, 43)
        Me.cmd129.TabIndex = 118
        Me.cmd129.Text = "।"
        Me.cmd129.UseVisualStyleBackColor = False
        '
        'cmd128
        '
        Me.cmd128.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd128.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd128.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd128.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd128.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd128.Location = New System.Drawing.Point(96, 383)
        Me.cmd128.Name = "cmd128"
        Me.cmd128.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd128.Size = New System.Drawing.Size(40, 43)
        Me.cmd128.TabIndex = 117
        Me.cmd128.Text = "."
        Me.cmd128.UseVisualStyleBackColor = False
        '
        'cmd127
        '
        Me.cmd127.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd127.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd127.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd127.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd127.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd127.Location = New System.Drawing.Point(54, 383)
        Me.cmd127.Name = "cmd127"
        Me.cmd127.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd127.Size = New System.Drawing.Size(40, 43)
        Me.cmd127.TabIndex = 116
        Me.cmd127.Text = "ऽ"
        Me.cmd127.UseVisualStyleBackColor = False
        '
        'cmd126
        '
        Me.cmd126.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd126.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd126.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd126.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd126.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd126.Location = New System.Drawing.Point(12, 383)
        Me.cmd126.Name = "cmd126"
        Me.cmd126.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd126.Size = New System.Drawing.Size(40, 43)
        Me.cmd126.TabIndex = 115
        Me.cmd126.Text = ":"
        Me.cmd126.UseVisualStyleBackColor = False
        '
        'cmd112
        '
        Me.cmd112.BackColor = System.Drawing.Color.Aqua
        Me.cmd112.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd112.Font = New System.Drawing.Font("PI Dev Lat Uni", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmd112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd112.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd112.Location = New System.Drawing.Point(642, 285)
        Me.cmd112.Name = "cmd112"
        Me.cmd112.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd112.Size = New System.Drawing.Size(40, 47)
        Me.cmd112.TabIndex = 114
        Me.cmd112.Text = "ॐ"
        Me.cmd112.UseVisualStyleBackColor = False
        '
        'cmd111
        '
        Me.cmd111.BackColor = System.Drawing.Color.Aqua
        Me.cmd111.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd111.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd111.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd111.Location = New System.Drawing.Point(600, 285)
        Me.cmd111.Name = "cmd111"
        Me.cmd111.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd111.Size = New System.Drawing.Size(40, 47)
        Me.cmd111.TabIndex = 113
        Me.cmd111.UseVisualStyleBackColor = False
        '
        'cmd110
        '
        Me.cmd110.BackColor = System.Drawing.Color.Aqua
        Me.cmd110.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd110.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd110.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd110.Location = New System.Drawing.Point(558, 285)
        Me.cmd110.Name = "cmd110"
        Me.cmd110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd110.Size = New System.Drawing.Size(40, 47)
        Me.cmd110.TabIndex = 112
        Me.cmd110.UseVisualStyleBackColor = False
        '
        'cmd109
        '
        Me.cmd109.BackColor = System.Drawing.Color.Aqua
        Me.cmd109.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd109.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd109.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd109.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd109.Location = New System.Drawing.Point(516, 285)
        Me.cmd109.Name = "cmd109"
        Me.cmd109.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd109.Size = New System.Drawing.Size(40, 47)
        Me.cmd109.TabIndex = 111
        Me.cmd109.Text = "ॣ "
        Me.cmd109.UseVisualStyleBackColor = False
        '
        'cmd108
        '
        Me.cmd108.BackColor = System.Drawing.Color.Aqua
        Me.cmd108.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd108.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd108.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd108.Location = New System.Drawing.Point(474, 285)
        Me.cmd108.Name = "cmd108"
        Me.cmd108.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd108.Size = New System.Drawing.Size(40, 47)
        Me.cmd108.TabIndex = 110
        Me.cmd108.Text = "ॢ "
        Me.cmd108.UseVisualStyleBackColor = False
        '
        'cmd107
        '
        Me.cmd107.BackColor = System.Drawing.Color.Aqua
        Me.cmd107.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd107.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd107.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd107.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd107.Location = New System.Drawing.Point(432, 285)
        Me.cmd107.Name = "cmd107"
        Me.cmd107.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd107.Size = New System.Drawing.Size(40, 47)
        Me.cmd107.TabIndex = 109
        Me.cmd107.Text = "ॡ"
        Me.cmd107.UseVisualStyleBackColor = False
        '
        'cmd106
        '
        Me.cmd106.BackColor = System.Drawing.Color.Aqua
        Me.cmd106.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd106.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd106.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd106.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd106.Location = New System.Drawing.Point(390, 285)
        Me.cmd106.Name = "cmd106"
        Me.cmd106.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd106.Size = New System.Drawing.Size(40, 47)
        Me.cmd106.TabIndex = 108
        Me.cmd106.Text = "ॠ"
        Me.cmd106.UseVisualStyleBackColor = False
        '
        'cmd103
        '
        Me.cmd103.BackColor = System.Drawing.Color.Aqua
        Me.cmd103.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd103.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd103.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd103.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd103.Location = New System.Drawing.Point(264, 285)
        Me.cmd103.Name = "cmd103"
        Me.cmd103.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd103.Size = New System.Drawing.Size(40, 47)
        Me.cmd103.TabIndex = 107
        Me.cmd103.Text = "ढ़"
        Me.cmd103.UseVisualStyleBackColor = False
        '
        'cmd133
        '
        Me.cmd133.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd133.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd133.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd133.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd133.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd133.Location = New System.Drawing.Point(306, 383)
        Me.cmd133.Name = "cmd133"
        Me.cmd133.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd133.Size = New System.Drawing.Size(40, 43)
        Me.cmd133.TabIndex = 106
        Me.cmd133.Text = "‘"
        Me.cmd133.UseVisualStyleBackColor = False
        '
        'cmd132
        '
        Me.cmd132.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd132.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd132.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd132.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd132.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd132.Location = New System.Drawing.Point(264, 383)
        Me.cmd132.Name = "cmd132"
        Me.cmd132.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd132.Size = New System.Drawing.Size(40, 43)
        Me.cmd132.TabIndex = 105
        Me.cmd132.Text = "!"
        Me.cmd132.UseVisualStyleBackColor = False
        '
        'cmd131
        '
        Me.cmd131.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd131.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd131.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd131.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd131.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd131.Location = New System.Drawing.Point(222, 383)
        Me.cmd131.Name = "cmd131"
        Me.cmd131.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd131.Size = New System.Drawing.Size(40, 43)
        Me.cmd131.TabIndex = 104
        Me.cmd131.Text = "? "
        Me.cmd131.UseVisualStyleBackColor = False
        '
        'cmd10
        '
        Me.cmd10.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd10.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd10.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd10.Location = New System.Drawing.Point(390, 16)
        Me.cmd10.Name = "cmd10"
        Me.cmd10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd10.Size = New System.Drawing.Size(40, 43)
        Me.cmd10.TabIndex = 103
        Me.cmd10.Text = "ऎ"
        Me.cmd10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd10.UseVisualStyleBackColor = False
        '
        'cmd101
        '
        Me.cmd101.BackColor = System.Drawing.Color.Aqua
        Me.cmd101.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd101.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd101.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd101.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd101.Location = New System.Drawing.Point(180, 285)
        Me.cmd101.Name = "cmd101"
        Me.cmd101.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd101.Size = New System.Drawing.Size(40, 47)
        Me.cmd101.TabIndex = 102
        Me.cmd101.Text = "ज़"
        Me.cmd101.UseVisualStyleBackColor = False
        '
        'cmd100
        '
        Me.cmd100.BackColor = System.Drawing.Color.Aqua
        Me.cmd100.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd100.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd100.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd100.Location = New System.Drawing.Point(138, 285)
        Me.cmd100.Name = "cmd100"
        Me.cmd100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd100.Size = New System.Drawing.Size(40, 47)
        Me.cmd100.TabIndex = 101
        Me.cmd100.Text = "ग़"
        Me.cmd100.UseVisualStyleBackColor = False
        '
        'cmd98
        '
        Me.cmd98.BackColor = System.Drawing.Color.Aqua
        Me.cmd98.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd98.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd98.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd98.Location = New System.Drawing.Point(54, 285)
        Me.cmd98.Name = "cmd98"
        Me.cmd98.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd98.Size = New System.Drawing.Size(40, 47)
        Me.cmd98.TabIndex = 100
        Me.cmd98.Text = "क़"
        Me.cmd98.UseVisualStyleBackColor = False
        '
        'cmd97
        '
        Me.cmd97.BackColor = System.Drawing.Color.Aqua
        Me.cmd97.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd97.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd97.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd97.Location = New System.Drawing.Point(12, 285)
        Me.cmd97.Name = "cmd97"
        Me.cmd97.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd97.Size = New System.Drawing.Size(40, 47)
        Me.cmd97.TabIndex = 99
        Me.cmd97.Text = "़"
        Me.cmd97.UseVisualStyleBackColor = False
        '
        'cmd96
        '
        Me.cmd96.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd96.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd96.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd96.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd96.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd96.Location = New System.Drawing.Point(642, 241)
        Me.cmd96.Name = "cmd96"
        Me.cmd96.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd96.Size = New System.Drawing.Size(40, 43)
        Me.cmd96.TabIndex = 98
        Me.cmd96.UseVisualStyleBackColor = False
        '
        'cmd95
        '
        Me.cmd95.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd95.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd95.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd95.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd95.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd95.Location = New System.Drawing.Point(600, 241)
        Me.cmd95.Name = "cmd95"
        Me.cmd95.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd95.Size = New System.Drawing.Size(40, 43)
        Me.cmd95.TabIndex = 97
        Me.cmd95.UseVisualStyleBackColor = False
        '
        'cmd94
        '
        Me.cmd94.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd94.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd94.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd94.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd94.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd94.Location = New System.Drawing.Point(558, 241)
        Me.cmd94.Name = "cmd94"
        Me.cmd94.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd94.Size = New System.Drawing.Size(40, 43)
        Me.cmd94.TabIndex = 96
        Me.cmd94.UseVisualStyleBackColor = False
        '
        'cmd93
        '
        Me.cmd93.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd93.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd93.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd93.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd93.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd93.Location = New System.Drawing.Point(516, 241)
        Me.cmd93.Name = "cmd93"
        Me.cmd93.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd93.Size = New System.Drawing.Size(40, 43)
        Me.cmd93.TabIndex = 95
        Me.cmd93.UseVisualStyleBackColor = False
        '
        'cmd92
        '
        Me.cmd92.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd92.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd92.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd92.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd92.Location = New System.Drawing.Point(474, 241)
        Me.cmd92.Name = "cmd92"
        Me.cmd92.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd92.Size = New System.Drawing.Size(40, 43)
        Me.cmd92.TabIndex = 94
        Me.cmd92.UseVisualStyleBackColor = False
        '
        'cmd91
        '
        Me.cmd91.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd91.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd91.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd91.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd91.Location = New System.Drawing.Point(432, 241)
        Me.cmd91.Name = "cmd91"
        Me.cmd91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd91.Size = New System.Drawing.Size(40, 43)
        Me.cmd91.TabIndex = 93
        Me.cmd91.UseVisualStyleBackColor = False
        '
        'cmd90
        '
        Me.cmd90.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd90.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd90.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd90.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd90.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd90.Location = New System.Drawing.Point(390, 241)
        Me.cmd90.Name = "cmd90"
        Me.cmd90.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd90.Size = New System.Drawing.Size(40, 43)
        Me.cmd90.TabIndex = 92
        Me.cmd90.UseVisualStyleBackColor = False
        '
        'cmd89
        '
        Me.cmd89.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd89.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd89.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd89.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd89.Location = New System.Drawing.Point(348, 241)
        Me.cmd89.Name = "cmd89"
        Me.cmd89.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd89.Size = New System.Drawing.Size(40, 43)
        Me.cmd89.TabIndex = 91
        Me.cmd89.UseVisualStyleBackColor = False
        '
        'cmd88
        '
        Me.cmd88.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd88.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd88.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd88.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd88.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd88.Location = New System.Drawing.Point(306, 241)
        Me.cmd88.Name = "cmd88"
        Me.cmd88.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd88.Size = New System.Drawing.Size(40, 43)
        Me.cmd88.TabIndex = 90
        Me.cmd88.Text = "ज्ञ"
        Me.cmd88.UseVisualStyleBackColor = False
        '
        'cmd87
        '
        Me.cmd87.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd87.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd87.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd87.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd87.Location = New System.Drawing.Point(264, 241)
        Me.cmd87.Name = "cmd87"
        Me.cmd87.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd87.Size = New System.Drawing.Size(40, 43)
        Me.cmd87.TabIndex = 89
        Me.cmd87.Text = "त्र"
        Me.cmd87.UseVisualStyleBackColor = False
        '
        'cmd86
        '
        Me.cmd86.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd86.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd86.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd86.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd86.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd86.Location = New System.Drawing.Point(222, 241)
        Me.cmd86.Name = "cmd86"
        Me.cmd86.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd86.Size = New System.Drawing.Size(40, 43)
        Me.cmd86.TabIndex = 88
        Me.cmd86.Text = "क्ष"
        Me.cmd86.UseVisualStyleBackColor = False
        '
        'cmd85
        '
        Me.cmd85.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd85.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd85.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd85.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd85.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd85.Location = New System.Drawing.Point(180, 241)
        Me.cmd85.Name = "cmd85"
        Me.cmd85.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd85.Size = New System.Drawing.Size(40, 43)
        Me.cmd85.TabIndex = 87
        Me.cmd85.Text = "ऴ"
        Me.cmd85.UseVisualStyleBackColor = False
        '
        'cmd84
        '
        Me.cmd84.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd84.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd84.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd84.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd84.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd84.Location = New System.Drawing.Point(138, 241)
        Me.cmd84.Name = "cmd84"
        Me.cmd84.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd84.Size = New System.Drawing.Size(40, 43)
        Me.cmd84.TabIndex = 86
        Me.cmd84.Text = "ळ"
        Me.cmd84.UseVisualStyleBackColor = False
        '
        'cmd83
        '
        Me.cmd83.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd83.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd83.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd83.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd83.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd83.Location = New System.Drawing.Point(96, 241)
        Me.cmd83.Name = "cmd83"
        Me.cmd83.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd83.Size = New System.Drawing.Size(40, 43)
        Me.cmd83.TabIndex = 85
        Me.cmd83.Text = "ह"
        Me.cmd83.UseVisualStyleBackColor = False
        '
        'cmd82
        '
        Me.cmd82.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd82.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd82.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd82.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd82.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd82.Location = New System.Drawing.Point(54, 241)
        Me.cmd82.Name = "cmd82"
        Me.cmd82.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd82.Size = New System.Drawing.Size(40, 43)
        Me.cmd82.TabIndex = 84
        Me.cmd82.Text = "स"
        Me.cmd82.UseVisualStyleBackColor = False
        '
        'cmd81
        '
        Me.cmd81.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd81.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd81.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd81.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd81.Location = New System.Drawing.Point(12, 241)
        Me.cmd81.Name = "cmd81"
        Me.cmd81.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd81.Size = New System.Drawing.Size(40, 43)
        Me.cmd81.TabIndex = 83
        Me.cmd81.Text = "ष"
        Me.cmd81.UseVisualStyleBackColor = False
        '
        'cmd71
        '
        Me.cmd71.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd71.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd71.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd71.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd71.Location = New System.Drawing.Point(264, 197)
        Me.cmd71.Name = "cmd71"
        Me.cmd71.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd71.Size = New System.Drawing.Size(40, 42)
        Me.cmd71.TabIndex = 82
        Me.cmd71.Text = "फ"
        Me.cmd71.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd71.UseVisualStyleBackColor = False
        '
        'cmd80
        '
        Me.cmd80.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd80.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd80.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd80.Location = New System.Drawing.Point(642, 197)
        Me.cmd80.Name = "cmd80"
        Me.cmd80.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd80.Size = New System.Drawing.Size(40, 42)
        Me.cmd80.TabIndex = 81
        Me.cmd80.Text = "श"
        Me.cmd80.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd80.UseVisualStyleBackColor = False
        '
        'cmd79
        '
        Me.cmd79.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd79.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd79.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd79.Location = New System.Drawing.Point(600, 197)
        Me.cmd79.Name = "cmd79"
        Me.cmd79.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd79.Size = New System.Drawing.Size(40, 42)
        Me.cmd79.TabIndex = 80
        Me.cmd79.Text = "व"
        Me.cmd79.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd79.UseVisualStyleBackColor = False
        '
        'cmd78
        '
        Me.cmd78.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd78.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd78.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd78.Location = New System.Drawing.Point(558, 197)
        Me.cmd78.Name = "cmd78"
        Me.cmd78.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd78.Size = New System.Drawing.Size(40, 42)
        Me.cmd78.TabIndex = 79
        Me.cmd78.Text = "ल"
        Me.cmd78.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd78.UseVisualStyleBackColor = False
        '
        'cmd77
        '
        Me.cmd77.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd77.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd77.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd77.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd77.Location = New System.Drawing.Point(516, 197)
        Me.cmd77.Name = "cmd77"
        Me.cmd77.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd77.Size = New System.Drawing.Size(40, 42)
        Me.cmd77.TabIndex = 78
        Me.cmd77.Text = "ऱ"
        Me.cmd77.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd77.UseVisualStyleBackColor = False
        '
        'cmd76
        '
        Me.cmd76.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd76.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd76.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd76.Location = New System.Drawing.Point(474, 197)
        Me.cmd76.Name = "cmd76"
        Me.cmd76.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd76.Size = New System.Drawing.Size(40, 42)
        Me.cmd76.TabIndex = 77
        Me.cmd76.Text = "र"
        Me.cmd76.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd76.UseVisualStyleBackColor = False
        '
        'cmd75
        '
        Me.cmd75.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd75.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd75.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd75.Location = New System.Drawing.Point(432, 197)
        Me.cmd75.Name = "cmd75"
        Me.cmd75.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd75.Size = New System.Drawing.Size(40, 42)
        Me.cmd75.TabIndex = 76
        Me.cmd75.Text = "य"
        Me.cmd75.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd75.UseVisualStyleBackColor = False
        '
        'cmd74
        '
        Me.cmd74.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd74.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd74.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd74.Location = New System.Drawing.Point(390, 197)
        Me.cmd74.Name = "cmd74"
        Me.cmd74.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd74.Size = New System.Drawing.Size(40, 42)
        Me.cmd74.TabIndex = 75
        Me.cmd74.Text = "म"
        Me.cmd74.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd74.UseVisualStyleBackColor = False
        '
        'cmd73
        '
        Me.cmd73.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd73.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd73.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd73.Location = New System.Drawing.Point(348, 197)
        Me.cmd73.Name = "cmd73"
        Me.cmd73.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd73.Size = New System.Drawing.Size(40, 42)
        Me.cmd73.TabIndex = 74
        Me.cmd73.Text = "भ"
        Me.cmd73.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd73.UseVisualStyleBackColor = False
        '
        'cmd72
        '
        Me.cmd72.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd72.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd72.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd72.Location = New System.Drawing.Point(306, 197)
        Me.cmd72.Name = "cmd72"
        Me.cmd72.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd72.Size = New System.Drawing.Size(40, 42)
        Me.cmd72.TabIndex = 73
        Me.cmd72.Text = "ब"
        Me.cmd72.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd72.UseVisualStyleBackColor = False
        '
        'cmd70
        '
        Me.cmd70.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd70.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd70.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd70.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd70.Location = New System.Drawing.Point(222, 197)
        Me.cmd70.Name = "cmd70"
        Me.cmd70.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd70.Size = New System.Drawing.Size(40, 42)
        Me.cmd70.TabIndex = 72
        Me.cmd70.Text = "प"
        Me.cmd70.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd70.UseVisualStyleBackColor = False
        '
        'cmd69
        '
        Me.cmd69.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd69.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd69.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd69.Location = New System.Drawing.Point(180, 197)
        Me.cmd69.Name = "cmd69"
        Me.cmd69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd69.Size = New System.Drawing.Size(40, 42)
        Me.cmd69.TabIndex = 71
        Me.cmd69.Text = "ऩ"
        Me.cmd69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd69.UseVisualStyleBackColor = False
        '
        'cmd68
        '
        Me.cmd68.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd68.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd68.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd68.Location = New System.Drawing.Point(138, 197)
        Me.cmd68.Name = "cmd68"
        Me.cmd68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd68.Size = New System.Drawing.Size(40, 42)
        Me.cmd68.TabIndex = 70
        Me.cmd68.Text = "न"
        Me.cmd68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd68.UseVisualStyleBackColor = False
        '
        'cmd67
        '
        Me.cmd67.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd67.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd67.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd67.Location = New System.Drawing.Point(96, 197)
        Me.cmd67.Name = "cmd67"
        Me.cmd67.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd67.Size = New System.Drawing.Size(40, 42)
        Me.cmd67.TabIndex = 69
        Me.cmd67.Text = "ध"
        Me.cmd67.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd67.UseVisualStyleBackColor = False
        '
        'cmd66
        '
        Me.cmd66.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd66.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd66.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd66.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd66.Location = New System.Drawing.Point(54, 197)
        Me.cmd66.Name = "cmd66"
        Me.cmd66.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd66.Size = New System.Drawing.Size(40, 42)
        Me.cmd66.TabIndex = 68
        Me.cmd66.Text = "द"
        Me.cmd66.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd66.UseVisualStyleBackColor = False
        '
        'cmd65
        '
        Me.cmd65.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd65.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd65.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd65.Location = New System.Drawing.Point(12, 197)
        Me.cmd65.Name = "cmd65"
        Me.cmd65.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd65.Size = New System.Drawing.Size(40, 42)
        Me.cmd65.TabIndex = 67
        Me.cmd65.Text = "थ"
        Me.cmd65.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd65.UseVisualStyleBackColor = False
        '
        'cmd64
        '
        Me.cmd64.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd64.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd64.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd64.Location = New System.Drawing.Point(642, 153)
        Me.cmd64.Name = "cmd64"
        Me.cmd64.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd64.Size = New System.Drawing.Size(40, 42)
        Me.cmd64.TabIndex = 66
        Me.cmd64.Text = "त"
        Me.cmd64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd64.UseVisualStyleBackColor = False
        '
        'cmd63
        '
        Me.cmd63.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd63.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd63.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd63.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd63.Location = New System.Drawing.Point(600, 153)
        Me.cmd63.Name = "cmd63"
        Me.cmd63.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd63.Size = New System.Drawing.Size(40, 42)
        Me.cmd63.TabIndex = 65
        Me.cmd63.Text = "ण"
        Me.cmd63.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd63.UseVisualStyleBackColor = False
        '
        'cmd62
        '
        Me.cmd62.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd62.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd62.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd62.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd62.Location = New System.Drawing.Point(558, 153)
        Me.cmd62.Name = "cmd62"
        Me.cmd62.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd62.Size = New System.Drawing.Size(40, 42)
        Me.cmd62.TabIndex = 64
        Me.cmd62.Text = "ढ"
        Me.cmd62.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd62.UseVisualStyleBackColor = False
        '
        'cmd61
        '
        Me.cmd61.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd61.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd61.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd61.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd61.Location = New System.Drawing.Point(516, 153)
        Me.cmd61.Name = "cmd61"
        Me.cmd61.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd61.Size = New System.Drawing.Size(40, 42)
        Me.cmd61.TabIndex = 63
        Me.cmd61.Text = "ड"
        Me.cmd61.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd61.UseVisualStyleBackColor = False
        '
        'cmd60
        '
        Me.cmd60.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd60.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd60.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd60.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd60.Location = New System.Drawing.Point(474, 153)
        Me.cmd60.Name = "cmd60"
        Me.cmd60.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd60.Size = New System.Drawing.Size(40, 42)
        Me.cmd60.TabIndex = 62
        Me.cmd60.Text = "ठ"
        Me.cmd60.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd60.UseVisualStyleBackColor = False
        '
        'cmd59
        '
        Me.cmd59.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd59.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd59.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd59.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd59.Location = New System.Drawing.Point(432, 153)
        Me.cmd59.Name = "cmd59"
        Me.cmd59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd59.Size = New System.Drawing.Size(40, 42)
        Me.cmd59.TabIndex = 61
        Me.cmd59.Text = "ट"
        Me.cmd59.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd59.UseVisualStyleBackColor = False
        '
        'cmd58
        '
        Me.cmd58.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd58.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd58.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd58.Location = New System.Drawing.Point(390, 153)
        Me.cmd58.Name = "cmd58"
        Me.cmd58.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd58.Size = New System.Drawing.Size(40, 42)
        Me.cmd58.TabIndex = 60
        Me.cmd58.Text = "ञ"
        Me.cmd58.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd58.UseVisualStyleBackColor = False
        '
        'cmd57
        '
        Me.cmd57.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd57.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd57.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd57.Location = New System.Drawing.Point(348, 153)
        Me.cmd57.Name = "cmd57"
        Me.cmd57.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd57.Size = New System.Drawing.Size(40, 42)
        Me.cmd57.TabIndex = 59
        Me.cmd57.Text = "झ"
        Me.cmd57.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd57.UseVisualStyleBackColor = False
        '
        'cmd56
        '
        Me.cmd56.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd56.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd56.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd56.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd56.Location = New System.Drawing.Point(306, 153)
        Me.cmd56.Name = "cmd56"
        Me.cmd56.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd56.Size = New System.Drawing.Size(40, 42)
        Me.cmd56.TabIndex = 58
        Me.cmd56.Text = "ज"
        Me.cmd56.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd56.UseVisualStyleBackColor = False
        '
        'cmd55
        '
        Me.cmd55.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd55.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd55.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd55.Location = New System.Drawing.Point(264, 153)
        Me.cmd55.Name = "cmd55"
        Me.cmd55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd55.Size = New System.Drawing.Size(40, 42)
        Me.cmd55.TabIndex = 57
        Me.cmd55.Text = "छ"
        Me.cmd55.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd55.UseVisualStyleBackColor = False
        '
        'cmd54
        '
        Me.cmd54.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd54.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd54.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd54.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd54.Location = New System.Drawing.Point(222, 153)
        Me.cmd54.Name = "cmd54"
        Me.cmd54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd54.Size = New System.Drawing.Size(40, 42)
        Me.cmd54.TabIndex = 56
        Me.cmd54.Text = "च"
        Me.cmd54.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd54.UseVisualStyleBackColor = False
        '
        'cmd53
        '
        Me.cmd53.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd53.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd53.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd53.Location = New System.Drawing.Point(180, 153)
        Me.cmd53.Name = "cmd53"
        Me.cmd53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd53.Size = New System.Drawing.Size(40, 42)
        Me.cmd53.TabIndex = 55
        Me.cmd53.Text = "ङ"
        Me.cmd53.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd53.UseVisualStyleBackColor = False
        '
        'cmd52
        '
        Me.cmd52.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd52.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd52.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd52.Location = New System.Drawing.Point(138, 153)
        Me.cmd52.Name = "cmd52"
        Me.cmd52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd52.Size = New System.Drawing.Size(40, 42)
        Me.cmd52.TabIndex = 54
        Me.cmd52.Text = "घ"
        Me.cmd52.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd52.UseVisualStyleBackColor = False
        '
        'cmd51
        '
        Me.cmd51.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd51.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd51.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd51.Location = New System.Drawing.Point(96, 153)
        Me.cmd51.Name = "cmd51"
        Me.cmd51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd51.Size = New System.Drawing.Size(40, 42)
        Me.cmd51.TabIndex = 53
        Me.cmd51.Text = "ग"
        Me.cmd51.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd51.UseVisualStyleBackColor = False
        '
        'cmd50
        '
        Me.cmd50.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd50.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd50.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd50.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd50.Location = New System.Drawing.Point(54, 153)
        Me.cmd50.Name = "cmd50"
        Me.cmd50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd50.Size = New System.Drawing.Size(40, 42)
        Me.cmd50.TabIndex = 52
        Me.cmd50.Text = "ख"
        Me.cmd50.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd50.UseVisualStyleBackColor = False
        '
        'cmd49
        '
        Me.cmd49.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.cmd49.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd49.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd49.Location = New System.Drawing.Point(12, 153)
        Me.cmd49.Name = "cmd49"
        Me.cmd49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd49.Size = New System.Drawing.Size(40, 42)
        Me.cmd49.TabIndex = 51
        Me.cmd49.Text = "क"
        Me.cmd49.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd49.UseVisualStyleBackColor = False
        '
        'cmd137
        '
        Me.cmd137.BackColor = System.Drawing.Color.Aquamarine
        Me.cmd137.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd137.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd137.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd137.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd137.Location = New System.Drawing.Point(474, 383)
        Me.cmd137.Name = "cmd137"
        Me.cmd137.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd137.Size = New System.Drawing.Size(40, 43)
        Me.cmd137.TabIndex = 50
        Me.cmd137.Text = "×"
        Me.cmd137.UseVisualStyleBackColor = False
        '
        'cmd48
        '
        Me.cmd48.BackColor = System.Drawing.Color.Pink
        Me.cmd48.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd48.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd48.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd48.Location = New System.Drawing.Point(642, 109)
        Me.cmd48.Name = "cmd48"
        Me.cmd48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd48.Size = New System.Drawing.Size(40, 42)
        Me.cmd48.TabIndex = 49
        Me.cmd48.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd48.UseVisualStyleBackColor = False
        '
        'cmd47
        '
        Me.cmd47.BackColor = System.Drawing.Color.Pink
        Me.cmd47.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd47.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd47.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd47.Location = New System.Drawing.Point(600, 109)
        Me.cmd47.Name = "cmd47"
        Me.cmd47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd47.Size = New System.Drawing.Size(40, 42)
        Me.cmd47.TabIndex = 48
        Me.cmd47.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd47.UseVisualStyleBackColor = False
        '
        'cmd46
        '
        Me.cmd46.BackColor = System.Drawing.Color.Pink
        Me.cmd46.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd46.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd46.Location = New System.Drawing.Point(558, 109)
        Me.cmd46.Name = "cmd46"
        Me.cmd46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd46.Size = New System.Drawing.Size(40, 42)
        Me.cmd46.TabIndex = 47
        Me.cmd46.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd46.UseVisualStyleBackColor = False
        '
        'cmd45
        '
        Me.cmd45.BackColor = System.Drawing.Color.Pink
        Me.cmd45.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd45.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd45.Location = New System.Drawing.Point(516, 109)
        Me.cmd45.Name = "cmd45"
        Me.cmd45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd45.Size = New System.Drawing.Size(40, 42)
        Me.cmd45.TabIndex = 46
        Me.cmd45.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd45.UseVisualStyleBackColor = False
        '
        'cmd44
        '
        Me.cmd44.BackColor = System.Drawing.Color.Pink
        Me.cmd44.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd44.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd44.Location = New System.Drawing.Point(474, 109)
        Me.cmd44.Name = "cmd44"
        Me.cmd44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd44.Size = New System.Drawing.Size(40, 42)
        Me.cmd44.TabIndex = 45
        Me.cmd44.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd44.UseVisualStyleBackColor = False
        '
        'cmd43
        '
        Me.cmd43.BackColor = System.Drawing.Color.Pink
        Me.cmd43.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd43.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd43.Location = New System.Drawing.Point(432, 109)
        Me.cmd43.Name = "cmd43"
        Me.cmd43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd43.Size = New System.Drawing.Size(40, 42)
        Me.cmd43.TabIndex = 44
        Me.cmd43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd43.UseVisualStyleBackColor = False
        '
        'cmd42
        '
        Me.cmd42.BackColor = System.Drawing.Color.Pink
        Me.cmd42.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd42.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd42.Location = New System.Drawing.Point(390, 109)
        Me.cmd42.Name = "cmd42"
        Me.cmd42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd42.Size = New System.Drawing.Size(40, 42)
        Me.cmd42.TabIndex = 43
        Me.cmd42.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd42.UseVisualStyleBackColor = False
        '
        'cmd41
        '
        Me.cmd41.BackColor = System.Drawing.Color.Pink
        Me.cmd41.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd41.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd41.Location = New System.Drawing.Point(348, 109)
        Me.cmd41.Name = "cmd41"
        Me.cmd41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd41.Size = New System.Drawing.Size(40, 42)
        Me.cmd41.TabIndex = 42
        Me.cmd41.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd41.UseVisualStyleBackColor = False
        '
        'cmd40
        '
        Me.cmd40.BackColor = System.Drawing.Color.Pink
        Me.cmd40.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd40.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd40.Location = New System.Drawing.Point(306, 109)
        Me.cmd40.Name = "cmd40"
        Me.cmd40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd40.Size = New System.Drawing.Size(40, 42)
        Me.cmd40.TabIndex = 41
        Me.cmd40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd40.UseVisualStyleBackColor = False
        '
        'cmd39
        '
        Me.cmd39.BackColor = System.Drawing.Color.Pink
        Me.cmd39.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd39.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd39.Location = New System.Drawing.Point(264, 109)
        Me.cmd39.Name = "cmd39"
        Me.cmd39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd39.Size = New System.Drawing.Size(40, 42)
        Me.cmd39.TabIndex = 40
        Me.cmd39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd39.UseVisualStyleBackColor = False
        '
        'cmd38
        '
        Me.cmd38.BackColor = System.Drawing.Color.Pink
        Me.cmd38.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd38.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd38.Location = New System.Drawing.Point(222, 109)
        Me.cmd38.Name = "cmd38"
        Me.cmd38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd38.Size = New System.Drawing.Size(40, 42)
        Me.cmd38.TabIndex = 39
        Me.cmd38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd38.UseVisualStyleBackColor = False
        '
        'cmd37
        '
        Me.cmd37.BackColor = System.Drawing.Color.Pink
        Me.cmd37.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd37.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd37.Location = New System.Drawing.Point(180, 109)
        Me.cmd37.Name = "cmd37"
        Me.cmd37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd37.Size = New System.Drawing.Size(40, 42)
        Me.cmd37.TabIndex = 38
        Me.cmd37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd37.UseVisualStyleBackColor = False
        '
        'cmd36
        '
        Me.cmd36.BackColor = System.Drawing.Color.Pink
        Me.cmd36.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd36.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd36.Location = New System.Drawing.Point(138, 109)
        Me.cmd36.Name = "cmd36"
        Me.cmd36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd36.Size = New System.Drawing.Size(40, 42)
        Me.cmd36.TabIndex = 37
        Me.cmd36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd36.UseVisualStyleBackColor = False
        '
        'cmd34
        '
        Me.cmd34.BackColor = System.Drawing.Color.Pink
        Me.cmd34.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd34.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd34.Location = New System.Drawing.Point(54, 109)
        Me.cmd34.Name = "cmd34"
        Me.cmd34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd34.Size = New System.Drawing.Size(40, 42)
        Me.cmd34.TabIndex = 36
        Me.cmd34.Text = "ं "
        Me.cmd34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd34.UseVisualStyleBackColor = False
        '
        'cmd33
        '
        Me.cmd33.BackColor = System.Drawing.Color.Pink
        Me.cmd33.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd33.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd33.Location = New System.Drawing.Point(12, 109)
        Me.cmd33.Name = "cmd33"
        Me.cmd33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd33.Size = New System.Drawing.Size(40, 42)
        Me.cmd33.TabIndex = 35
        Me.cmd33.Text = "ौ"
        Me.cmd33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd33.UseVisualStyleBackColor = False
        '
        'cmd32
        '
        Me.cmd32.BackColor = System.Drawing.Color.Pink
        Me.cmd32.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd32.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd32.Location = New System.Drawing.Point(642, 60)
        Me.cmd32.Name = "cmd32"
        Me.cmd32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd32.Size = New System.Drawing.Size(40, 47)
        Me.cmd32.TabIndex = 34
        Me.cmd32.Text = "ो"
        Me.cmd32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd32.UseVisualStyleBackColor = False
        '
        'cmd31
        '
        Me.cmd31.BackColor = System.Drawing.Color.Pink
        Me.cmd31.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd31.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd31.Location = New System.Drawing.Point(600, 60)
        Me.cmd31.Name = "cmd31"
        Me.cmd31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd31.Size = New System.Drawing.Size(40, 47)
        Me.cmd31.TabIndex = 33
        Me.cmd31.Text = "ॊ"
        Me.cmd31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd31.UseVisualStyleBackColor = False
        '
        'cmd30
        '
        Me.cmd30.BackColor = System.Drawing.Color.Pink
        Me.cmd30.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd30.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd30.Location = New System.Drawing.Point(558, 60)
        Me.cmd30.Name = "cmd30"
        Me.cmd30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd30.Size = New System.Drawing.Size(40, 47)
        Me.cmd30.TabIndex = 32
        Me.cmd30.Text = "ै "
        Me.cmd30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd30.UseVisualStyleBackColor = False
        '
        'cmd29
        '
        Me.cmd29.BackColor = System.Drawing.Color.Pink
        Me.cmd29.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd29.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd29.Location = New System.Drawing.Point(516, 60)
        Me.cmd29.Name = "cmd29"
        Me.cmd29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd29.Size = New System.Drawing.Size(40, 47)
        Me.cmd29.TabIndex = 31
        Me.cmd29.Text = "े "
        Me.cmd29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd29.UseVisualStyleBackColor = False
        '
        'cmd28
        '
        Me.cmd28.BackColor = System.Drawing.Color.Pink
        Me.cmd28.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd28.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd28.Location = New System.Drawing.Point(474, 60)
        Me.cmd28.Name = "cmd28"
        Me.cmd28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd28.Size = New System.Drawing.Size(40, 47)
        Me.cmd28.TabIndex = 30
        Me.cmd28.Text = "ॆ "
        Me.cmd28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd28.UseVisualStyleBackColor = False
        '
        'cmd27
        '
        Me.cmd27.BackColor = System.Drawing.Color.Pink
        Me.cmd27.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd27.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd27.Location = New System.Drawing.Point(432, 60)
        Me.cmd27.Name = "cmd27"
        Me.cmd27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd27.Size = New System.Drawing.Size(40, 47)
        Me.cmd27.TabIndex = 29
        Me.cmd27.Text = "ॉ"
        Me.cmd27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd27.UseVisualStyleBackColor = False
        '
        'cmd26
        '
        Me.cmd26.BackColor = System.Drawing.Color.Pink
        Me.cmd26.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd26.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd26.Location = New System.Drawing.Point(390, 60)
        Me.cmd26.Name = "cmd26"
        Me.cmd26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd26.Size = New System.Drawing.Size(40, 47)
        Me.cmd26.TabIndex = 28
        Me.cmd26.Text = "ँ "
        Me.cmd26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd26.UseVisualStyleBackColor = False
        '
        'cmd25
        '
        Me.cmd25.BackColor = System.Drawing.Color.Pink
        Me.cmd25.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd25.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd25.Location = New System.Drawing.Point(348, 60)
        Me.cmd25.Name = "cmd25"
        Me.cmd25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd25.Size = New System.Drawing.Size(40, 47)
        Me.cmd25.TabIndex = 27
        Me.cmd25.Text = "ॅ "
        Me.cmd25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd25.UseVisualStyleBackColor = False
        '
        'cmd24
        '
        Me.cmd24.BackColor = System.Drawing.Color.Pink
        Me.cmd24.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd24.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd24.Location = New System.Drawing.Point(306, 60)
        Me.cmd24.Name = "cmd24"
        Me.cmd24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd24.Size = New System.Drawing.Size(40, 47)
        Me.cmd24.TabIndex = 26
        Me.cmd24.Text = "ॄ "
        Me.cmd24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd24.UseVisualStyleBackColor = False
        '
        'cmd23
        '
        Me.cmd23.BackColor = System.Drawing.Color.Pink
        Me.cmd23.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd23.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd23.Location = New System.Drawing.Point(264, 60)
        Me.cmd23.Name = "cmd23"
        Me.cmd23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd23.Size = New System.Drawing.Size(40, 47)
        Me.cmd23.TabIndex = 25
        Me.cmd23.Text = "ृ "
        Me.cmd23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd23.UseVisualStyleBackColor = False
        '
        'cmd22
        '
        Me.cmd22.BackColor = System.Drawing.Color.Pink
        Me.cmd22.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd22.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd22.Location = New System.Drawing.Point(222, 60)
        Me.cmd22.Name = "cmd22"
        Me.cmd22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd22.Size = New System.Drawing.Size(40, 47)
        Me.cmd22.TabIndex = 24
        Me.cmd22.Text = "ू "
        Me.cmd22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd22.UseVisualStyleBackColor = False
        '
        'cmd21
        '
        Me.cmd21.BackColor = System.Drawing.Color.Pink
        Me.cmd21.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd21.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd21.Location = New System.Drawing.Point(180, 60)
        Me.cmd21.Name = "cmd21"
        Me.cmd21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd21.Size = New System.Drawing.Size(40, 47)
        Me.cmd21.TabIndex = 23
        Me.cmd21.Text = "ु "
        Me.cmd21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd21.UseVisualStyleBackColor = False
        '
        'cmd20
        '
        Me.cmd20.BackColor = System.Drawing.Color.Pink
        Me.cmd20.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd20.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd20.Location = New System.Drawing.Point(138, 60)
        Me.cmd20.Name = "cmd20"
        Me.cmd20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd20.Size = New System.Drawing.Size(40, 47)
        Me.cmd20.TabIndex = 22
        Me.cmd20.Text = "ी"
        Me.cmd20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd20.UseVisualStyleBackColor = False
        '
        'cmd19
        '
        Me.cmd19.BackColor = System.Drawing.Color.Pink
        Me.cmd19.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd19.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd19.Location = New System.Drawing.Point(96, 60)
        Me.cmd19.Name = "cmd19"
        Me.cmd19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd19.Size = New System.Drawing.Size(40, 47)
        Me.cmd19.TabIndex = 21
        Me.cmd19.Tag = ""
        Me.cmd19.Text = "ि"
        Me.cmd19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd19.UseVisualStyleBackColor = False
        '
        'cmd18
        '
        Me.cmd18.BackColor = System.Drawing.Color.Pink
        Me.cmd18.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd18.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd18.Location = New System.Drawing.Point(54, 60)
        Me.cmd18.Name = "cmd18"
        Me.cmd18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd18.Size = New System.Drawing.Size(40, 47)
        Me.cmd18.TabIndex = 20
        Me.cmd18.Text = "ा"
        Me.cmd18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd18.UseVisualStyleBackColor = False
        '
        'cmd17
        '
        Me.cmd17.BackColor = System.Drawing.Color.Pink
        Me.cmd17.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd17.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd17.Location = New System.Drawing.Point(12, 60)
        Me.cmd17.Name = "cmd17"
        Me.cmd17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd17.Size = New System.Drawing.Size(40, 47)
        Me.cmd17.TabIndex = 19
        Me.cmd17.Text = "् "
        Me.cmd17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd17.UseVisualStyleBackColor = False
        '
        'cmd16
        '
        Me.cmd16.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd16.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd16.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd16.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd16.Location = New System.Drawing.Point(642, 16)
        Me.cmd16.Name = "cmd16"
        Me.cmd16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd16.Size = New System.Drawing.Size(40, 43)
        Me.cmd16.TabIndex = 18
        Me.cmd16.Text = "औ"
        Me.cmd16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd16.UseVisualStyleBackColor = False
        '
        'cmd15
        '
        Me.cmd15.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd15.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd15.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd15.Location = New System.Drawing.Point(600, 16)
        Me.cmd15.Name = "cmd15"
        Me.cmd15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd15.Size = New System.Drawing.Size(40, 43)
        Me.cmd15.TabIndex = 17
        Me.cmd15.Text = "ओ"
        Me.cmd15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd15.UseVisualStyleBackColor = False
        '
        'cmd14
        '
        Me.cmd14.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd14.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd14.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd14.Location = New System.Drawing.Point(558, 16)
        Me.cmd14.Name = "cmd14"
        Me.cmd14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd14.Size = New System.Drawing.Size(40, 43)
        Me.cmd14.TabIndex = 16
        Me.cmd14.Text = "ऒ"
        Me.cmd14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd14.UseVisualStyleBackColor = False
        '
        'cmd13
        '
        Me.cmd13.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd13.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd13.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd13.Location = New System.Drawing.Point(516, 16)
        Me.cmd13.Name = "cmd13"
        Me.cmd13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd13.Size = New System.Drawing.Size(40, 43)
        Me.cmd13.TabIndex = 15
        Me.cmd13.Text = "ऑ"
        Me.cmd13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd13.UseVisualStyleBackColor = False
        '
        'cmd12
        '
        Me.cmd12.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd12.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd12.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd12.Location = New System.Drawing.Point(474, 16)
        Me.cmd12.Name = "cmd12"
        Me.cmd12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd12.Size = New System.Drawing.Size(40, 43)
        Me.cmd12.TabIndex = 14
        Me.cmd12.Text = "ऐ"
        Me.cmd12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd12.UseVisualStyleBackColor = False
        '
        'cmd11
        '
        Me.cmd11.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd11.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd11.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd11.Location = New System.Drawing.Point(432, 16)
        Me.cmd11.Name = "cmd11"
        Me.cmd11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd11.Size = New System.Drawing.Size(40, 43)
        Me.cmd11.TabIndex = 13
        Me.cmd11.Text = "ए"
        Me.cmd11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd11.UseVisualStyleBackColor = False
        '
        'cmd9
        '
        Me.cmd9.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd9.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd9.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd9.Location = New System.Drawing.Point(348, 16)
        Me.cmd9.Name = "cmd9"
        Me.cmd9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd9.Size = New System.Drawing.Size(40, 43)
        Me.cmd9.TabIndex = 12
        Me.cmd9.Text = "ऍ"
        Me.cmd9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd9.UseVisualStyleBackColor = False
        '
        'cmd102
        '
        Me.cmd102.BackColor = System.Drawing.Color.Aqua
        Me.cmd102.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd102.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd102.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd102.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd102.Location = New System.Drawing.Point(222, 285)
        Me.cmd102.Name = "cmd102"
        Me.cmd102.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd102.Size = New System.Drawing.Size(40, 47)
        Me.cmd102.TabIndex = 11
        Me.cmd102.Text = "ड़"
        Me.cmd102.UseVisualStyleBackColor = False
        '
        'cmd8
        '
        Me.cmd8.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd8.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd8.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd8.Location = New System.Drawing.Point(306, 16)
        Me.cmd8.Name = "cmd8"
        Me.cmd8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd8.Size = New System.Drawing.Size(40, 43)
        Me.cmd8.TabIndex = 10
        Me.cmd8.Text = "ऌ"
        Me.cmd8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd8.UseVisualStyleBackColor = False
        '
        'cmd7
        '
        Me.cmd7.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd7.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd7.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd7.Location = New System.Drawing.Point(264, 16)
        Me.cmd7.Name = "cmd7"
        Me.cmd7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd7.Size = New System.Drawing.Size(40, 43)
        Me.cmd7.TabIndex = 9
        Me.cmd7.Text = "ऋ"
        Me.cmd7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd7.UseVisualStyleBackColor = False
        '
        'cmd6
        '
        Me.cmd6.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd6.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd6.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd6.Location = New System.Drawing.Point(222, 16)
        Me.cmd6.Name = "cmd6"
        Me.cmd6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd6.Size = New System.Drawing.Size(40, 43)
        Me.cmd6.TabIndex = 6
        Me.cmd6.Text = "ऊ"
        Me.cmd6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd6.UseVisualStyleBackColor = False
        '
        'cmd5
        '
        Me.cmd5.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd5.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd5.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd5.Location = New System.Drawing.Point(180, 16)
        Me.cmd5.Name = "cmd5"
        Me.cmd5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd5.Size = New System.Drawing.Size(40, 43)
        Me.cmd5.TabIndex = 5
        Me.cmd5.Text = "उ"
        Me.cmd5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd5.UseVisualStyleBackColor = False
        '
        'cmd4
        '
        Me.cmd4.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd4.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd4.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd4.Location = New System.Drawing.Point(138, 16)
        Me.cmd4.Name = "cmd4"
        Me.cmd4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd4.Size = New System.Drawing.Size(40, 43)
        Me.cmd4.TabIndex = 4
        Me.cmd4.Text = "ई"
        Me.cmd4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd4.UseVisualStyleBackColor = False
        '
        'cmd3
        '
        Me.cmd3.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd3.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd3.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd3.Location = New System.Drawing.Point(96, 16)
        Me.cmd3.Name = "cmd3"
        Me.cmd3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd3.Size = New System.Drawing.Size(40, 43)
        Me.cmd3.TabIndex = 3
        Me.cmd3.Text = "इ"
        Me.cmd3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd3.UseVisualStyleBackColor = False
        '
        'cmd2
        '
        Me.cmd2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd2.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd2.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd2.Location = New System.Drawing.Point(54, 16)
        Me.cmd2.Name = "cmd2"
        Me.cmd2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd2.Size = New System.Drawing.Size(40, 43)
        Me.cmd2.TabIndex = 2
        Me.cmd2.Text = "आ"
        Me.cmd2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd2.UseVisualStyleBackColor = False
        '
        'cmd1
        '
        Me.cmd1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.cmd1.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd1.Font = New System.Drawing.Font("PI Dev Uni 01", 24.0!, System.Drawing.FontStyle.Bold)
        Me.cmd1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd1.Location = New System.Drawing.Point(12, 16)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd1.Size = New System.Drawing.Size(40, 43)
        Me.cmd1.TabIndex = 1
        Me.cmd1.Text = "अ"
        Me.cmd1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.cmd1.UseVisualStyleBackColor = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        Me.GroupBox4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(709, 1)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(139, 62)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Chouse Script"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(7, 36)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(71, 20)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "English"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(7, 16)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(91, 20)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Devnagari"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.RichTextBox1.Font = New System.Drawing.Font("PI Dev Uni 01", 14.25!)
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 19)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(679, 192)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.CutToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(153, 92)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.PasteToolStripMenuItem.Text = "Paste"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CutToolStripMenuItem.Text = "Cut"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.DomainUpDown1)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(707, 195)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(140, 45)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Font Size"
        '
        'DomainUpDown1
        '
        Me.DomainUpDown1.AllowDrop = True
        Me.DomainUpDown1.Items.Add("35")
        Me.DomainUpDown1.Items.Add("34")
        Me.DomainUpDown1.Items.Add("33")
        Me.DomainUpDown1.Items.Add("32")
        Me.DomainUpDown1.Items.Add("31")
        Me.DomainUpDown1.Items.Add("30")
        Me.DomainUpDown1.Items.Add("29")
        Me.DomainUpDown1.Items.Add("28")
        Me.DomainUpDown1.Items.Add("27")
        Me.DomainUpDown1.Items.Add("26")
        Me.DomainUpDown1.Items.Add("25")
        Me.DomainUpDown1.Items.Add("24")
        Me.DomainUpDown1.Items.Add("23")
        Me.DomainUpDown1.Items.Add("22")
        Me.DomainUpDown1.Items.Add("21")
        Me.DomainUpDown1.Items.Add("20")
        Me.DomainUpDown1.Items.Add("19")
        Me.DomainUpDown1.Items.Add("18")
        Me.DomainUpDown1.Items.Add("17")
        Me.DomainUpDown1.Items.Add("16")
        Me.DomainUpDown1.Items.Add("15")
        Me.DomainUpDown1.Items.Add("14")
        Me.DomainUpDown1.Items.Add("13")
        Me.DomainUpDown1.Items.Add("12")
        Me.DomainUpDown1.Items.Add("11")
        Me.DomainUpDown1.Items.Add("10")
        Me.DomainUpDown1.Items.Add("9")
        Me.DomainUpDown1.Items.Add("8")
        Me.DomainUpDown1.Location = New System.Drawing.Point(43, 18)
        Me.DomainUpDown1.Name = "DomainUpDown1"
        Me.DomainUpDown1.ReadOnly = True
        Me.DomainUpDown1.Size = New System.Drawing.Size(47, 23)
        Me.DomainUpDown1.TabIndex = 0
        Me.DomainUpDown1.Text = "16"
        Me.DomainUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.RichTextBox1)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(12, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(691, 217)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Unicode Devnagari and English Editor : Type here in Sanskrut, Hindi, Marathi and " & _
            "English."
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(589, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Length= 0"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(9, 119)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(560, 69)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.Visible = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.CmdInstallIME)
        Me.GroupBox5.Controls.Add(Me.cmdhelp)
        Me.GroupBox5.Location = New System.Drawing.Point(707, 240)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(141, 203)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        '
        'CmdInstallIME
        '
        Me.CmdInstallIME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdInstallIME.Location = New System.Drawing.Point(8, 111)
        Me.CmdInstallIME.Name = "CmdInstallIME"
        Me.CmdInstallIME.Size = New System.Drawing.Size(126, 86)
        Me.CmdInstallIME.TabIndex = 3
        Me.CmdInstallIME.Text = "Install / Remove / Repair  IME – Wellarix Unicode Devnagari 2 for Unicode Devnagari " & _
            "Typing"
        Me.CmdInstallIME.UseVisualStyleBackColor = True
        '
        'cmdhelp
        '
        Me.cmdhelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdhelp.Location = New System.Drawing.Point(8, 17)
        Me.cmdhelp.Name = "cmdhelp"
        Me.cmdhelp.Size = New System.Drawing.Size(124, 86)
        Me.cmdhelp.TabIndex = 2
        Me.cmdhelp.Text = "How to type in Wellarix Unicode Devnagari 2 IME (Input Method Editor)"
        Me.cmdhelp.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.cmdclose)
        Me.GroupBox6.Location = New System.Drawing.Point(708, 606)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(140, 50)
        Me.GroupBox6.TabIndex = 11
        Me.GroupBox6.TabStop = False
        '
        'cmdclose
        '
        Me.cmdclose.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdclose.Location = New System.Drawing.Point(7, 14)
        Me.cmdclose.Name = "cmdclose"
        Me.cmdclose.Size = New System.Drawing.Size(125, 29)
        Me.cmdclose.TabIndex = 12
        Me.cmdclose.Text = "&Close"
        Me.cmdclose.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label3)
        Me.GroupBox8.Controls.Add(Me.RadioButton7)
        Me.GroupBox8.Controls.Add(Me.RadioButton6)
        Me.GroupBox8.Controls.Add(Me.RadioButton5)
        Me.GroupBox8.Controls.Add(Me.RadioButton4)
        Me.GroupBox8.Controls.Add(Me.RadioButton3)
        Me.GroupBox8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox8.Location = New System.Drawing.Point(708, 63)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(139, 126)
        Me.GroupBox8.TabIndex = 13
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Set Font"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(23, 19)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "PI Dev Uni 01"
        '
        'RadioButton7
        '
        Me.RadioButton7.Font = New System.Drawing.Font("PI Dev Uni 01", 9.75!)
        Me.RadioButton7.Location = New System.Drawing.Point(9, 18)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(19, 17)
        Me.RadioButton7.TabIndex = 4
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.Font = New System.Drawing.Font("Arial Unicode MS", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton6.Location = New System.Drawing.Point(10, 96)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(121, 20)
        Me.RadioButton6.TabIndex = 3
        Me.RadioButton6.Text = "Arial Unicode MS"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton5.Location = New System.Drawing.Point(10, 77)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(118, 22)
        Me.RadioButton5.TabIndex = 2
        Me.RadioButton5.Text = "Verdana"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton4.Location = New System.Drawing.Point(9, 57)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(58, 22)
        Me.RadioButton4.TabIndex = 1
        Me.RadioButton4.Text = "Arial"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Font = New System.Drawing.Font("PI Dev Lat Uni", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton3.Location = New System.Drawing.Point(9, 31)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(127, 29)
        Me.RadioButton3.TabIndex = 0
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "PI  Dev Lat Uni"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.cmdsave)
        Me.GroupBox9.Controls.Add(Me.CmdTextTransfer)
        Me.GroupBox9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox9.Location = New System.Drawing.Point(707, 443)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(139, 162)
        Me.GroupBox9.TabIndex = 14
        Me.GroupBox9.TabStop = False
        '
        'cmdsave
        '
        Me.cmdsave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsave.Location = New System.Drawing.Point(6, 110)
        Me.cmdsave.Name = "cmdsave"
        Me.cmdsave.Size = New System.Drawing.Size(125, 45)
        Me.cmdsave.TabIndex = 4
        Me.cmdsave.Text = "Save as Text file in Unicode format"
        Me.cmdsave.UseVisualStyleBackColor = True
        '
        'CmdTextTransfer
        '
        Me.CmdTextTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdTextTransfer.Location = New System.Drawing.Point(6, 15)
        Me.CmdTextTransfer.Name = "CmdTextTransfer"
        Me.CmdTextTransfer.Size = New System.Drawing.Size(125, 91)
        Me.CmdTextTransfer.TabIndex = 0
        Me.CmdTextTransfer.Text = "Transfer composed Hindi text to translation input and go back"
        Me.CmdTextTransfer.UseVisualStyleBackColor = True
        '
        'FrmDevnagType
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.ClientSize = New System.Drawing.Size(851, 661)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmDevnagType"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Wellarix Unicode Devnagari  2"
        Me.Frame1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
