Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 天候選択74_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択64_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択54_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択44_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択34_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択24_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択14_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択04_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択73_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択63_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択53_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択43_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択33_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択23_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択13_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択03_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択72_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択62_Label As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents 天候選択52_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択42_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択32_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択22_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択12_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択02_Label As System.Windows.Forms.Label
    Friend WithEvents 天候選択71_Label As System.Windows.Forms.Label
End Class
