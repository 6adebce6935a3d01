Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 天候選択61_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択51_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択41_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択31_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択21_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択11_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択01_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択70_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択60_Label As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents 天候選択50_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択40_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択30_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択20_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択10_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択00_Label As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents 天候選択キャンセルButton As System.Windows.Forms.Button
    Friend WithEvents 天候選択ＯＫButton As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents 根拠地メッセージTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents 爆撃機練度３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 爆撃機練度４TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 爆撃機練度１ As System.Windows.Forms.Label
    Friend WithEvents 爆撃機練度２ As System.Windows.Forms.Label
    Friend WithEvents 爆撃機練度３ As System.Windows.Forms.Label
    Friend WithEvents 爆撃機練度４ As System.Windows.Forms.Label
    Friend WithEvents 爆撃機搭乗員 As System.Windows.Forms.Label
    Friend WithEvents 戦闘機練度１TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 戦闘機練度２TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 戦闘機練度３TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 戦闘機練度４TextBox As System.Windows.Forms.TextBox

End Class
