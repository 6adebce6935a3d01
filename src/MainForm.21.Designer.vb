Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 航空機生産TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line14Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line13Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line12Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line14Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line11Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line10Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line9Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line13Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line12Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line11Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line10Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line9Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line6Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line5Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line4Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line3Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line2Box4 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line6Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line5Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line4Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line3Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line2Box3 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line1Box3 As System.Windows.Forms.TextBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
End Class
