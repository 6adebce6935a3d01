Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 航空機生産Line1Box2 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line8Box0 As System.Windows.Forms.TextBox
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents 航空機生産Line0Box0 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line0Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line8Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line15Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line14Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line13Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line12Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line11Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line10Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line9Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line7Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line6Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line5Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line4Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line3Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line2Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line1Box1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機生産Line15Box0 As System.Windows.Forms.TextBox
End Class
