Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form6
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
        Me.pbメール受信中 = New System.Windows.Forms.ProgressBar()
        Me.lbメッセージ = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'pbメール受信中
        '
        Me.pbメール受信中.BackColor = System.Drawing.SystemColors.Control
        Me.pbメール受信中.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pbメール受信中.Location = New System.Drawing.Point(31, 56)
        Me.pbメール受信中.Name = "pbメール受信中"
        Me.pbメール受信中.Size = New System.Drawing.Size(239, 22)
        Me.pbメール受信中.TabIndex = 1
        '
        'lbメッセージ
        '
        Me.lbメッセージ.AutoSize = True
        Me.lbメッセージ.Font = New System.Drawing.Font("MS UI Gothic", 10.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbメッセージ.Location = New System.Drawing.Point(28, 27)
        Me.lbメッセージ.Name = "lbメッセージ"
        Me.lbメッセージ.Size = New System.Drawing.Size(74, 17)
        Me.lbメッセージ.TabIndex = 2
        Me.lbメッセージ.Text = "処理中..."
        Me.lbメッセージ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightBlue
        Me.ClientSize = New System.Drawing.Size(303, 126)
        Me.Controls.Add(Me.lbメッセージ)
        Me.Controls.Add(Me.pbメール受信中)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form6"
        Me.Text = "処理中表示"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents pbメール受信中 As System.Windows.Forms.ProgressBar
    Friend WithEvents lbメッセージ As Label
End Class
End Namespace
