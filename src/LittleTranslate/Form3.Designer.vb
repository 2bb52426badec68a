Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txAuthKey = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btn登録 = New System.Windows.Forms.Button()
        Me.cb認証キー有料FL = New System.Windows.Forms.CheckBox()
        Me.btn登録しない = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(133, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "DeepL翻訳API認証キー ："
        '
        'txAuthKey
        '
        Me.txAuthKey.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txAuthKey.Location = New System.Drawing.Point(170, 16)
        Me.txAuthKey.Name = "txAuthKey"
        Me.txAuthKey.Size = New System.Drawing.Size(396, 22)
        Me.txAuthKey.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(181, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(333, 12)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "（例）英数字、記号。01234567-0123-0123-0123-012345678912:fx"
        '
        'btn登録
        '
        Me.btn登録.BackColor = System.Drawing.Color.LightGray
        Me.btn登録.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn登録.Location = New System.Drawing.Point(191, 122)
        Me.btn登録.Margin = New System.Windows.Forms.Padding(2)
        Me.btn登録.Name = "btn登録"
        Me.btn登録.Size = New System.Drawing.Size(90, 32)
        Me.btn登録.TabIndex = 9
        Me.btn登録.Text = "登録"
        Me.btn登録.UseVisualStyleBackColor = False
        AddHandler Me.btn登録.Click, New System.EventHandler(AddressOf Me.登録_Click)
        '
        'cb認証キー有料FL
        '
        Me.cb認証キー有料FL.AutoSize = True
        Me.cb認証キー有料FL.Location = New System.Drawing.Point(31, 83)
        Me.cb認証キー有料FL.Name = "cb認証キー有料FL"
        Me.cb認証キー有料FL.Size = New System.Drawing.Size(305, 16)
        Me.cb認証キー有料FL.TabIndex = 10
        Me.cb認証キー有料FL.Text = "有料の認証キーを取得済み場合はチェックを入れてください。"
        Me.cb認証キー有料FL.UseVisualStyleBackColor = True
        '
        'btn登録しない
        '
        Me.btn登録しない.BackColor = System.Drawing.Color.LightGray
        Me.btn登録しない.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn登録しない.Location = New System.Drawing.Point(307, 122)
        Me.btn登録しない.Margin = New System.Windows.Forms.Padding(2)
        Me.btn登録しない.Name = "btn登録しない"
        Me.btn登録しない.Size = New System.Drawing.Size(90, 32)
        Me.btn登録しない.TabIndex = 11
        Me.btn登録しない.Text = "登録しない"
        Me.btn登録しない.UseVisualStyleBackColor = False
        AddHandler Me.btn登録しない.Click, New System.EventHandler(AddressOf Me.登録しない_Click)
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(604, 178)
        Me.Controls.Add(Me.btn登録しない)
        Me.Controls.Add(Me.cb認証キー有料FL)
        Me.Controls.Add(Me.btn登録)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txAuthKey)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3"
        Me.Text = "Form3"
        AddHandler Me.Load, New System.EventHandler(AddressOf Me.Form3_Load)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents txAuthKey As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents btn登録 As Button
    Friend WithEvents cb認証キー有料FL As CheckBox
    Friend WithEvents btn登録しない As Button
End Class
End Namespace
