Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label37.TabIndex = 175
        Me.Label37.Text = "アドレス"
        Me.GroupBox1.Controls.Add(Me.航空機整備配置Button)
        Me.GroupBox1.Controls.Add(Me.航空機整備廃棄Button)
        Me.GroupBox1.Location = New System.Drawing.Point(197, 362)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(166, 51)
        Me.GroupBox1.TabIndex = 174
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "航空機ライン　配置＆廃棄"
        '
        '航空機整備配置Button
        '
        Me.航空機整備配置Button.Location = New System.Drawing.Point(10, 19)
        Me.航空機整備配置Button.Name = "航空機整備配置Button"
        Me.航空機整備配置Button.Size = New System.Drawing.Size(60, 25)
        Me.航空機整備配置Button.TabIndex = 82
        Me.航空機整備配置Button.Text = "配置"
        Me.航空機整備配置Button.UseVisualStyleBackColor = True
        '
        '航空機整備廃棄Button
        '
        Me.航空機整備廃棄Button.Location = New System.Drawing.Point(96, 19)
        Me.航空機整備廃棄Button.Name = "航空機整備廃棄Button"
        Me.航空機整備廃棄Button.Size = New System.Drawing.Size(60, 25)
        Me.航空機整備廃棄Button.TabIndex = 83
        Me.航空機整備廃棄Button.Text = "廃棄"
        Me.航空機整備廃棄Button.UseVisualStyleBackColor = True
        '
        '航空機整備航空機名ComboBox
        '
        Me.航空機整備航空機名ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名ComboBox.FormattingEnabled = True
        Me.航空機整備航空機名ComboBox.Location = New System.Drawing.Point(78, 315)
        Me.航空機整備航空機名ComboBox.Name = "航空機整備航空機名ComboBox"
        Me.航空機整備航空機名ComboBox.Size = New System.Drawing.Size(173, 23)
        Me.航空機整備航空機名ComboBox.TabIndex = 173
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(488, 385)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 12)
        Me.Label38.TabIndex = 172
        Me.Label38.Text = "インデックス"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(19, 321)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(53, 12)
        Me.Label39.TabIndex = 171
        Me.Label39.Text = "航空機名"
        '
        '航空機整備アドレスTextBox
        '
        Me.航空機整備アドレスTextBox.Location = New System.Drawing.Point(550, 350)
        Me.航空機整備アドレスTextBox.Name = "航空機整備アドレスTextBox"
        Me.航空機整備アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.航空機整備アドレスTextBox.TabIndex = 170
        '
        '航空機整備要整備機数14TextBox
        '
        Me.航空機整備要整備機数14TextBox.Location = New System.Drawing.Point(550, 195)
        Me.航空機整備要整備機数14TextBox.Name = "航空機整備要整備機数14TextBox"
        Me.航空機整備要整備機数14TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数14TextBox.TabIndex = 169
        Me.航空機整備要整備機数14TextBox.Tag = "14"
        '
        '航空機整備要整備機数13TextBox
        '
        Me.航空機整備要整備機数13TextBox.Location = New System.Drawing.Point(550, 173)
        Me.航空機整備要整備機数13TextBox.Name = "航空機整備要整備機数13TextBox"
        Me.航空機整備要整備機数13TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数13TextBox.TabIndex = 168
        Me.航空機整備要整備機数13TextBox.Tag = "13"
        '
        '航空機整備要整備機数12TextBox
        '
        Me.航空機整備要整備機数12TextBox.Location = New System.Drawing.Point(550, 151)
        Me.航空機整備要整備機数12TextBox.Name = "航空機整備要整備機数12TextBox"
        Me.航空機整備要整備機数12TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数12TextBox.TabIndex = 167
        Me.航空機整備要整備機数12TextBox.Tag = "12"
        '
        '航空機整備稼動機数14TextBox
        '
        Me.航空機整備稼動機数14TextBox.Location = New System.Drawing.Point(485, 195)
        Me.航空機整備稼動機数14TextBox.Name = "航空機整備稼動機数14TextBox"
        Me.航空機整備稼動機数14TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数14TextBox.TabIndex = 166
        Me.航空機整備稼動機数14TextBox.Tag = "14"
        '
        '航空機整備要整備機数11TextBox
        '
        Me.航空機整備要整備機数11TextBox.Location = New System.Drawing.Point(550, 129)
        Me.航空機整備要整備機数11TextBox.Name = "航空機整備要整備機数11TextBox"
        Me.航空機整備要整備機数11TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数11TextBox.TabIndex = 165
        Me.航空機整備要整備機数11TextBox.Tag = "11"
        '
        '航空機整備要整備機数10TextBox
        '
        Me.航空機整備要整備機数10TextBox.Location = New System.Drawing.Point(550, 107)
        Me.航空機整備要整備機数10TextBox.Name = "航空機整備要整備機数10TextBox"
        Me.航空機整備要整備機数10TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数10TextBox.TabIndex = 164
        Me.航空機整備要整備機数10TextBox.Tag = "10"
        '
        '航空機整備要整備機数9TextBox
        '
        Me.航空機整備要整備機数9TextBox.Location = New System.Drawing.Point(550, 85)
        Me.航空機整備要整備機数9TextBox.Name = "航空機整備要整備機数9TextBox"
        Me.航空機整備要整備機数9TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数9TextBox.TabIndex = 163
        Me.航空機整備要整備機数9TextBox.Tag = "9"
        '
        '航空機整備稼動機数13TextBox
        '
        Me.航空機整備稼動機数13TextBox.Location = New System.Drawing.Point(485, 173)
        Me.航空機整備稼動機数13TextBox.Name = "航空機整備稼動機数13TextBox"
        Me.航空機整備稼動機数13TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数13TextBox.TabIndex = 162
        Me.航空機整備稼動機数13TextBox.Tag = "13"
        '
        '航空機整備稼動機数12TextBox
        '
        Me.航空機整備稼動機数12TextBox.Location = New System.Drawing.Point(485, 151)
        Me.航空機整備稼動機数12TextBox.Name = "航空機整備稼動機数12TextBox"
        Me.航空機整備稼動機数12TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数12TextBox.TabIndex = 161
        Me.航空機整備稼動機数12TextBox.Tag = "12"
        '
        '航空機整備稼動機数11TextBox
        '
        Me.航空機整備稼動機数11TextBox.Location = New System.Drawing.Point(485, 129)
        Me.航空機整備稼動機数11TextBox.Name = "航空機整備稼動機数11TextBox"
        Me.航空機整備稼動機数11TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数11TextBox.TabIndex = 160
        Me.航空機整備稼動機数11TextBox.Tag = "11"
        '
        '航空機整備稼動機数10TextBox
        '
        Me.航空機整備稼動機数10TextBox.Location = New System.Drawing.Point(485, 107)
        Me.航空機整備稼動機数10TextBox.Name = "航空機整備稼動機数10TextBox"
        Me.航空機整備稼動機数10TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数10TextBox.TabIndex = 159
        Me.航空機整備稼動機数10TextBox.Tag = "10"
        '
        '航空機整備稼動機数9TextBox
        '
        Me.航空機整備稼動機数9TextBox.Location = New System.Drawing.Point(485, 85)
        Me.航空機整備稼動機数9TextBox.Name = "航空機整備稼動機数9TextBox"
        Me.航空機整備稼動機数9TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数9TextBox.TabIndex = 158
        Me.航空機整備稼動機数9TextBox.Tag = "9"
        '
        '航空機整備要整備機数6TextBox
        '
        Me.航空機整備要整備機数6TextBox.Location = New System.Drawing.Point(235, 195)
        Me.航空機整備要整備機数6TextBox.Name = "航空機整備要整備機数6TextBox"
        Me.航空機整備要整備機数6TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数6TextBox.TabIndex = 157
        Me.航空機整備要整備機数6TextBox.Tag = "6"
        '
        '航空機整備要整備機数5TextBox
        '
        Me.航空機整備要整備機数5TextBox.Location = New System.Drawing.Point(235, 173)
        Me.航空機整備要整備機数5TextBox.Name = "航空機整備要整備機数5TextBox"
        Me.航空機整備要整備機数5TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数5TextBox.TabIndex = 156
        Me.航空機整備要整備機数5TextBox.Tag = "5"
        '
        '航空機整備要整備機数4TextBox
        '
        Me.航空機整備要整備機数4TextBox.Location = New System.Drawing.Point(235, 151)
        Me.航空機整備要整備機数4TextBox.Name = "航空機整備要整備機数4TextBox"
        Me.航空機整備要整備機数4TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数4TextBox.TabIndex = 155
        Me.航空機整備要整備機数4TextBox.Tag = "4"
        '
        '航空機整備要整備機数3TextBox
        '
        Me.航空機整備要整備機数3TextBox.Location = New System.Drawing.Point(235, 129)
        Me.航空機整備要整備機数3TextBox.Name = "航空機整備要整備機数3TextBox"
        Me.航空機整備要整備機数3TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数3TextBox.TabIndex = 154
        Me.航空機整備要整備機数3TextBox.Tag = "3"
        '
        '航空機整備要整備機数2TextBox
        '
        Me.航空機整備要整備機数2TextBox.Location = New System.Drawing.Point(235, 107)
        Me.航空機整備要整備機数2TextBox.Name = "航空機整備要整備機数2TextBox"
        Me.航空機整備要整備機数2TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数2TextBox.TabIndex = 153
        Me.航空機整備要整備機数2TextBox.Tag = "2"
        '
        '航空機整備稼動機数6TextBox
        '
        Me.航空機整備稼動機数6TextBox.Location = New System.Drawing.Point(170, 195)
        Me.航空機整備稼動機数6TextBox.Name = "航空機整備稼動機数6TextBox"
        Me.航空機整備稼動機数6TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数6TextBox.TabIndex = 152
        Me.航空機整備稼動機数6TextBox.Tag = "6"
        '
        '航空機整備稼動機数5TextBox
        '
        Me.航空機整備稼動機数5TextBox.Location = New System.Drawing.Point(170, 173)
        Me.航空機整備稼動機数5TextBox.Name = "航空機整備稼動機数5TextBox"
        Me.航空機整備稼動機数5TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数5TextBox.TabIndex = 151
        Me.航空機整備稼動機数5TextBox.Tag = "5"
        '
        '航空機整備稼動機数4TextBox
        '
        Me.航空機整備稼動機数4TextBox.Location = New System.Drawing.Point(170, 151)
        Me.航空機整備稼動機数4TextBox.Name = "航空機整備稼動機数4TextBox"
        Me.航空機整備稼動機数4TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数4TextBox.TabIndex = 150
        Me.航空機整備稼動機数4TextBox.Tag = "4"
        '
        '航空機整備稼動機数3TextBox
        '
        Me.航空機整備稼動機数3TextBox.Location = New System.Drawing.Point(170, 129)
        Me.航空機整備稼動機数3TextBox.Name = "航空機整備稼動機数3TextBox"
        Me.航空機整備稼動機数3TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数3TextBox.TabIndex = 149
        Me.航空機整備稼動機数3TextBox.Tag = "3"
        '
        '航空機整備稼動機数2TextBox
        '
        Me.航空機整備稼動機数2TextBox.Location = New System.Drawing.Point(170, 107)
        Me.航空機整備稼動機数2TextBox.Name = "航空機整備稼動機数2TextBox"
        Me.航空機整備稼動機数2TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数2TextBox.TabIndex = 148
        Me.航空機整備稼動機数2TextBox.Tag = "2"
        '
        '航空機整備稼動機数1TextBox
        '
        Me.航空機整備稼動機数1TextBox.Location = New System.Drawing.Point(170, 85)
        Me.航空機整備稼動機数1TextBox.Name = "航空機整備稼動機数1TextBox"
        Me.航空機整備稼動機数1TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数1TextBox.TabIndex = 147
        Me.航空機整備稼動機数1TextBox.Tag = "1"
        '
        'ライン15Label
        '
        Me.ライン15Label.AutoSize = True
        Me.ライン15Label.Location = New System.Drawing.Point(330, 221)
        Me.ライン15Label.Name = "ライン15Label"
        Me.ライン15Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン15Label.TabIndex = 146
        Me.ライン15Label.Text = "ライン１６"
        '
        'ライン14Label
        '
        Me.ライン14Label.AutoSize = True
        Me.ライン14Label.Location = New System.Drawing.Point(330, 199)
        Me.ライン14Label.Name = "ライン14Label"
        Me.ライン14Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン14Label.TabIndex = 145
        Me.ライン14Label.Text = "ライン１５"
        '
        'ライン13Label
        '
        Me.ライン13Label.AutoSize = True
        Me.ライン13Label.Location = New System.Drawing.Point(330, 177)
        Me.ライン13Label.Name = "ライン13Label"
        Me.ライン13Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン13Label.TabIndex = 144
        Me.ライン13Label.Text = "ライン１４"
        '
        'ライン12Label
        '
        Me.ライン12Label.AutoSize = True
        Me.ライン12Label.Location = New System.Drawing.Point(330, 155)
        Me.ライン12Label.Name = "ライン12Label"
        Me.ライン12Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン12Label.TabIndex = 143
        Me.ライン12Label.Text = "ライン１３"
        '
        'ライン11Label
        '
        Me.ライン11Label.AutoSize = True
        Me.ライン11Label.Location = New System.Drawing.Point(330, 133)
        Me.ライン11Label.Name = "ライン11Label"
        Me.ライン11Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン11Label.TabIndex = 142
        Me.ライン11Label.Text = "ライン１２"
        '
        'ライン10Label
        '
        Me.ライン10Label.AutoSize = True
        Me.ライン10Label.Location = New System.Drawing.Point(330, 111)
        Me.ライン10Label.Name = "ライン10Label"
        Me.ライン10Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン10Label.TabIndex = 141
        Me.ライン10Label.Text = "ライン１１"
        '
        'ライン9Label
        '
        Me.ライン9Label.AutoSize = True
        Me.ライン9Label.Location = New System.Drawing.Point(330, 89)
        Me.ライン9Label.Name = "ライン9Label"
        Me.ライン9Label.Size = New System.Drawing.Size(47, 12)
        Me.ライン9Label.TabIndex = 140
        Me.ライン9Label.Text = "ライン１０"
        '
        'ライン8Label
        '
        Me.ライン8Label.AutoSize = True
        Me.ライン8Label.Location = New System.Drawing.Point(330, 67)
        Me.ライン8Label.Name = "ライン8Label"
        Me.ライン8Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン8Label.TabIndex = 139
        Me.ライン8Label.Text = "ライン９"
        '
        'ライン7Label
        '
        Me.ライン7Label.AutoSize = True
        Me.ライン7Label.Location = New System.Drawing.Point(20, 221)
        Me.ライン7Label.Name = "ライン7Label"
        Me.ライン7Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン7Label.TabIndex = 138
        Me.ライン7Label.Text = "ライン８"
        '
        'ライン6Label
        '
        Me.ライン6Label.AutoSize = True
        Me.ライン6Label.Location = New System.Drawing.Point(20, 199)
        Me.ライン6Label.Name = "ライン6Label"
        Me.ライン6Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン6Label.TabIndex = 137
        Me.ライン6Label.Text = "ライン７"
        '
        'ライン5Label
        '
        Me.ライン5Label.AutoSize = True
        Me.ライン5Label.Location = New System.Drawing.Point(20, 177)
        Me.ライン5Label.Name = "ライン5Label"
        Me.ライン5Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン5Label.TabIndex = 136
        Me.ライン5Label.Text = "ライン６"
        '
        'ライン4Label
        '
        Me.ライン4Label.AutoSize = True
        Me.ライン4Label.Location = New System.Drawing.Point(20, 155)
        Me.ライン4Label.Name = "ライン4Label"
        Me.ライン4Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン4Label.TabIndex = 135
        Me.ライン4Label.Text = "ライン５"
        '
        'ライン3Label
        '
        Me.ライン3Label.AutoSize = True
        Me.ライン3Label.Location = New System.Drawing.Point(20, 133)
        Me.ライン3Label.Name = "ライン3Label"
        Me.ライン3Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン3Label.TabIndex = 134
        Me.ライン3Label.Text = "ライン４"
        '
        'ライン2Label
        '
        Me.ライン2Label.AutoSize = True
        Me.ライン2Label.Location = New System.Drawing.Point(20, 111)
        Me.ライン2Label.Name = "ライン2Label"
        Me.ライン2Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン2Label.TabIndex = 133
        Me.ライン2Label.Text = "ライン３"
        '
        'ライン1Label
        '
        Me.ライン1Label.AutoSize = True
        Me.ライン1Label.Location = New System.Drawing.Point(20, 89)
        Me.ライン1Label.Name = "ライン1Label"
        Me.ライン1Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン1Label.TabIndex = 132
        Me.ライン1Label.Text = "ライン２"
        '
        'ライン0Label
        '
        Me.ライン0Label.AutoSize = True
        Me.ライン0Label.Location = New System.Drawing.Point(20, 67)
        Me.ライン0Label.Name = "ライン0Label"
        Me.ライン0Label.Size = New System.Drawing.Size(39, 12)
        Me.ライン0Label.TabIndex = 131
        Me.ライン0Label.Text = "ライン１"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(550, 48)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 12)
        Me.Label40.TabIndex = 130
        Me.Label40.Text = "要整備機数"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(489, 48)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(53, 12)
        Me.Label41.TabIndex = 129
        Me.Label41.Text = "稼動機数"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(404, 48)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(53, 12)
        Me.Label42.TabIndex = 128
        Me.Label42.Text = "航空機名"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(235, 48)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 12)
        Me.Label43.TabIndex = 127
        Me.Label43.Text = "要整備機数"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(175, 48)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(53, 12)
        Me.Label44.TabIndex = 126
        Me.Label44.Text = "稼動機数"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(89, 48)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(53, 12)
        Me.Label45.TabIndex = 125
        Me.Label45.Text = "航空機名"
        '
        '航空機整備キャンセルButton
        '
        Me.航空機整備キャンセルButton.Location = New System.Drawing.Point(105, 379)
        Me.航空機整備キャンセルButton.Name = "航空機整備キャンセルButton"
        Me.航空機整備キャンセルButton.Size = New System.Drawing.Size(60, 25)
        Me.航空機整備キャンセルButton.TabIndex = 123
        Me.航空機整備キャンセルButton.Text = "キャンセル"
        Me.航空機整備キャンセルButton.UseVisualStyleBackColor = True
        '
        '航空機整備決定Button
        '
        Me.航空機整備決定Button.Location = New System.Drawing.Point(23, 379)
        Me.航空機整備決定Button.Name = "航空機整備決定Button"
        Me.航空機整備決定Button.Size = New System.Drawing.Size(60, 25)
        Me.航空機整備決定Button.TabIndex = 122
        Me.航空機整備決定Button.Text = "決定"
        Me.航空機整備決定Button.UseVisualStyleBackColor = True
        '
        '航空機整備要整備機数8TextBox
        '
        Me.航空機整備要整備機数8TextBox.Location = New System.Drawing.Point(550, 63)
        Me.航空機整備要整備機数8TextBox.Name = "航空機整備要整備機数8TextBox"
        Me.航空機整備要整備機数8TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数8TextBox.TabIndex = 121
        Me.航空機整備要整備機数8TextBox.Tag = "8"
        '
        '航空機整備稼動機数8TextBox
        '
        Me.航空機整備稼動機数8TextBox.Location = New System.Drawing.Point(485, 63)
        Me.航空機整備稼動機数8TextBox.Name = "航空機整備稼動機数8TextBox"
        Me.航空機整備稼動機数8TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数8TextBox.TabIndex = 120
        Me.航空機整備稼動機数8TextBox.Tag = "8"
        '
        '航空機整備要整備機数7TextBox
        '
        Me.航空機整備要整備機数7TextBox.Location = New System.Drawing.Point(235, 217)
        Me.航空機整備要整備機数7TextBox.Name = "航空機整備要整備機数7TextBox"
        Me.航空機整備要整備機数7TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数7TextBox.TabIndex = 119
        Me.航空機整備要整備機数7TextBox.Tag = "7"
        '
        '航空機整備稼動機数7TextBox
        '
        Me.航空機整備稼動機数7TextBox.Location = New System.Drawing.Point(170, 217)
        Me.航空機整備稼動機数7TextBox.Name = "航空機整備稼動機数7TextBox"
        Me.航空機整備稼動機数7TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数7TextBox.TabIndex = 118
        Me.航空機整備稼動機数7TextBox.Tag = "7"
        '
        '航空機整備稼動機数15TextBox
        '
        Me.航空機整備稼動機数15TextBox.Location = New System.Drawing.Point(485, 217)
        Me.航空機整備稼動機数15TextBox.Name = "航空機整備稼動機数15TextBox"
        Me.航空機整備稼動機数15TextBox.Size = New System.Drawing.Size(61, 19)
        Me.航空機整備稼動機数15TextBox.TabIndex = 117
        Me.航空機整備稼動機数15TextBox.Tag = "15"
        '
        '航空機整備要整備機数15TextBox
        '
        Me.航空機整備要整備機数15TextBox.Location = New System.Drawing.Point(550, 217)
        Me.航空機整備要整備機数15TextBox.Name = "航空機整備要整備機数15TextBox"
        Me.航空機整備要整備機数15TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数15TextBox.TabIndex = 116
        Me.航空機整備要整備機数15TextBox.Tag = "15"
        '
        '航空機整備要整備機数1TextBox
        '
        Me.航空機整備要整備機数1TextBox.Location = New System.Drawing.Point(235, 85)
        Me.航空機整備要整備機数1TextBox.Name = "航空機整備要整備機数1TextBox"
        Me.航空機整備要整備機数1TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数1TextBox.TabIndex = 115
        Me.航空機整備要整備機数1TextBox.Tag = "1"
        '
        '航空機整備要整備機数0TextBox
        '
        Me.航空機整備要整備機数0TextBox.Location = New System.Drawing.Point(235, 63)
        Me.航空機整備要整備機数0TextBox.Name = "航空機整備要整備機数0TextBox"
        Me.航空機整備要整備機数0TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備要整備機数0TextBox.TabIndex = 114
        Me.航空機整備要整備機数0TextBox.Tag = "0"
        '
        '航空機整備稼動機数0TextBox
        '
        Me.航空機整備稼動機数0TextBox.Location = New System.Drawing.Point(170, 63)
        Me.航空機整備稼動機数0TextBox.Name = "航空機整備稼動機数0TextBox"
        Me.航空機整備稼動機数0TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備稼動機数0TextBox.TabIndex = 113
        Me.航空機整備稼動機数0TextBox.Tag = "0"
        '
        '航空機整備航空機名15TextBox
        '
        Me.航空機整備航空機名15TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名15TextBox.Location = New System.Drawing.Point(380, 217)
        Me.航空機整備航空機名15TextBox.Name = "航空機整備航空機名15TextBox"
        Me.航空機整備航空機名15TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名15TextBox.TabIndex = 112
        Me.航空機整備航空機名15TextBox.Tag = "15"
        '
        '航空機整備航空機名14TextBox
        '
        Me.航空機整備航空機名14TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名14TextBox.Location = New System.Drawing.Point(380, 195)
        Me.航空機整備航空機名14TextBox.Name = "航空機整備航空機名14TextBox"
        Me.航空機整備航空機名14TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名14TextBox.TabIndex = 111
        Me.航空機整備航空機名14TextBox.Tag = "14"
        '
        '航空機整備航空機名13TextBox
        '
        Me.航空機整備航空機名13TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名13TextBox.Location = New System.Drawing.Point(380, 173)
        Me.航空機整備航空機名13TextBox.Name = "航空機整備航空機名13TextBox"
        Me.航空機整備航空機名13TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名13TextBox.TabIndex = 110
        Me.航空機整備航空機名13TextBox.Tag = "13"
        '
        '航空機整備航空機名12TextBox
        '
        Me.航空機整備航空機名12TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名12TextBox.Location = New System.Drawing.Point(380, 151)
        Me.航空機整備航空機名12TextBox.Name = "航空機整備航空機名12TextBox"
        Me.航空機整備航空機名12TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名12TextBox.TabIndex = 109
        Me.航空機整備航空機名12TextBox.Tag = "12"
        '
        '航空機整備航空機名11TextBox
        '
        Me.航空機整備航空機名11TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名11TextBox.Location = New System.Drawing.Point(380, 129)
        Me.航空機整備航空機名11TextBox.Name = "航空機整備航空機名11TextBox"
        Me.航空機整備航空機名11TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名11TextBox.TabIndex = 108
        Me.航空機整備航空機名11TextBox.Tag = "11"
        '
        '航空機整備航空機名10TextBox
        '
        Me.航空機整備航空機名10TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名10TextBox.Location = New System.Drawing.Point(380, 107)
        Me.航空機整備航空機名10TextBox.Name = "航空機整備航空機名10TextBox"
        Me.航空機整備航空機名10TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名10TextBox.TabIndex = 107
        Me.航空機整備航空機名10TextBox.Tag = "10"
        '
        '航空機整備航空機名9TextBox
        '
        Me.航空機整備航空機名9TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名9TextBox.Location = New System.Drawing.Point(380, 85)
        Me.航空機整備航空機名9TextBox.Name = "航空機整備航空機名9TextBox"
        Me.航空機整備航空機名9TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名9TextBox.TabIndex = 106
        Me.航空機整備航空機名9TextBox.Tag = "9"
        '
        '航空機整備航空機名8TextBox
        '
        Me.航空機整備航空機名8TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名8TextBox.Location = New System.Drawing.Point(380, 63)
        Me.航空機整備航空機名8TextBox.Name = "航空機整備航空機名8TextBox"
        Me.航空機整備航空機名8TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名8TextBox.TabIndex = 105
        Me.航空機整備航空機名8TextBox.Tag = "8"
        '
        '航空機整備航空機名7TextBox
        '
        Me.航空機整備航空機名7TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名7TextBox.Location = New System.Drawing.Point(65, 217)
        Me.航空機整備航空機名7TextBox.Name = "航空機整備航空機名7TextBox"
        Me.航空機整備航空機名7TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名7TextBox.TabIndex = 104
        Me.航空機整備航空機名7TextBox.Tag = "7"
        '
        '航空機整備航空機名6TextBox
        '
        Me.航空機整備航空機名6TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名6TextBox.Location = New System.Drawing.Point(65, 195)
        Me.航空機整備航空機名6TextBox.Name = "航空機整備航空機名6TextBox"
        Me.航空機整備航空機名6TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名6TextBox.TabIndex = 103
        Me.航空機整備航空機名6TextBox.Tag = "6"
        '
        '航空機整備航空機名5TextBox
        '
        Me.航空機整備航空機名5TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名5TextBox.Location = New System.Drawing.Point(65, 173)
        Me.航空機整備航空機名5TextBox.Name = "航空機整備航空機名5TextBox"
        Me.航空機整備航空機名5TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名5TextBox.TabIndex = 102
        Me.航空機整備航空機名5TextBox.Tag = "5"
        '
        '航空機整備航空機名4TextBox
        '
        Me.航空機整備航空機名4TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名4TextBox.Location = New System.Drawing.Point(65, 151)
        Me.航空機整備航空機名4TextBox.Name = "航空機整備航空機名4TextBox"
        Me.航空機整備航空機名4TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名4TextBox.TabIndex = 101
        Me.航空機整備航空機名4TextBox.Tag = "4"
        '
        '航空機整備航空機名3TextBox
        '
        Me.航空機整備航空機名3TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名3TextBox.Location = New System.Drawing.Point(65, 129)
        Me.航空機整備航空機名3TextBox.Name = "航空機整備航空機名3TextBox"
        Me.航空機整備航空機名3TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名3TextBox.TabIndex = 100
        Me.航空機整備航空機名3TextBox.Tag = "3"
        '
        '航空機整備航空機名2TextBox
        '
        Me.航空機整備航空機名2TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名2TextBox.Location = New System.Drawing.Point(65, 107)
        Me.航空機整備航空機名2TextBox.Name = "航空機整備航空機名2TextBox"
        Me.航空機整備航空機名2TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名2TextBox.TabIndex = 99
        Me.航空機整備航空機名2TextBox.Tag = "2"
        '
        '航空機整備航空機名1TextBox
        '
        Me.航空機整備航空機名1TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備航空機名1TextBox.Location = New System.Drawing.Point(65, 85)
        Me.航空機整備航空機名1TextBox.Name = "航空機整備航空機名1TextBox"
        Me.航空機整備航空機名1TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名1TextBox.TabIndex = 98
        Me.航空機整備航空機名1TextBox.Tag = "1"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(17, 19)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(53, 12)
        Me.Label46.TabIndex = 97
        Me.Label46.Text = "根拠地名"
        '
        '航空機整備根拠地名ComboBox
        '
        Me.航空機整備根拠地名ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機整備根拠地名ComboBox.FormattingEnabled = True
        Me.航空機整備根拠地名ComboBox.Location = New System.Drawing.Point(75, 13)
        Me.航空機整備根拠地名ComboBox.Name = "航空機整備根拠地名ComboBox"
        Me.航空機整備根拠地名ComboBox.Size = New System.Drawing.Size(159, 24)
        Me.航空機整備根拠地名ComboBox.TabIndex = 96
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage6.Controls.Add(Me.GroupBox3)
        Me.TabPage6.Controls.Add(Me.GroupBox2)
        Me.TabPage6.Controls.Add(Me.Label110)
        Me.TabPage6.Controls.Add(Me.Label108)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更GroupBox0)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox15)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更PictureBox)
        Me.TabPage6.Controls.Add(Me.Label91)
        Me.TabPage6.Controls.Add(Me.Label90)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox16)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox18)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox17)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更Button1)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更Button0)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更CheckBox0)
        Me.TabPage6.Controls.Add(Me.Label88)
        Me.TabPage6.Controls.Add(Me.Label87)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox14)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox13)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox12)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox11)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox10)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox9)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox8)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox7)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox6)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox5)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox4)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox3)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox2)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox1)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更TextBox0)
        Me.TabPage6.Controls.Add(Me.Label86)
        Me.TabPage6.Controls.Add(Me.Label85)
        Me.TabPage6.Controls.Add(Me.Label84)
        Me.TabPage6.Controls.Add(Me.Label83)
        Me.TabPage6.Controls.Add(Me.Label82)
        Me.TabPage6.Controls.Add(Me.Label81)
        Me.TabPage6.Controls.Add(Me.Label80)
        Me.TabPage6.Controls.Add(Me.Label79)
        Me.TabPage6.Controls.Add(Me.Label78)
        Me.TabPage6.Controls.Add(Me.Label77)
        Me.TabPage6.Controls.Add(Me.Label76)
        Me.TabPage6.Controls.Add(Me.Label75)
        Me.TabPage6.Controls.Add(Me.Label74)
        Me.TabPage6.Controls.Add(Me.Label73)
        Me.TabPage6.Controls.Add(Me.Label72)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更ComboBox2)
        Me.TabPage6.Controls.Add(Me.艦艇性能変更ComboBox1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(634, 431)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "艦艇性能変更"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.艦艇性能変更CheckBox1)
        Me.GroupBox3.Controls.Add(Me.艦艇性能変更TextBox21)
        Me.GroupBox3.Controls.Add(Me.Label22)
        Me.GroupBox3.Location = New System.Drawing.Point(285, 45)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(341, 39)
        Me.GroupBox3.TabIndex = 65
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "同型艦クラス建造"
        '
        '艦艇性能変更CheckBox1
        '
        Me.艦艇性能変更CheckBox1.AutoSize = True
        Me.艦艇性能変更CheckBox1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.艦艇性能変更CheckBox1.Location = New System.Drawing.Point(31, 17)
        Me.艦艇性能変更CheckBox1.Name = "艦艇性能変更CheckBox1"
        Me.艦艇性能変更CheckBox1.Size = New System.Drawing.Size(143, 16)
        Me.艦艇性能変更CheckBox1.TabIndex = 37
        Me.艦艇性能変更CheckBox1.Text = "同型艦クラス建造スイッチ"
        Me.艦艇性能変更CheckBox1.UseVisualStyleBackColor = True
        '
        '艦艇性能変更TextBox21
        '
        Me.艦艇性能変更TextBox21.Location = New System.Drawing.Point(235, 14)
        Me.艦艇性能変更TextBox21.Name = "艦艇性能変更TextBox21"
        Me.艦艇性能変更TextBox21.Size = New System.Drawing.Size(80, 19)
        Me.艦艇性能変更TextBox21.TabIndex = 60
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(186, 18)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 12)
        Me.Label22.TabIndex = 61
        Me.Label22.Text = "アドレス"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.艦艇性能変更TextBox19)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.艦艇性能変更TextBox20)
        Me.GroupBox2.Location = New System.Drawing.Point(445, 260)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(181, 70)
        Me.GroupBox2.TabIndex = 64
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "艦船建造速度設定"
        '
        '艦艇性能変更TextBox19
        '
        Me.艦艇性能変更TextBox19.Location = New System.Drawing.Point(75, 18)
        Me.艦艇性能変更TextBox19.Name = "艦艇性能変更TextBox19"
        Me.艦艇性能変更TextBox19.Size = New System.Drawing.Size(80, 19)
        Me.艦艇性能変更TextBox19.TabIndex = 55
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(26, 46)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(41, 12)
        Me.Label68.TabIndex = 63
        Me.Label68.Text = "アドレス"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(14, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(53, 12)
        Me.Label23.TabIndex = 62
        Me.Label23.Text = "速度設定"
        '
        '艦艇性能変更TextBox20
        '
        Me.艦艇性能変更TextBox20.Location = New System.Drawing.Point(75, 43)
        Me.艦艇性能変更TextBox20.Name = "艦艇性能変更TextBox20"
        Me.艦艇性能変更TextBox20.Size = New System.Drawing.Size(80, 19)
        Me.艦艇性能変更TextBox20.TabIndex = 59
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(117, 58)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(59, 13)
        Me.Label110.TabIndex = 58
        Me.Label110.Text = "同型艦数"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(460, 225)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(59, 13)
        Me.Label108.TabIndex = 56
        Me.Label108.Text = "搭載機数"
        '
        '艦艇性能変更GroupBox0
        '
        Me.艦艇性能変更GroupBox0.Controls.Add(Me.艦艇性能変更RadioButton0)
        Me.艦艇性能変更GroupBox0.Controls.Add(Me.艦艇性能変更RadioButton3)
        Me.艦艇性能変更GroupBox0.Controls.Add(Me.艦艇性能変更RadioButton1)
        Me.艦艇性能変更GroupBox0.Controls.Add(Me.艦艇性能変更RadioButton2)
        Me.艦艇性能変更GroupBox0.Location = New System.Drawing.Point(20, 14)
        Me.艦艇性能変更GroupBox0.Name = "艦艇性能変更GroupBox0"
        Me.艦艇性能変更GroupBox0.Size = New System.Drawing.Size(90, 125)
        Me.艦艇性能変更GroupBox0.TabIndex = 52
        Me.艦艇性能変更GroupBox0.TabStop = False
        Me.艦艇性能変更GroupBox0.Text = "タイプ"
        '
        '艦艇性能変更RadioButton0
        '
        Me.艦艇性能変更RadioButton0.AutoSize = True
        Me.艦艇性能変更RadioButton0.Location = New System.Drawing.Point(15, 20)
        Me.艦艇性能変更RadioButton0.Name = "艦艇性能変更RadioButton0"
        Me.艦艇性能変更RadioButton0.Size = New System.Drawing.Size(47, 16)
        Me.艦艇性能変更RadioButton0.TabIndex = 48
        Me.艦艇性能変更RadioButton0.TabStop = True
        Me.艦艇性能変更RadioButton0.Text = "空母"
        Me.艦艇性能変更RadioButton0.UseVisualStyleBackColor = True
        '
        '艦艇性能変更RadioButton3
        '
        Me.艦艇性能変更RadioButton3.AutoSize = True
        Me.艦艇性能変更RadioButton3.Location = New System.Drawing.Point(15, 95)
        Me.艦艇性能変更RadioButton3.Name = "艦艇性能変更RadioButton3"
        Me.艦艇性能変更RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.艦艇性能変更RadioButton3.TabIndex = 51
        Me.艦艇性能変更RadioButton3.TabStop = True
        Me.艦艇性能変更RadioButton3.Text = "商船"
        Me.艦艇性能変更RadioButton3.UseVisualStyleBackColor = True
        '
        '艦艇性能変更RadioButton1
        '
        Me.艦艇性能変更RadioButton1.AutoSize = True
        Me.艦艇性能変更RadioButton1.Location = New System.Drawing.Point(15, 45)
        Me.艦艇性能変更RadioButton1.Name = "艦艇性能変更RadioButton1"
        Me.艦艇性能変更RadioButton1.Size = New System.Drawing.Size(59, 16)
        Me.艦艇性能変更RadioButton1.TabIndex = 49
        Me.艦艇性能変更RadioButton1.TabStop = True
        Me.艦艇性能変更RadioButton1.Text = "戦闘艦"
        Me.艦艇性能変更RadioButton1.UseVisualStyleBackColor = True
        '
        '艦艇性能変更RadioButton2
        '
        Me.艦艇性能変更RadioButton2.AutoSize = True
        Me.艦艇性能変更RadioButton2.Location = New System.Drawing.Point(15, 70)
        Me.艦艇性能変更RadioButton2.Name = "艦艇性能変更RadioButton2"
        Me.艦艇性能変更RadioButton2.Size = New System.Drawing.Size(59, 16)
        Me.艦艇性能変更RadioButton2.TabIndex = 50
        Me.艦艇性能変更RadioButton2.TabStop = True
        Me.艦艇性能変更RadioButton2.Text = "潜水艦"
        Me.艦艇性能変更RadioButton2.UseVisualStyleBackColor = True
        '
        '艦艇性能変更TextBox15
        '
        Me.艦艇性能変更TextBox15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox15.Location = New System.Drawing.Point(180, 55)
        Me.艦艇性能変更TextBox15.Name = "艦艇性能変更TextBox15"
        Me.艦艇性能変更TextBox15.Size = New System.Drawing.Size(40, 20)
        Me.艦艇性能変更TextBox15.TabIndex = 47
        '
        '艦艇性能変更PictureBox
        '
        Me.艦艇性能変更PictureBox.BackColor = System.Drawing.SystemColors.Window
        Me.艦艇性能変更PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.艦艇性能変更PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.艦艇性能変更PictureBox.Location = New System.Drawing.Point(19, 250)
        Me.艦艇性能変更PictureBox.Name = "艦艇性能変更PictureBox"
        Me.艦艇性能変更PictureBox.Size = New System.Drawing.Size(410, 120)
        Me.艦艇性能変更PictureBox.TabIndex = 45
        Me.艦艇性能変更PictureBox.TabStop = False
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(16, 197)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(64, 13)
        Me.Label91.TabIndex = 44
        Me.Label91.Text = "インデックス"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.Location = New System.Drawing.Point(17, 150)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(46, 13)
        Me.Label90.TabIndex = 43
        Me.Label90.Text = "アドレス"
        '
        '艦艇性能変更TextBox16
        '
        Me.艦艇性能変更TextBox16.Location = New System.Drawing.Point(20, 385)
        Me.艦艇性能変更TextBox16.Name = "艦艇性能変更TextBox16"
        Me.艦艇性能変更TextBox16.Size = New System.Drawing.Size(350, 19)
        Me.艦艇性能変更TextBox16.TabIndex = 42
        '
        '艦艇性能変更TextBox18
        '
        Me.艦艇性能変更TextBox18.Location = New System.Drawing.Point(39, 213)
        Me.艦艇性能変更TextBox18.Name = "艦艇性能変更TextBox18"
        Me.艦艇性能変更TextBox18.Size = New System.Drawing.Size(67, 19)
        Me.艦艇性能変更TextBox18.TabIndex = 41
        '
        '艦艇性能変更TextBox17
        '
        Me.艦艇性能変更TextBox17.Location = New System.Drawing.Point(38, 167)
        Me.艦艇性能変更TextBox17.Name = "艦艇性能変更TextBox17"
        Me.艦艇性能変更TextBox17.Size = New System.Drawing.Size(67, 19)
        Me.艦艇性能変更TextBox17.TabIndex = 40
        '
        '艦艇性能変更Button1
        '
        Me.艦艇性能変更Button1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.艦艇性能変更Button1.Location = New System.Drawing.Point(523, 381)
        Me.艦艇性能変更Button1.Name = "艦艇性能変更Button1"
        Me.艦艇性能変更Button1.Size = New System.Drawing.Size(75, 29)
        Me.艦艇性能変更Button1.TabIndex = 39
        Me.艦艇性能変更Button1.Text = "キャンセル"
        Me.艦艇性能変更Button1.UseVisualStyleBackColor = True
        '
        '艦艇性能変更Button0
        '
        Me.艦艇性能変更Button0.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.艦艇性能変更Button0.Location = New System.Drawing.Point(422, 381)
        Me.艦艇性能変更Button0.Name = "艦艇性能変更Button0"
        Me.艦艇性能変更Button0.Size = New System.Drawing.Size(75, 29)
        Me.艦艇性能変更Button0.TabIndex = 38
        Me.艦艇性能変更Button0.Text = "決定"
        Me.艦艇性能変更Button0.UseVisualStyleBackColor = True
        '
        '艦艇性能変更CheckBox0
        '
        Me.艦艇性能変更CheckBox0.AutoSize = True
        Me.艦艇性能変更CheckBox0.Location = New System.Drawing.Point(445, 20)
        Me.艦艇性能変更CheckBox0.Name = "艦艇性能変更CheckBox0"
        Me.艦艇性能変更CheckBox0.Size = New System.Drawing.Size(15, 14)
        Me.艦艇性能変更CheckBox0.TabIndex = 36
        Me.艦艇性能変更CheckBox0.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(400, 20)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(38, 15)
        Me.Label88.TabIndex = 34
        Me.Label88.Text = "ランク"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(123, 20)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(53, 15)
        Me.Label87.TabIndex = 33
        Me.Label87.Text = "クラス名"
        '
        '艦艇性能変更TextBox14
        '
        Me.艦艇性能変更TextBox14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox14.Location = New System.Drawing.Point(520, 210)
        Me.艦艇性能変更TextBox14.Name = "艦艇性能変更TextBox14"
        Me.艦艇性能変更TextBox14.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox14.TabIndex = 32
        '
        '艦艇性能変更TextBox13
        '
        Me.艦艇性能変更TextBox13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox13.Location = New System.Drawing.Point(520, 180)
        Me.艦艇性能変更TextBox13.Name = "艦艇性能変更TextBox13"
        Me.艦艇性能変更TextBox13.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox13.TabIndex = 31
        '
        '艦艇性能変更TextBox12
        '
        Me.艦艇性能変更TextBox12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox12.Location = New System.Drawing.Point(520, 150)
        Me.艦艇性能変更TextBox12.Name = "艦艇性能変更TextBox12"
        Me.艦艇性能変更TextBox12.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox12.TabIndex = 30
        '
        '艦艇性能変更TextBox11
        '
        Me.艦艇性能変更TextBox11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox11.Location = New System.Drawing.Point(520, 120)
        Me.艦艇性能変更TextBox11.Name = "艦艇性能変更TextBox11"
    End Sub

End Class
