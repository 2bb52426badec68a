Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form3Mail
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txSendHost = New System.Windows.Forms.TextBox()
        Me.txSendPort = New System.Windows.Forms.TextBox()
        Me.btn設定 = New System.Windows.Forms.Button()
        Me.btnキャンセル = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txSendSrvCredAccount = New System.Windows.Forms.TextBox()
        Me.txSendSrvCredPassword = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txReceiveHost = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.txReceivePort = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ｌｂメール設定 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txアカウント名 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CB_SSL_RCV = New System.Windows.Forms.CheckBox()
        Me.CB_SSL_SND = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(49, 86)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "送信メールサーバ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(11, 134)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(139, 12)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "送信メールサーバポート番号"
        '
        'txSendHost
        '
        Me.txSendHost.Location = New System.Drawing.Point(165, 83)
        Me.txSendHost.Margin = New System.Windows.Forms.Padding(2)
        Me.txSendHost.Name = "txSendHost"
        Me.txSendHost.Size = New System.Drawing.Size(194, 19)
        Me.txSendHost.TabIndex = 2
        '
        'txSendPort
        '
        Me.txSendPort.Location = New System.Drawing.Point(165, 131)
        Me.txSendPort.Margin = New System.Windows.Forms.Padding(2)
        Me.txSendPort.Name = "txSendPort"
        Me.txSendPort.Size = New System.Drawing.Size(56, 19)
        Me.txSendPort.TabIndex = 4
        '
        'btn設定
        '
        Me.btn設定.BackColor = System.Drawing.Color.LightGray
        Me.btn設定.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn設定.Location = New System.Drawing.Point(106, 247)
        Me.btn設定.Margin = New System.Windows.Forms.Padding(2)
        Me.btn設定.Name = "btn設定"
        Me.btn設定.Size = New System.Drawing.Size(90, 32)
        Me.btn設定.TabIndex = 7
        Me.btn設定.Text = "設定"
        Me.btn設定.UseVisualStyleBackColor = False
        AddHandler Me.btn設定.Click, AddressOf Me.設定_Click
        '
        'btnキャンセル
        '
        Me.btnキャンセル.BackColor = System.Drawing.Color.LightGray
        Me.btnキャンセル.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnキャンセル.Location = New System.Drawing.Point(200, 247)
        Me.btnキャンセル.Margin = New System.Windows.Forms.Padding(2)
        Me.btnキャンセル.Name = "btnキャンセル"
        Me.btnキャンセル.Size = New System.Drawing.Size(90, 32)
        Me.btnキャンセル.TabIndex = 8
        Me.btnキャンセル.Text = "キャンセル"
        Me.btnキャンセル.UseVisualStyleBackColor = False
        AddHandler Me.btnキャンセル.Click, AddressOf Me.キャンセル_Click
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 162)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 12)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "サーバ認証アカウント"
        '
        'txSendSrvCredAccount
        '
        Me.txSendSrvCredAccount.Location = New System.Drawing.Point(165, 157)
        Me.txSendSrvCredAccount.Margin = New System.Windows.Forms.Padding(2)
        Me.txSendSrvCredAccount.Name = "txSendSrvCredAccount"
        Me.txSendSrvCredAccount.Size = New System.Drawing.Size(194, 19)
        Me.txSendSrvCredAccount.TabIndex = 5
        '
        'txSendSrvCredPassword
        '
        Me.txSendSrvCredPassword.Location = New System.Drawing.Point(165, 179)
        Me.txSendSrvCredPassword.Margin = New System.Windows.Forms.Padding(2)
        Me.txSendSrvCredPassword.Name = "txSendSrvCredPassword"
        Me.txSendSrvCredPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txSendSrvCredPassword.Size = New System.Drawing.Size(194, 19)
        Me.txSendSrvCredPassword.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(22, 182)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 12)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "サーバ認証パスワード"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(228, 134)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 12)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "（省略時は""587""）"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(140, 86)
        Me.Label6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(12, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "*"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(140, 162)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "*"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(140, 182)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(12, 12)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "*"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(29, 202)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(12, 12)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "*"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(40, 202)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 12)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "省略できません。"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(140, 63)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(12, 12)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "*"
        '
        'txReceiveHost
        '
        Me.txReceiveHost.Location = New System.Drawing.Point(165, 61)
        Me.txReceiveHost.Margin = New System.Windows.Forms.Padding(2)
        Me.txReceiveHost.Name = "txReceiveHost"
        Me.txReceiveHost.Size = New System.Drawing.Size(194, 19)
        Me.txReceiveHost.TabIndex = 1
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(49, 64)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(87, 12)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "受信メールサーバ"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(228, 110)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 12)
        Me.Label13.TabIndex = 21
        Me.Label13.Text = "（省略時は""110""）"
        '
        'txReceivePort
        '
        Me.txReceivePort.Location = New System.Drawing.Point(165, 108)
        Me.txReceivePort.Margin = New System.Windows.Forms.Padding(2)
        Me.txReceivePort.Name = "txReceivePort"
        Me.txReceivePort.Size = New System.Drawing.Size(56, 19)
        Me.txReceivePort.TabIndex = 3
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(11, 110)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(139, 12)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "受信メールサーバポート番号"
        '
        'ｌｂメール設定
        '
        Me.ｌｂメール設定.AutoSize = True
        Me.ｌｂメール設定.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ｌｂメール設定.Location = New System.Drawing.Point(172, 9)
        Me.ｌｂメール設定.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.ｌｂメール設定.Name = "ｌｂメール設定"
        Me.ｌｂメール設定.Size = New System.Drawing.Size(150, 16)
        Me.ｌｂメール設定.TabIndex = 22
        Me.ｌｂメール設定.Text = "メール設定詳細画面"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(49, 39)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 12)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "アカウント名"
        '
        'txアカウント名
        '
        Me.txアカウント名.Location = New System.Drawing.Point(165, 37)
        Me.txアカウント名.Margin = New System.Windows.Forms.Padding(2)
        Me.txアカウント名.Name = "txアカウント名"
        Me.txアカウント名.Size = New System.Drawing.Size(194, 19)
        Me.txアカウント名.TabIndex = 24
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(140, 39)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(12, 12)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "*"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(29, 221)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(248, 12)
        Me.Label17.TabIndex = 26
        Me.Label17.Text = "※アカウント名は１５文字以内の名称としてください。"
        '
        'CB_SSL_RCV
        '
        Me.CB_SSL_RCV.AutoSize = True
        Me.CB_SSL_RCV.Location = New System.Drawing.Point(374, 64)
        Me.CB_SSL_RCV.Name = "CB_SSL_RCV"
        Me.CB_SSL_RCV.Size = New System.Drawing.Size(126, 16)
        Me.CB_SSL_RCV.TabIndex = 27
        Me.CB_SSL_RCV.Text = "SSLの利用（受信時）"
        Me.CB_SSL_RCV.UseVisualStyleBackColor = True
        '
        'CB_SSL_SND
        '
        Me.CB_SSL_SND.AutoSize = True
        Me.CB_SSL_SND.Location = New System.Drawing.Point(374, 85)
        Me.CB_SSL_SND.Name = "CB_SSL_SND"
        Me.CB_SSL_SND.Size = New System.Drawing.Size(126, 16)
        Me.CB_SSL_SND.TabIndex = 28
        Me.CB_SSL_SND.Text = "SSLの利用（送信時）"
        Me.CB_SSL_SND.UseVisualStyleBackColor = True
        '
        'Form3Mail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(508, 294)
        Me.Controls.Add(Me.CB_SSL_SND)
        Me.Controls.Add(Me.CB_SSL_RCV)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txアカウント名)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ｌｂメール設定)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txReceivePort)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txReceiveHost)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txSendSrvCredPassword)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txSendSrvCredAccount)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnキャンセル)
        Me.Controls.Add(Me.btn設定)
        Me.Controls.Add(Me.txSendPort)
        Me.Controls.Add(Me.txSendHost)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.Name = "Form3Mail"
        Me.Text = "メール設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents txSendHost As TextBox
    Friend WithEvents txSendPort As TextBox
    Friend WithEvents btn設定 As Button
    Friend WithEvents btnキャンセル As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents txSendSrvCredAccount As TextBox
    Friend WithEvents txSendSrvCredPassword As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents txReceiveHost As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents txReceivePort As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents ｌｂメール設定 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents txアカウント名 As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents CB_SSL_RCV As CheckBox
    Friend WithEvents CB_SSL_SND As CheckBox
End Class
End Namespace
