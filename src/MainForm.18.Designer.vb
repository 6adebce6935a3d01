Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 航空機整備航空機名2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備航空機名1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備根拠地名ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents 上書き保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 名前を付けて保存AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ファイルFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents インデックスIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents バージョン情報AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 内容CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ツールTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents カスタマイズCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションOToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents 天候選択アドレスTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 天候表示スイッチCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 天候作動スイッチCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents 科学技術日本アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 科学技術ポイントアドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents 科学技術米国アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents 科学技術設定値アドレスTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ファイルFToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 開くOToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 上書き保存SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名前を付けて保存AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 終了XToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ヘルプHToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 内容CToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents インデックスIToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 検索SToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents バージョン情報AToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents 根拠地索敵ラインPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents 根拠地索敵ラインLabel As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel5 As System.Windows.Forms.Label
    Friend WithEvents 根拠地索敵ラインLabel10 As System.Windows.Forms.Label

End Class
