Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents 航空機整備稼動機数10TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数9TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備要整備機数2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 航空機整備稼動機数1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ライン15Label As System.Windows.Forms.Label
    Friend WithEvents ライン14Label As System.Windows.Forms.Label
    Friend WithEvents ライン13Label As System.Windows.Forms.Label
    Friend WithEvents ライン12Label As System.Windows.Forms.Label
    Friend WithEvents ライン11Label As System.Windows.Forms.Label
    Friend WithEvents ライン10Label As System.Windows.Forms.Label
    Friend WithEvents ライン9Label As System.Windows.Forms.Label
    Friend WithEvents ライン8Label As System.Windows.Forms.Label
    Friend WithEvents ライン7Label As System.Windows.Forms.Label
    Friend WithEvents ライン6Label As System.Windows.Forms.Label
    Friend WithEvents ライン5Label As System.Windows.Forms.Label
    Friend WithEvents ライン4Label As System.Windows.Forms.Label
    Friend WithEvents ライン3Label As System.Windows.Forms.Label
    Friend WithEvents ライン2Label As System.Windows.Forms.Label
    Friend WithEvents ライン1Label As System.Windows.Forms.Label
    Friend WithEvents ライン0Label As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents 航空機整備キャンセルButton As System.Windows.Forms.Button
    Friend WithEvents 航空機整備決定Button As System.Windows.Forms.Button
    Friend WithEvents 航空機整備要整備機数8TextBox As System.Windows.Forms.TextBox
End Class
