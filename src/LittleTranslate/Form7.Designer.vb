Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Me.txズーム領域 = New System.Windows.Forms.TextBox()
        Me.btOK = New System.Windows.Forms.Button()
        Me.btキャンセル = New System.Windows.Forms.Button()
        Me.lb入力方法ヘルプ = New System.Windows.Forms.Label()
        Me.cb一覧 = New System.Windows.Forms.CheckedListBox()
        Me.btn選択完了 = New System.Windows.Forms.Button()
        Me.lb補助メッセージ = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'txズーム領域
        '
        Me.txズーム領域.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txズーム領域.Font = New System.Drawing.Font("MS UI Gothic", 16.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txズーム領域.Location = New System.Drawing.Point(46, 39)
        Me.txズーム領域.Margin = New System.Windows.Forms.Padding(2)
        Me.txズーム領域.Name = "txズーム領域"
        Me.txズーム領域.Size = New System.Drawing.Size(387, 29)
        Me.txズーム領域.TabIndex = 0
        '
        'btOK
        '
        Me.btOK.BackColor = System.Drawing.Color.LightGray
        Me.btOK.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btOK.Location = New System.Drawing.Point(186, 194)
        Me.btOK.Margin = New System.Windows.Forms.Padding(2)
        Me.btOK.Name = "btOK"
        Me.btOK.Size = New System.Drawing.Size(90, 32)
        Me.btOK.TabIndex = 1
        Me.btOK.Text = "OK"
        Me.btOK.UseVisualStyleBackColor = False
        '
        'btキャンセル
        '
        Me.btキャンセル.BackColor = System.Drawing.Color.LightGray
        Me.btキャンセル.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btキャンセル.Location = New System.Drawing.Point(290, 194)
        Me.btキャンセル.Margin = New System.Windows.Forms.Padding(2)
        Me.btキャンセル.Name = "btキャンセル"
        Me.btキャンセル.Size = New System.Drawing.Size(90, 32)
        Me.btキャンセル.TabIndex = 2
        Me.btキャンセル.Text = "キャンセル"
        Me.btキャンセル.UseVisualStyleBackColor = False
        '
        'lb入力方法ヘルプ
        '
        Me.lb入力方法ヘルプ.AutoSize = True
        Me.lb入力方法ヘルプ.Font = New System.Drawing.Font("MS UI Gothic", 10.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lb入力方法ヘルプ.Location = New System.Drawing.Point(46, 14)
        Me.lb入力方法ヘルプ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lb入力方法ヘルプ.Name = "lb入力方法ヘルプ"
        Me.lb入力方法ヘルプ.Size = New System.Drawing.Size(102, 15)
        Me.lb入力方法ヘルプ.TabIndex = 3
        Me.lb入力方法ヘルプ.Text = "入力方法ヘルプ"
        '
        'cb一覧
        '
        Me.cb一覧.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.cb一覧.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.cb一覧.CheckOnClick = True
        Me.cb一覧.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.cb一覧.Font = New System.Drawing.Font("MS UI Gothic", 13.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cb一覧.FormattingEnabled = True
        Me.cb一覧.Location = New System.Drawing.Point(66, 98)
        Me.cb一覧.Margin = New System.Windows.Forms.Padding(2)
        Me.cb一覧.Name = "cb一覧"
        Me.cb一覧.Size = New System.Drawing.Size(335, 63)
        Me.cb一覧.TabIndex = 5
        '
        'btn選択完了
        '
        Me.btn選択完了.BackColor = System.Drawing.Color.LightGray
        Me.btn選択完了.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn選択完了.Location = New System.Drawing.Point(81, 194)
        Me.btn選択完了.Margin = New System.Windows.Forms.Padding(2)
        Me.btn選択完了.Name = "btn選択完了"
        Me.btn選択完了.Size = New System.Drawing.Size(90, 32)
        Me.btn選択完了.TabIndex = 6
        Me.btn選択完了.Text = "選択完了"
        Me.btn選択完了.UseVisualStyleBackColor = False
        '
        'lb補助メッセージ
        '
        Me.lb補助メッセージ.AutoSize = True
        Me.lb補助メッセージ.Location = New System.Drawing.Point(46, 76)
        Me.lb補助メッセージ.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lb補助メッセージ.Name = "lb補助メッセージ"
        Me.lb補助メッセージ.Size = New System.Drawing.Size(337, 12)
        Me.lb補助メッセージ.TabIndex = 7
        Me.lb補助メッセージ.Text = "直接入力するか、以下の送信履歴メールアドレスから選択してください。"
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(479, 242)
        Me.Controls.Add(Me.lb補助メッセージ)
        Me.Controls.Add(Me.btn選択完了)
        Me.Controls.Add(Me.cb一覧)
        Me.Controls.Add(Me.lb入力方法ヘルプ)
        Me.Controls.Add(Me.btキャンセル)
        Me.Controls.Add(Me.btOK)
        Me.Controls.Add(Me.txズーム領域)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form7"
        Me.Text = "Form7"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txズーム領域 As TextBox
    Friend WithEvents btOK As Button
    Friend WithEvents btキャンセル As Button
    Friend WithEvents lb入力方法ヘルプ As Label
    Friend WithEvents cb一覧 As CheckedListBox
    Friend WithEvents btn選択完了 As Button
    Friend WithEvents lb補助メッセージ As Label
End Class
End Namespace
