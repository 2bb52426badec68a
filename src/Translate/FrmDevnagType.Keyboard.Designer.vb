Namespace Translate
Partial Class FrmDevnagType
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents cmd125 As System.Windows.Forms.Button
    Public WithEvents cmd124 As System.Windows.Forms.Button
    Public WithEvents cmd123 As System.Windows.Forms.Button
    Public WithEvents cmd122 As System.Windows.Forms.Button
    Public WithEvents cmd121 As System.Windows.Forms.Button
    Public WithEvents cmd120 As System.Windows.Forms.Button
    Public WithEvents cmd119 As System.Windows.Forms.Button
    Public WithEvents cmd118 As System.Windows.Forms.Button
    Public WithEvents cmd117 As System.Windows.Forms.Button
    Public WithEvents cmd116 As System.Windows.Forms.Button
    Public WithEvents cmd115 As System.Windows.Forms.Button
    Public WithEvents cmd114 As System.Windows.Forms.Button
    Public WithEvents cmd113 As System.Windows.Forms.Button
    Public WithEvents cmd141 As System.Windows.Forms.Button
    Public WithEvents cmd140 As System.Windows.Forms.Button
    Public WithEvents cmd139 As System.Windows.Forms.Button
    Public WithEvents cmd138 As System.Windows.Forms.Button
    Public WithEvents cmd35 As System.Windows.Forms.Button
    Public WithEvents cmd136 As System.Windows.Forms.Button
    Public WithEvents cmd135 As System.Windows.Forms.Button
    Public WithEvents cmd99 As System.Windows.Forms.Button
    Public WithEvents cmd104 As System.Windows.Forms.Button
    Public WithEvents cmd105 As System.Windows.Forms.Button
    Public WithEvents cmd134 As System.Windows.Forms.Button
    Public WithEvents cmd130 As System.Windows.Forms.Button
    Public WithEvents cmd129 As System.Windows.Forms.Button
    Public WithEvents cmd128 As System.Windows.Forms.Button
    Public WithEvents cmd127 As System.Windows.Forms.Button
    Public WithEvents cmd126 As System.Windows.Forms.Button
    Public WithEvents cmd112 As System.Windows.Forms.Button
    Public WithEvents cmd111 As System.Windows.Forms.Button
    Public WithEvents cmd110 As System.Windows.Forms.Button
    Public WithEvents cmd109 As System.Windows.Forms.Button
    Public WithEvents cmd108 As System.Windows.Forms.Button
    Public WithEvents cmd107 As System.Windows.Forms.Button
    Public WithEvents cmd106 As System.Windows.Forms.Button
    Public WithEvents cmd103 As System.Windows.Forms.Button
    Public WithEvents cmd133 As System.Windows.Forms.Button
    Public WithEvents cmd132 As System.Windows.Forms.Button
    Public WithEvents cmd131 As System.Windows.Forms.Button
    Public WithEvents cmd10 As System.Windows.Forms.Button
    Public WithEvents cmd101 As System.Windows.Forms.Button
    Public WithEvents cmd100 As System.Windows.Forms.Button
    Public WithEvents cmd98 As System.Windows.Forms.Button
    Public WithEvents cmd97 As System.Windows.Forms.Button
    Public WithEvents cmd96 As System.Windows.Forms.Button
    Public WithEvents cmd95 As System.Windows.Forms.Button
    Public WithEvents cmd94 As System.Windows.Forms.Button
    Public WithEvents cmd93 As System.Windows.Forms.Button
    Public WithEvents cmd92 As System.Windows.Forms.Button
    Public WithEvents cmd91 As System.Windows.Forms.Button
#End Region
End Class
End Namespace
