Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.lv送信履歴一覧 = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader4 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader5 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmi選択項目の削除 = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn削除 = New System.Windows.Forms.Button()
        Me.btn閉じる = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn選択 = New System.Windows.Forms.Button()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lv送信履歴一覧
        '
        Me.lv送信履歴一覧.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5})
        Me.lv送信履歴一覧.ContextMenuStrip = Me.ContextMenuStrip1
        Me.lv送信履歴一覧.FullRowSelect = True
        Me.lv送信履歴一覧.GridLines = True
        Me.lv送信履歴一覧.Location = New System.Drawing.Point(9, 71)
        Me.lv送信履歴一覧.Margin = New System.Windows.Forms.Padding(2)
        Me.lv送信履歴一覧.Name = "lv送信履歴一覧"
        Me.lv送信履歴一覧.Size = New System.Drawing.Size(644, 326)
        Me.lv送信履歴一覧.TabIndex = 1
        Me.lv送信履歴一覧.UseCompatibleStateImageBehavior = False
        Me.lv送信履歴一覧.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "送信日時"
        Me.ColumnHeader1.Width = 168
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "送信者"
        Me.ColumnHeader2.Width = 161
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "宛先"
        Me.ColumnHeader3.Width = 164
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "ＣＣ"
        Me.ColumnHeader4.Width = 176
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "件名"
        Me.ColumnHeader5.Width = 258
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmi選択項目の削除})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(157, 26)
        '
        'tsmi選択項目の削除
        '
        Me.tsmi選択項目の削除.Name = "tsmi選択項目の削除"
        Me.tsmi選択項目の削除.Size = New System.Drawing.Size(156, 22)
        Me.tsmi選択項目の削除.Text = "選択項目の削除"
        '
        'btn削除
        '
        Me.btn削除.BackColor = System.Drawing.Color.LightGray
        Me.btn削除.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn削除.Location = New System.Drawing.Point(104, 34)
        Me.btn削除.Margin = New System.Windows.Forms.Padding(2)
        Me.btn削除.Name = "btn削除"
        Me.btn削除.Size = New System.Drawing.Size(90, 32)
        Me.btn削除.TabIndex = 2
        Me.btn削除.Text = "削除"
        Me.btn削除.UseVisualStyleBackColor = False
        '
        'btn閉じる
        '
        Me.btn閉じる.BackColor = System.Drawing.Color.LightGray
        Me.btn閉じる.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn閉じる.Location = New System.Drawing.Point(198, 34)
        Me.btn閉じる.Margin = New System.Windows.Forms.Padding(2)
        Me.btn閉じる.Name = "btn閉じる"
        Me.btn閉じる.Size = New System.Drawing.Size(90, 32)
        Me.btn閉じる.TabIndex = 3
        Me.btn閉じる.Text = "閉じる"
        Me.btn閉じる.UseVisualStyleBackColor = False
        AddHandler Me.btn閉じる.Click, AddressOf Me.閉じる_Click
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 13.8!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(276, 7)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 19)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "送信履歴"
        '
        'btn選択
        '
        Me.btn選択.BackColor = System.Drawing.Color.LightGray
        Me.btn選択.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn選択.Location = New System.Drawing.Point(9, 34)
        Me.btn選択.Margin = New System.Windows.Forms.Padding(2)
        Me.btn選択.Name = "btn選択"
        Me.btn選択.Size = New System.Drawing.Size(90, 32)
        Me.btn選択.TabIndex = 5
        Me.btn選択.Text = "選択"
        Me.btn選択.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(662, 406)
        Me.Controls.Add(Me.btn選択)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btn閉じる)
        Me.Controls.Add(Me.btn削除)
        Me.Controls.Add(Me.lv送信履歴一覧)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form4"
        Me.Text = "送信履歴"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lv送信履歴一覧 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents tsmi選択項目の削除 As ToolStripMenuItem
    Friend WithEvents btn削除 As Button
    Friend WithEvents btn閉じる As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents btn選択 As Button
End Class
End Namespace
