Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form3Front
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
        Me.btnOK = New System.Windows.Forms.Button()
        Me.ｌｂメール設定 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnアカウント1 = New System.Windows.Forms.Button()
        Me.btnアカウント2 = New System.Windows.Forms.Button()
        Me.rbtn1 = New System.Windows.Forms.RadioButton()
        Me.rbtn2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn用語集登録 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btn用語集内容表示 = New System.Windows.Forms.Button()
        Me.btn翻訳認証キー登録 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.LightGray
        Me.btnOK.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOK.Location = New System.Drawing.Point(143, 328)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(90, 32)
        Me.btnOK.TabIndex = 8
        Me.btnOK.Text = "ＯＫ"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'ｌｂメール設定
        '
        Me.ｌｂメール設定.AutoSize = True
        Me.ｌｂメール設定.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ｌｂメール設定.Location = New System.Drawing.Point(158, 9)
        Me.ｌｂメール設定.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ｌｂメール設定.Name = "ｌｂメール設定"
        Me.ｌｂメール設定.Size = New System.Drawing.Size(76, 16)
        Me.ｌｂメール設定.TabIndex = 22
        Me.ｌｂメール設定.Text = "設定画面"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(42, 175)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(299, 12)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "※メールを送受信するほうのラジオボタン○を選択しておきます。"
        '
        'btnアカウント1
        '
        Me.btnアカウント1.BackColor = System.Drawing.Color.LightGray
        Me.btnアカウント1.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnアカウント1.Location = New System.Drawing.Point(105, 75)
        Me.btnアカウント1.Margin = New System.Windows.Forms.Padding(2)
        Me.btnアカウント1.Name = "btnアカウント1"
        Me.btnアカウント1.Size = New System.Drawing.Size(188, 32)
        Me.btnアカウント1.TabIndex = 23
        Me.btnアカウント1.Text = "アカウント1"
        Me.btnアカウント1.UseVisualStyleBackColor = False
        '
        'btnアカウント2
        '
        Me.btnアカウント2.BackColor = System.Drawing.Color.LightGray
        Me.btnアカウント2.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnアカウント2.Location = New System.Drawing.Point(105, 120)
        Me.btnアカウント2.Margin = New System.Windows.Forms.Padding(2)
        Me.btnアカウント2.Name = "btnアカウント2"
        Me.btnアカウント2.Size = New System.Drawing.Size(188, 32)
        Me.btnアカウント2.TabIndex = 24
        Me.btnアカウント2.Text = "アカウント2"
        Me.btnアカウント2.UseVisualStyleBackColor = False
        '
        'rbtn1
        '
        Me.rbtn1.AutoSize = True
        Me.rbtn1.Location = New System.Drawing.Point(78, 86)
        Me.rbtn1.Margin = New System.Windows.Forms.Padding(2)
        Me.rbtn1.Name = "rbtn1"
        Me.rbtn1.Size = New System.Drawing.Size(14, 13)
        Me.rbtn1.TabIndex = 25
        Me.rbtn1.TabStop = True
        Me.rbtn1.UseVisualStyleBackColor = True
        '
        'rbtn2
        '
        Me.rbtn2.AutoSize = True
        Me.rbtn2.Location = New System.Drawing.Point(78, 130)
        Me.rbtn2.Margin = New System.Windows.Forms.Padding(2)
        Me.rbtn2.Name = "rbtn2"
        Me.rbtn2.Size = New System.Drawing.Size(14, 13)
        Me.rbtn2.TabIndex = 26
        Me.rbtn2.TabStop = True
        Me.rbtn2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(42, 195)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(336, 12)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "※アカウントの設定や内容を確認する時は、ボタンをクリックしてください。"
        '
        'btn用語集登録
        '
        Me.btn用語集登録.BackColor = System.Drawing.Color.LightGray
        Me.btn用語集登録.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn用語集登録.Location = New System.Drawing.Point(59, 248)
        Me.btn用語集登録.Margin = New System.Windows.Forms.Padding(2)
        Me.btn用語集登録.Name = "btn用語集登録"
        Me.btn用語集登録.Size = New System.Drawing.Size(133, 32)
        Me.btn用語集登録.TabIndex = 28
        Me.btn用語集登録.Text = "用語集登録"
        Me.btn用語集登録.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 47)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(340, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "---------------　メールアカウント設定　---------------"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(35, 219)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(343, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "------------------------------------------------"
        '
        'btn用語集内容表示
        '
        Me.btn用語集内容表示.BackColor = System.Drawing.Color.LightGray
        Me.btn用語集内容表示.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn用語集内容表示.Location = New System.Drawing.Point(196, 248)
        Me.btn用語集内容表示.Margin = New System.Windows.Forms.Padding(2)
        Me.btn用語集内容表示.Name = "btn用語集内容表示"
        Me.btn用語集内容表示.Size = New System.Drawing.Size(127, 32)
        Me.btn用語集内容表示.TabIndex = 31
        Me.btn用語集内容表示.Text = "用語集内容表示"
        Me.btn用語集内容表示.UseVisualStyleBackColor = False
        '
        'btn翻訳認証キー登録
        '
        Me.btn翻訳認証キー登録.BackColor = System.Drawing.Color.LightGray
        Me.btn翻訳認証キー登録.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn翻訳認証キー登録.Location = New System.Drawing.Point(59, 284)
        Me.btn翻訳認証キー登録.Margin = New System.Windows.Forms.Padding(2)
        Me.btn翻訳認証キー登録.Name = "btn翻訳認証キー登録"
        Me.btn翻訳認証キー登録.Size = New System.Drawing.Size(133, 32)
        Me.btn翻訳認証キー登録.TabIndex = 32
        Me.btn翻訳認証キー登録.Text = "翻訳認証キー登録"
        Me.btn翻訳認証キー登録.UseVisualStyleBackColor = False
        '
        'Form3Front
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(392, 380)
        Me.Controls.Add(Me.btn翻訳認証キー登録)
        Me.Controls.Add(Me.btn用語集内容表示)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btn用語集登録)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.rbtn2)
        Me.Controls.Add(Me.rbtn1)
        Me.Controls.Add(Me.btnアカウント2)
        Me.Controls.Add(Me.btnアカウント1)
        Me.Controls.Add(Me.ｌｂメール設定)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.btnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form3Front"
        Me.Text = "メール設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnOK As Button
    Friend WithEvents ｌｂメール設定 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents btnアカウント1 As Button
    Friend WithEvents btnアカウント2 As Button
    Friend WithEvents rbtn1 As RadioButton
    Friend WithEvents rbtn2 As RadioButton
    Friend WithEvents Label1 As Label
    Friend WithEvents btn用語集登録 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents btn用語集内容表示 As Button
    Friend WithEvents btn翻訳認証キー登録 As Button
End Class
End Namespace
