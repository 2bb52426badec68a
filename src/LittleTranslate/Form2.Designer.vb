Namespace LittleTranslate
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbメッセージ = New System.Windows.Forms.Label()
        Me.txライセンスキー = New System.Windows.Forms.TextBox()
        Me.btn登録 = New System.Windows.Forms.Button()
        Me.btn登録しない = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        Me.lbメッセージ.Location = New System.Drawing.Point(12, 12)
        Me.lbメッセージ.Size = New System.Drawing.Size(360, 24)
        Me.txライセンスキー.Location = New System.Drawing.Point(12, 44)
        Me.txライセンスキー.Size = New System.Drawing.Size(360, 19)
        Me.btn登録.Location = New System.Drawing.Point(196, 76)
        Me.btn登録.Size = New System.Drawing.Size(85, 28)
        Me.btn登録.Text = "登録"
        Me.btn登録しない.Location = New System.Drawing.Point(287, 76)
        Me.btn登録しない.Size = New System.Drawing.Size(85, 28)
        Me.btn登録しない.Text = "登録しない"
        Me.ClientSize = New System.Drawing.Size(384, 116)
        Me.Controls.Add(Me.lbメッセージ)
        Me.Controls.Add(Me.txライセンスキー)
        Me.Controls.Add(Me.btn登録)
        Me.Controls.Add(Me.btn登録しない)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form2"
        Me.Text = "ライセンス登録"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents lbメッセージ As System.Windows.Forms.Label
    Friend WithEvents txライセンスキー As System.Windows.Forms.TextBox
    Friend WithEvents btn登録 As System.Windows.Forms.Button
    Friend WithEvents btn登録しない As System.Windows.Forms.Button
End Class
End Namespace
