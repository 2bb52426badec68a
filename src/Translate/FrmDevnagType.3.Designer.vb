Namespace Translate
Partial Class FrmDevnagType
    Inherits System.Windows.Forms.Form

    Public WithEvents cmd90 As System.Windows.Forms.Button
    Public WithEvents cmd89 As System.Windows.Forms.Button
    Public WithEvents cmd88 As System.Windows.Forms.Button
    Public WithEvents cmd87 As System.Windows.Forms.Button
    Public WithEvents cmd86 As System.Windows.Forms.Button
    Public WithEvents cmd85 As System.Windows.Forms.Button
    Public WithEvents cmd84 As System.Windows.Forms.Button
    Public WithEvents cmd83 As System.Windows.Forms.Button
    Public WithEvents cmd82 As System.Windows.Forms.Button
    Public WithEvents cmd81 As System.Windows.Forms.Button
    Public WithEvents cmd71 As System.Windows.Forms.Button
    Public WithEvents cmd80 As System.Windows.Forms.Button
    Public WithEvents cmd79 As System.Windows.Forms.Button
    Public WithEvents cmd78 As System.Windows.Forms.Button
    Public WithEvents cmd77 As System.Windows.Forms.Button
    Public WithEvents cmd76 As System.Windows.Forms.Button
    Public WithEvents cmd75 As System.Windows.Forms.Button
    Public WithEvents cmd74 As System.Windows.Forms.Button
    Public WithEvents cmd73 As System.Windows.Forms.Button
    Public WithEvents cmd72 As System.Windows.Forms.Button
    Public WithEvents cmd70 As System.Windows.Forms.Button
    Public WithEvents cmd69 As System.Windows.Forms.Button
    Public WithEvents cmd68 As System.Windows.Forms.Button
    Public WithEvents cmd67 As System.Windows.Forms.Button
    Public WithEvents cmd66 As System.Windows.Forms.Button
    Public WithEvents cmd65 As System.Windows.Forms.Button
    Public WithEvents cmd64 As System.Windows.Forms.Button
    Public WithEvents cmd63 As System.Windows.Forms.Button
    Public WithEvents cmd62 As System.Windows.Forms.Button
    Public WithEvents cmd61 As System.Windows.Forms.Button
    Public WithEvents cmd60 As System.Windows.Forms.Button
    Public WithEvents cmd59 As System.Windows.Forms.Button
    Public WithEvents cmd58 As System.Windows.Forms.Button
    Public WithEvents cmd57 As System.Windows.Forms.Button
    Public WithEvents cmd56 As System.Windows.Forms.Button
    Public WithEvents cmd55 As System.Windows.Forms.Button
    Public WithEvents cmd54 As System.Windows.Forms.Button
    Public WithEvents cmd53 As System.Windows.Forms.Button
    Public WithEvents cmd52 As System.Windows.Forms.Button
    Public WithEvents cmd51 As System.Windows.Forms.Button
    Public WithEvents cmd50 As System.Windows.Forms.Button
    Public WithEvents cmd49 As System.Windows.Forms.Button
    Public WithEvents cmd137 As System.Windows.Forms.Button
    Public WithEvents cmd48 As System.Windows.Forms.Button
    Public WithEvents cmd47 As System.Windows.Forms.Button
    Public WithEvents cmd46 As System.Windows.Forms.Button
    Public WithEvents cmd45 As System.Windows.Forms.Button
    Public WithEvents cmd44 As System.Windows.Forms.Button
    Public WithEvents cmd43 As System.Windows.Forms.Button
    Public WithEvents cmd42 As System.Windows.Forms.Button
    Public WithEvents cmd41 As System.Windows.Forms.Button
    Public WithEvents cmd40 As System.Windows.Forms.Button

End Class
End Namespace
