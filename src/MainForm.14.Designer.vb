Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 移動命中TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 移動弾数TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 移動爆弾TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更移動Label As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更高々度性能Label As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更ガソリンLabel As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更航続距離Label As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更命中Label As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更弾数Label As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更爆弾Label As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更インデックスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更必要完成度TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更整備TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機性能変更生産TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents 航空機性能変更アルミTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents 航空機整備ラインGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents 整備ライン廃棄Button As System.Windows.Forms.Button
    Friend WithEvents 整備ライン整備完了Button As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備ライン整備5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備ライン整備1TextBox As System.Windows.Forms.TextBox
End Class
