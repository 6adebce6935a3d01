Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 根拠地索敵ラインLabel9 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel8 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel7 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel6 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel11 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel0 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel1 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel2 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel3 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel4 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents 艦艇性能変更ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents 艦艇性能変更ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents 艦艇性能変更Button1 As System.Windows.Forms.Button
    Friend WithEvents 艦艇性能変更Button0 As System.Windows.Forms.Button
    Friend WithEvents 艦艇性能変更CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents 艦艇性能変更CheckBox0 As System.Windows.Forms.CheckBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents 艦艇性能変更TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents 艦艇性能変更TextBox5 As System.Windows.Forms.TextBox
End Class
