Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 航空機整備ライン整備4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名0TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備メッセージTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備軍CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 航空機整備軍ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備機種CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 航空機整備機種ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 航空機整備インデックスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 航空機整備配置Button As System.Windows.Forms.Button
    Friend WithEvents 航空機整備廃棄Button As System.Windows.Forms.Button
    Friend WithEvents 航空機整備航空機名ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数14TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数11TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数13TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数12TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数11TextBox As System.Windows.Forms.TextBox
End Class
