Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.lv受信メール一覧 = New System.Windows.Forms.ListView()
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmi選択 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn選択 = New System.Windows.Forms.Button()
        Me.tbメール受信件数 = New System.Windows.Forms.TextBox()
        Me.btn最新化 = New System.Windows.Forms.Button()
        Me.btn削除 = New System.Windows.Forms.Button()
        Me.btn閉じる = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lv受信メール一覧
        '
        Me.lv受信メール一覧.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader4, Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.lv受信メール一覧.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lv受信メール一覧.FullRowSelect = True
        Me.lv受信メール一覧.GridLines = True
        Me.lv受信メール一覧.Location = New System.Drawing.Point(9, 74)
        Me.lv受信メール一覧.Margin = New System.Windows.Forms.Padding(2)
        Me.lv受信メール一覧.Name = "lv受信メール一覧"
        Me.lv受信メール一覧.Size = New System.Drawing.Size(636, 365)
        Me.lv受信メール一覧.TabIndex = 1
        Me.lv受信メール一覧.UseCompatibleStateImageBehavior = False
        Me.lv受信メール一覧.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "種類"
        Me.ColumnHeader4.Width = 50
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "送信日時"
        Me.ColumnHeader1.Width = 200
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "送信者"
        Me.ColumnHeader2.Width = 200
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "件名"
        Me.ColumnHeader3.Width = 400
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi選択})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(99, 26)
        '
        'tsmi選択
        '
        Me.tsmi選択.Name = "tsmi選択"
        Me.tsmi選択.Size = New System.Drawing.Size(98, 22)
        Me.tsmi選択.Text = "選択"
        '
        'btn選択
        '
        Me.btn選択.BackColor = System.Drawing.Color.LightGray
        Me.btn選択.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn選択.Location = New System.Drawing.Point(9, 37)
        Me.btn選択.Margin = New System.Windows.Forms.Padding(2)
        Me.btn選択.Name = "btn選択"
        Me.btn選択.Size = New System.Drawing.Size(90, 32)
        Me.btn選択.TabIndex = 2
        Me.btn選択.Text = "選択"
        Me.btn選択.UseVisualStyleBackColor = False
        '
        'tbメール受信件数
        '
        Me.tbメール受信件数.BackColor = System.Drawing.Color.LightBlue
        Me.tbメール受信件数.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.tbメール受信件数.Location = New System.Drawing.Point(16, 443)
        Me.tbメール受信件数.Margin = New System.Windows.Forms.Padding(2)
        Me.tbメール受信件数.Name = "tbメール受信件数"
        Me.tbメール受信件数.Size = New System.Drawing.Size(303, 12)
        Me.tbメール受信件数.TabIndex = 4
        '
        'btn最新化
        '
        Me.btn最新化.BackColor = System.Drawing.Color.LightGray
        Me.btn最新化.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn最新化.Location = New System.Drawing.Point(104, 37)
        Me.btn最新化.Margin = New System.Windows.Forms.Padding(2)
        Me.btn最新化.Name = "btn最新化"
        Me.btn最新化.Size = New System.Drawing.Size(90, 32)
        Me.btn最新化.TabIndex = 5
        Me.btn最新化.Text = "最新化"
        Me.btn最新化.UseVisualStyleBackColor = False
        AddHandler Me.btn最新化.Click, AddressOf Me.最新化_Click
        '
        'btn削除
        '
        Me.btn削除.BackColor = System.Drawing.Color.LightGray
        Me.btn削除.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn削除.Location = New System.Drawing.Point(198, 37)
        Me.btn削除.Margin = New System.Windows.Forms.Padding(2)
        Me.btn削除.Name = "btn削除"
        Me.btn削除.Size = New System.Drawing.Size(90, 32)
        Me.btn削除.TabIndex = 6
        Me.btn削除.Text = "削除"
        Me.btn削除.UseVisualStyleBackColor = False
        AddHandler Me.btn削除.Click, AddressOf Me.削除_Click
        '
        'btn閉じる
        '
        Me.btn閉じる.BackColor = System.Drawing.Color.LightGray
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(292, 37)
        Me.btn閉じる.Margin = New System.Windows.Forms.Padding(2)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(90, 32)
        Me.btn閉じる.TabIndex = 7
        Me.btn閉じる.Text = "閉じる"
        Me.btn閉じる.UseVisualStyleBackColor = False
        AddHandler Me.btn閉じる.Click, AddressOf Me.閉じる_Click
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(268, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(137, 19)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "受信メール一覧"
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(662, 464)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn削除)
        Me.Controls.Add(Me.btn最新化)
        Me.Controls.Add(Me.tbメール受信件数)
        Me.Controls.Add(Me.btn選択)
        Me.Controls.Add(Me.lv受信メール一覧)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form5"
        Me.Text = "受信メール一覧"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lv受信メール一覧 As System.Windows.Forms.ListView
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmi選択 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn選択 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tbメール受信件数 As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btn最新化 As System.Windows.Forms.Button
    Friend WithEvents btn削除 As System.Windows.Forms.Button
    Friend WithEvents btn閉じる As System.Windows.Forms.Button
    Friend WithEvents Label1 As Label
    Friend WithEvents ColumnHeader4 As ColumnHeader
End Class
End Namespace
