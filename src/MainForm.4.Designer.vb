Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TabPage4.Controls.Add(Me.装備１爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更装備１Label)
        Me.TabPage4.Controls.Add(Me.偵察高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.偵察ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.偵察航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.偵察命中TextBox)
        Me.TabPage4.Controls.Add(Me.偵察弾数TextBox)
        Me.TabPage4.Controls.Add(Me.偵察爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更偵察Label)
        Me.TabPage4.Controls.Add(Me.移動高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.移動ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.移動航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.移動命中TextBox)
        Me.TabPage4.Controls.Add(Me.移動弾数TextBox)
        Me.TabPage4.Controls.Add(Me.移動爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更移動Label)
        Me.TabPage4.Controls.Add(Me.航空機性能変更高々度性能Label)
        Me.TabPage4.Controls.Add(Me.航空機性能変更ガソリンLabel)
        Me.TabPage4.Controls.Add(Me.航空機性能変更航続距離Label)
        Me.TabPage4.Controls.Add(Me.航空機性能変更命中Label)
        Me.TabPage4.Controls.Add(Me.航空機性能変更弾数Label)
        Me.TabPage4.Controls.Add(Me.航空機性能変更爆弾Label)
        Me.TabPage4.Controls.Add(Me.航空機性能変更インデックスTextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更アドレスTextBox)
        Me.TabPage4.Controls.Add(Me.Label20)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.航空機性能変更必要完成度TextBox)
        Me.TabPage4.Controls.Add(Me.Label21)
        Me.TabPage4.Controls.Add(Me.航空機性能変更整備TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更生産TextBox)
        Me.TabPage4.Controls.Add(Me.Label8)
        Me.TabPage4.Controls.Add(Me.Label24)
        Me.TabPage4.Controls.Add(Me.航空機性能変更アルミTextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更鉄TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更速度TextBox)
        Me.TabPage4.Controls.Add(Me.Label25)
        Me.TabPage4.Controls.Add(Me.Label26)
        Me.TabPage4.Controls.Add(Me.Label27)
        Me.TabPage4.Controls.Add(Me.航空機性能変更機種フィルターCheckBox)
        Me.TabPage4.Controls.Add(Me.Label28)
        Me.TabPage4.Controls.Add(Me.航空機性能変更軍フィルターCheckBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更軍ComboBox)
        Me.TabPage4.Controls.Add(Me.Label29)
        Me.TabPage4.Controls.Add(Me.航空機性能変更航空機名称ComboBox)
        Me.TabPage4.Controls.Add(Me.Label30)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(634, 431)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "航空機性能変更"
        '
        '航空機性能変更設計TextBox
        '
        Me.航空機性能変更設計TextBox.BackColor = System.Drawing.SystemColors.Window
        Me.航空機性能変更設計TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更設計TextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.航空機性能変更設計TextBox.Location = New System.Drawing.Point(246, 6)
        Me.航空機性能変更設計TextBox.Name = "航空機性能変更設計TextBox"
        Me.航空機性能変更設計TextBox.Size = New System.Drawing.Size(66, 22)
        Me.航空機性能変更設計TextBox.TabIndex = 232
        '
        '航空機性能変更PictureBox
        '
        Me.航空機性能変更PictureBox.BackColor = System.Drawing.SystemColors.Window
        Me.航空機性能変更PictureBox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.航空機性能変更PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.航空機性能変更PictureBox.Location = New System.Drawing.Point(246, 6)
        Me.航空機性能変更PictureBox.Name = "航空機性能変更PictureBox"
        Me.航空機性能変更PictureBox.Size = New System.Drawing.Size(380, 160)
        Me.航空機性能変更PictureBox.TabIndex = 241
        Me.航空機性能変更PictureBox.TabStop = False
        '
        '航空機性能変更メッセージTextBox
        '
        Me.航空機性能変更メッセージTextBox.Location = New System.Drawing.Point(245, 174)
        Me.航空機性能変更メッセージTextBox.Name = "航空機性能変更メッセージTextBox"
        Me.航空機性能変更メッセージTextBox.Size = New System.Drawing.Size(380, 19)
        Me.航空機性能変更メッセージTextBox.TabIndex = 238
        '
        '航空機性能変更機種ComboBox
        '
        Me.航空機性能変更機種ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更機種ComboBox.FormattingEnabled = True
        Me.航空機性能変更機種ComboBox.Location = New System.Drawing.Point(77, 49)
        Me.航空機性能変更機種ComboBox.Name = "航空機性能変更機種ComboBox"
        Me.航空機性能変更機種ComboBox.Size = New System.Drawing.Size(163, 21)
        Me.航空機性能変更機種ComboBox.TabIndex = 237
        '
        '航空機性能変更キャンセルButton
        '
        Me.航空機性能変更キャンセルButton.Location = New System.Drawing.Point(548, 382)
        Me.航空機性能変更キャンセルButton.Name = "航空機性能変更キャンセルButton"
        Me.航空機性能変更キャンセルButton.Size = New System.Drawing.Size(65, 30)
        Me.航空機性能変更キャンセルButton.TabIndex = 234
        Me.航空機性能変更キャンセルButton.Text = "キャンセル"
        Me.航空機性能変更キャンセルButton.UseVisualStyleBackColor = True
        '
        '航空機性能変更ＯＫButton
        '
        Me.航空機性能変更ＯＫButton.Location = New System.Drawing.Point(465, 382)
        Me.航空機性能変更ＯＫButton.Name = "航空機性能変更ＯＫButton"
        Me.航空機性能変更ＯＫButton.Size = New System.Drawing.Size(65, 30)
        Me.航空機性能変更ＯＫButton.TabIndex = 231
        Me.航空機性能変更ＯＫButton.Text = "決定"
        Me.航空機性能変更ＯＫButton.UseVisualStyleBackColor = True
        '
        '航空機性能変更攻爆TextBox
        '
        Me.航空機性能変更攻爆TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更攻爆TextBox.Location = New System.Drawing.Point(77, 137)
        Me.航空機性能変更攻爆TextBox.Name = "航空機性能変更攻爆TextBox"
        Me.航空機性能変更攻爆TextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更攻爆TextBox.TabIndex = 229
        '
        '航空機性能変更防戦TextBox
        '
        Me.航空機性能変更防戦TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更防戦TextBox.Location = New System.Drawing.Point(170, 112)
        Me.航空機性能変更防戦TextBox.Name = "航空機性能変更防戦TextBox"
        Me.航空機性能変更防戦TextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更防戦TextBox.TabIndex = 228
        '
        '航空機性能変更防爆TextBox
        '
        Me.航空機性能変更防爆TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更防爆TextBox.Location = New System.Drawing.Point(170, 137)
        Me.航空機性能変更防爆TextBox.Name = "航空機性能変更防爆TextBox"
        Me.航空機性能変更防爆TextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更防爆TextBox.TabIndex = 227
        '
        '航空機性能変更攻戦TextBox
        '
        Me.航空機性能変更攻戦TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更攻戦TextBox.Location = New System.Drawing.Point(77, 112)
        Me.航空機性能変更攻戦TextBox.Name = "航空機性能変更攻戦TextBox"
        Me.航空機性能変更攻戦TextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更攻戦TextBox.TabIndex = 226
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(135, 115)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(33, 13)
        Me.Label18.TabIndex = 225
        Me.Label18.Text = "防戦"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(135, 141)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(33, 13)
        Me.Label17.TabIndex = 224
        Me.Label17.Text = "防爆"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(42, 115)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(33, 13)
        Me.Label16.TabIndex = 223
        Me.Label16.Text = "攻戦"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(42, 141)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 222
        Me.Label15.Text = "攻爆"
        '
        '哨戒高々度性能TextBox
        '
        Me.哨戒高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒高々度性能TextBox.Location = New System.Drawing.Point(366, 385)
        Me.哨戒高々度性能TextBox.Name = "哨戒高々度性能TextBox"
        Me.哨戒高々度性能TextBox.Size = New System.Drawing.Size(56, 22)
        Me.哨戒高々度性能TextBox.TabIndex = 221
        '
        '哨戒ガソリンTextBox
        '
        Me.哨戒ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒ガソリンTextBox.Location = New System.Drawing.Point(366, 357)
        Me.哨戒ガソリンTextBox.Name = "哨戒ガソリンTextBox"
        Me.哨戒ガソリンTextBox.Size = New System.Drawing.Size(56, 22)
        Me.哨戒ガソリンTextBox.TabIndex = 220
        '
        '哨戒航続距離TextBox
        '
        Me.哨戒航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒航続距離TextBox.Location = New System.Drawing.Point(366, 329)
        Me.哨戒航続距離TextBox.Name = "哨戒航続距離TextBox"
        Me.哨戒航続距離TextBox.Size = New System.Drawing.Size(56, 22)
        Me.哨戒航続距離TextBox.TabIndex = 219
        '
        '哨戒命中TextBox
        '
        Me.哨戒命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒命中TextBox.Location = New System.Drawing.Point(366, 301)
        Me.哨戒命中TextBox.Name = "哨戒命中TextBox"
        Me.哨戒命中TextBox.Size = New System.Drawing.Size(56, 22)
        Me.哨戒命中TextBox.TabIndex = 218
        '
        '哨戒弾数TextBox
        '
        Me.哨戒弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒弾数TextBox.Location = New System.Drawing.Point(366, 273)
        Me.哨戒弾数TextBox.Name = "哨戒弾数TextBox"
        Me.哨戒弾数TextBox.Size = New System.Drawing.Size(56, 22)
        Me.哨戒弾数TextBox.TabIndex = 217
        '
        '哨戒爆弾TextBox
        '
        Me.哨戒爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.哨戒爆弾TextBox.Location = New System.Drawing.Point(366, 245)
        Me.哨戒爆弾TextBox.Name = "哨戒爆弾TextBox"
        Me.哨戒爆弾TextBox.Size = New System.Drawing.Size(56, 22)
        Me.哨戒爆弾TextBox.TabIndex = 216
        '
        '航空機性能変更哨戒Label
        '
        Me.航空機性能変更哨戒Label.AutoSize = True
        Me.航空機性能変更哨戒Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更哨戒Label.Location = New System.Drawing.Point(374, 226)
        Me.航空機性能変更哨戒Label.Name = "航空機性能変更哨戒Label"
        Me.航空機性能変更哨戒Label.Size = New System.Drawing.Size(33, 13)
        Me.航空機性能変更哨戒Label.TabIndex = 215
        Me.航空機性能変更哨戒Label.Text = "哨戒"
        '
        '装備２高々度性能TextBox
        '
        Me.装備２高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２高々度性能TextBox.Location = New System.Drawing.Point(301, 385)
        Me.装備２高々度性能TextBox.Name = "装備２高々度性能TextBox"
        Me.装備２高々度性能TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備２高々度性能TextBox.TabIndex = 214
        '
        '装備２ガソリンTextBox
        '
        Me.装備２ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２ガソリンTextBox.Location = New System.Drawing.Point(301, 357)
        Me.装備２ガソリンTextBox.Name = "装備２ガソリンTextBox"
        Me.装備２ガソリンTextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備２ガソリンTextBox.TabIndex = 213
        '
        '装備２航続距離TextBox
        '
        Me.装備２航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２航続距離TextBox.Location = New System.Drawing.Point(301, 329)
        Me.装備２航続距離TextBox.Name = "装備２航続距離TextBox"
        Me.装備２航続距離TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備２航続距離TextBox.TabIndex = 212
        '
        '装備２命中TextBox
        '
        Me.装備２命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２命中TextBox.Location = New System.Drawing.Point(301, 301)
        Me.装備２命中TextBox.Name = "装備２命中TextBox"
        Me.装備２命中TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備２命中TextBox.TabIndex = 211
        '
        '装備２弾数TextBox
        '
        Me.装備２弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２弾数TextBox.Location = New System.Drawing.Point(301, 273)
        Me.装備２弾数TextBox.Name = "装備２弾数TextBox"
        Me.装備２弾数TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備２弾数TextBox.TabIndex = 210
        '
        '装備２爆弾TextBox
        '
        Me.装備２爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備２爆弾TextBox.Location = New System.Drawing.Point(301, 245)
        Me.装備２爆弾TextBox.Name = "装備２爆弾TextBox"
        Me.装備２爆弾TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備２爆弾TextBox.TabIndex = 209
        '
        '航空機性能変更装備２Label
        '
        Me.航空機性能変更装備２Label.AutoSize = True
        Me.航空機性能変更装備２Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更装備２Label.Location = New System.Drawing.Point(306, 226)
        Me.航空機性能変更装備２Label.Name = "航空機性能変更装備２Label"
        Me.航空機性能変更装備２Label.Size = New System.Drawing.Size(42, 13)
        Me.航空機性能変更装備２Label.TabIndex = 208
        Me.航空機性能変更装備２Label.Text = "装備２"
        '
        '装備１高々度性能TextBox
        '
        Me.装備１高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１高々度性能TextBox.Location = New System.Drawing.Point(236, 385)
        Me.装備１高々度性能TextBox.Name = "装備１高々度性能TextBox"
        Me.装備１高々度性能TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備１高々度性能TextBox.TabIndex = 207
        '
        '装備１ガソリンTextBox
        '
        Me.装備１ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１ガソリンTextBox.Location = New System.Drawing.Point(236, 357)
        Me.装備１ガソリンTextBox.Name = "装備１ガソリンTextBox"
        Me.装備１ガソリンTextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備１ガソリンTextBox.TabIndex = 206
        '
        '装備１航続距離TextBox
        '
        Me.装備１航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１航続距離TextBox.Location = New System.Drawing.Point(236, 329)
        Me.装備１航続距離TextBox.Name = "装備１航続距離TextBox"
        Me.装備１航続距離TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備１航続距離TextBox.TabIndex = 205
        '
        '装備１命中TextBox
        '
        Me.装備１命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１命中TextBox.Location = New System.Drawing.Point(236, 301)
        Me.装備１命中TextBox.Name = "装備１命中TextBox"
        Me.装備１命中TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備１命中TextBox.TabIndex = 204
        '
        '装備１弾数TextBox
        '
        Me.装備１弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１弾数TextBox.Location = New System.Drawing.Point(236, 273)
        Me.装備１弾数TextBox.Name = "装備１弾数TextBox"
        Me.装備１弾数TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備１弾数TextBox.TabIndex = 203
        '
        '装備１爆弾TextBox
        '
        Me.装備１爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.装備１爆弾TextBox.Location = New System.Drawing.Point(236, 245)
        Me.装備１爆弾TextBox.Name = "装備１爆弾TextBox"
        Me.装備１爆弾TextBox.Size = New System.Drawing.Size(56, 22)
        Me.装備１爆弾TextBox.TabIndex = 202
        '
        '航空機性能変更装備１Label
        '
        Me.航空機性能変更装備１Label.AutoSize = True
        Me.航空機性能変更装備１Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更装備１Label.Location = New System.Drawing.Point(241, 226)
        Me.航空機性能変更装備１Label.Name = "航空機性能変更装備１Label"
        Me.航空機性能変更装備１Label.Size = New System.Drawing.Size(42, 13)
        Me.航空機性能変更装備１Label.TabIndex = 201
        Me.航空機性能変更装備１Label.Text = "装備１"
        '
        '偵察高々度性能TextBox
        '
        Me.偵察高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察高々度性能TextBox.Location = New System.Drawing.Point(171, 385)
        Me.偵察高々度性能TextBox.Name = "偵察高々度性能TextBox"
        Me.偵察高々度性能TextBox.Size = New System.Drawing.Size(56, 22)
        Me.偵察高々度性能TextBox.TabIndex = 200
        '
        '偵察ガソリンTextBox
        '
        Me.偵察ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察ガソリンTextBox.Location = New System.Drawing.Point(171, 357)
        Me.偵察ガソリンTextBox.Name = "偵察ガソリンTextBox"
        Me.偵察ガソリンTextBox.Size = New System.Drawing.Size(56, 22)
        Me.偵察ガソリンTextBox.TabIndex = 199
        '
        '偵察航続距離TextBox
        '
        Me.偵察航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察航続距離TextBox.Location = New System.Drawing.Point(171, 329)
        Me.偵察航続距離TextBox.Name = "偵察航続距離TextBox"
        Me.偵察航続距離TextBox.Size = New System.Drawing.Size(56, 22)
        Me.偵察航続距離TextBox.TabIndex = 198
        '
        '偵察命中TextBox
        '
        Me.偵察命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察命中TextBox.Location = New System.Drawing.Point(171, 301)
        Me.偵察命中TextBox.Name = "偵察命中TextBox"
        Me.偵察命中TextBox.Size = New System.Drawing.Size(56, 22)
        Me.偵察命中TextBox.TabIndex = 197
        '
        '偵察弾数TextBox
        '
        Me.偵察弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察弾数TextBox.Location = New System.Drawing.Point(171, 273)
        Me.偵察弾数TextBox.Name = "偵察弾数TextBox"
        Me.偵察弾数TextBox.Size = New System.Drawing.Size(56, 22)
        Me.偵察弾数TextBox.TabIndex = 196
        '
        '偵察爆弾TextBox
        '
        Me.偵察爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.偵察爆弾TextBox.Location = New System.Drawing.Point(171, 245)
        Me.偵察爆弾TextBox.Name = "偵察爆弾TextBox"
        Me.偵察爆弾TextBox.Size = New System.Drawing.Size(56, 22)
        Me.偵察爆弾TextBox.TabIndex = 195
        '
        '航空機性能変更偵察Label
        '
        Me.航空機性能変更偵察Label.AutoSize = True
        Me.航空機性能変更偵察Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更偵察Label.Location = New System.Drawing.Point(181, 226)
        Me.航空機性能変更偵察Label.Name = "航空機性能変更偵察Label"
        Me.航空機性能変更偵察Label.Size = New System.Drawing.Size(33, 13)
        Me.航空機性能変更偵察Label.TabIndex = 194
        Me.航空機性能変更偵察Label.Text = "偵察"
        '
        '移動高々度性能TextBox
        '
        Me.移動高々度性能TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動高々度性能TextBox.Location = New System.Drawing.Point(106, 385)
        Me.移動高々度性能TextBox.Name = "移動高々度性能TextBox"
        Me.移動高々度性能TextBox.Size = New System.Drawing.Size(56, 22)
        Me.移動高々度性能TextBox.TabIndex = 193
        '
        '移動ガソリンTextBox
        '
        Me.移動ガソリンTextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動ガソリンTextBox.Location = New System.Drawing.Point(106, 357)
        Me.移動ガソリンTextBox.Name = "移動ガソリンTextBox"
        Me.移動ガソリンTextBox.Size = New System.Drawing.Size(56, 22)
        Me.移動ガソリンTextBox.TabIndex = 192
        '
        '移動航続距離TextBox
        '
        Me.移動航続距離TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動航続距離TextBox.Location = New System.Drawing.Point(106, 329)
        Me.移動航続距離TextBox.Name = "移動航続距離TextBox"
        Me.移動航続距離TextBox.Size = New System.Drawing.Size(56, 22)
        Me.移動航続距離TextBox.TabIndex = 191
        '
        '移動命中TextBox
        '
        Me.移動命中TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動命中TextBox.Location = New System.Drawing.Point(106, 301)
        Me.移動命中TextBox.Name = "移動命中TextBox"
        Me.移動命中TextBox.Size = New System.Drawing.Size(56, 22)
        Me.移動命中TextBox.TabIndex = 190
        '
        '移動弾数TextBox
        '
        Me.移動弾数TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動弾数TextBox.Location = New System.Drawing.Point(106, 273)
        Me.移動弾数TextBox.Name = "移動弾数TextBox"
        Me.移動弾数TextBox.Size = New System.Drawing.Size(56, 22)
        Me.移動弾数TextBox.TabIndex = 189
        '
        '移動爆弾TextBox
        '
        Me.移動爆弾TextBox.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.移動爆弾TextBox.Location = New System.Drawing.Point(106, 245)
        Me.移動爆弾TextBox.Name = "移動爆弾TextBox"
        Me.移動爆弾TextBox.Size = New System.Drawing.Size(56, 22)
        Me.移動爆弾TextBox.TabIndex = 188
        '
        '航空機性能変更移動Label
        '
        Me.航空機性能変更移動Label.AutoSize = True
        Me.航空機性能変更移動Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更移動Label.Location = New System.Drawing.Point(116, 226)
        Me.航空機性能変更移動Label.Name = "航空機性能変更移動Label"
        Me.航空機性能変更移動Label.Size = New System.Drawing.Size(33, 13)
        Me.航空機性能変更移動Label.TabIndex = 187
        Me.航空機性能変更移動Label.Text = "移動"
        '
        '航空機性能変更高々度性能Label
        '
        Me.航空機性能変更高々度性能Label.AutoSize = True
        Me.航空機性能変更高々度性能Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更高々度性能Label.Location = New System.Drawing.Point(30, 388)
        Me.航空機性能変更高々度性能Label.Name = "航空機性能変更高々度性能Label"
        Me.航空機性能変更高々度性能Label.Size = New System.Drawing.Size(72, 13)
        Me.航空機性能変更高々度性能Label.TabIndex = 186
        Me.航空機性能変更高々度性能Label.Text = "高々度性能"
        '
        '航空機性能変更ガソリンLabel
        '
        Me.航空機性能変更ガソリンLabel.AutoSize = True
        Me.航空機性能変更ガソリンLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更ガソリンLabel.Location = New System.Drawing.Point(50, 361)
        Me.航空機性能変更ガソリンLabel.Name = "航空機性能変更ガソリンLabel"
        Me.航空機性能変更ガソリンLabel.Size = New System.Drawing.Size(45, 13)
        Me.航空機性能変更ガソリンLabel.TabIndex = 185
        Me.航空機性能変更ガソリンLabel.Text = "ガソリン"
        '
        '航空機性能変更航続距離Label
        '
        Me.航空機性能変更航続距離Label.AutoSize = True
        Me.航空機性能変更航続距離Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更航続距離Label.Location = New System.Drawing.Point(40, 334)
        Me.航空機性能変更航続距離Label.Name = "航空機性能変更航続距離Label"
        Me.航空機性能変更航続距離Label.Size = New System.Drawing.Size(59, 13)
        Me.航空機性能変更航続距離Label.TabIndex = 184
        Me.航空機性能変更航続距離Label.Text = "航続距離"
        '
        '航空機性能変更命中Label
        '
        Me.航空機性能変更命中Label.AutoSize = True
        Me.航空機性能変更命中Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更命中Label.Location = New System.Drawing.Point(55, 306)
        Me.航空機性能変更命中Label.Name = "航空機性能変更命中Label"
        Me.航空機性能変更命中Label.Size = New System.Drawing.Size(33, 13)
        Me.航空機性能変更命中Label.TabIndex = 183
        Me.航空機性能変更命中Label.Text = "命中"
        '
        '航空機性能変更弾数Label
        '
        Me.航空機性能変更弾数Label.AutoSize = True
        Me.航空機性能変更弾数Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更弾数Label.Location = New System.Drawing.Point(55, 278)
        Me.航空機性能変更弾数Label.Name = "航空機性能変更弾数Label"
        Me.航空機性能変更弾数Label.Size = New System.Drawing.Size(33, 13)
        Me.航空機性能変更弾数Label.TabIndex = 182
        Me.航空機性能変更弾数Label.Text = "弾数"
        '
        '航空機性能変更爆弾Label
        '
        Me.航空機性能変更爆弾Label.AutoSize = True
        Me.航空機性能変更爆弾Label.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更爆弾Label.Location = New System.Drawing.Point(55, 250)
        Me.航空機性能変更爆弾Label.Name = "航空機性能変更爆弾Label"
        Me.航空機性能変更爆弾Label.Size = New System.Drawing.Size(33, 13)
        Me.航空機性能変更爆弾Label.TabIndex = 181
        Me.航空機性能変更爆弾Label.Text = "爆弾"
        '
        '航空機性能変更インデックスTextBox
        '
        Me.航空機性能変更インデックスTextBox.Location = New System.Drawing.Point(542, 326)
        Me.航空機性能変更インデックスTextBox.Name = "航空機性能変更インデックスTextBox"
        Me.航空機性能変更インデックスTextBox.Size = New System.Drawing.Size(56, 19)
        Me.航空機性能変更インデックスTextBox.TabIndex = 180
        '
        '航空機性能変更アドレスTextBox
        '
        Me.航空機性能変更アドレスTextBox.Location = New System.Drawing.Point(542, 301)
        Me.航空機性能変更アドレスTextBox.Name = "航空機性能変更アドレスTextBox"
        Me.航空機性能変更アドレスTextBox.Size = New System.Drawing.Size(56, 19)
        Me.航空機性能変更アドレスTextBox.TabIndex = 179
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(477, 329)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(57, 12)
        Me.Label20.TabIndex = 178
        Me.Label20.Text = "インデックス"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(493, 305)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(41, 12)
        Me.Label19.TabIndex = 177
        Me.Label19.Text = "アドレス"
        '
        '航空機性能変更必要完成度TextBox
        '
        Me.航空機性能変更必要完成度TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更必要完成度TextBox.Location = New System.Drawing.Point(523, 272)
        Me.航空機性能変更必要完成度TextBox.Name = "航空機性能変更必要完成度TextBox"
        Me.航空機性能変更必要完成度TextBox.Size = New System.Drawing.Size(75, 19)
        Me.航空機性能変更必要完成度TextBox.TabIndex = 175
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(455, 276)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 12)
        Me.Label21.TabIndex = 173
        Me.Label21.Text = "必要完成度"
        '
        '航空機性能変更整備TextBox
        '
        Me.航空機性能変更整備TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更整備TextBox.Location = New System.Drawing.Point(170, 187)
        Me.航空機性能変更整備TextBox.Name = "航空機性能変更整備TextBox"
        Me.航空機性能変更整備TextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更整備TextBox.TabIndex = 172
        '
        '航空機性能変更生産TextBox
        '
        Me.航空機性能変更生産TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更生産TextBox.Location = New System.Drawing.Point(170, 162)
        Me.航空機性能変更生産TextBox.Name = "航空機性能変更生産TextBox"
        Me.航空機性能変更生産TextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更生産TextBox.TabIndex = 171
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(135, 190)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 13)
        Me.Label8.TabIndex = 170
        Me.Label8.Text = "整備"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(135, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(33, 13)
        Me.Label24.TabIndex = 169
        Me.Label24.Text = "生産"
        '
        '航空機性能変更アルミTextBox
        '
        Me.航空機性能変更アルミTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更アルミTextBox.Location = New System.Drawing.Point(77, 187)
        Me.航空機性能変更アルミTextBox.Name = "航空機性能変更アルミTextBox"
        Me.航空機性能変更アルミTextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更アルミTextBox.TabIndex = 168
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage5.Controls.Add(Me.航空機整備ラインGroupBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名0TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備メッセージTextBox)
        Me.TabPage5.Controls.Add(Me.Label34)
        Me.TabPage5.Controls.Add(Me.航空機整備軍CheckBox)
        Me.TabPage5.Controls.Add(Me.航空機整備軍ComboBox)
        Me.TabPage5.Controls.Add(Me.Label36)
        Me.TabPage5.Controls.Add(Me.航空機整備機種CheckBox)
        Me.TabPage5.Controls.Add(Me.航空機整備機種ComboBox)
        Me.TabPage5.Controls.Add(Me.航空機整備インデックスTextBox)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.GroupBox1)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名ComboBox)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.航空機整備アドレスTextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数14TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数13TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数12TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数14TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数11TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数10TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数9TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数13TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数12TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数11TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数10TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数9TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数6TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数5TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数4TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数3TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数2TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数6TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数5TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数4TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数3TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数2TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数1TextBox)
        Me.TabPage5.Controls.Add(Me.ライン15Label)
        Me.TabPage5.Controls.Add(Me.ライン14Label)
        Me.TabPage5.Controls.Add(Me.ライン13Label)
        Me.TabPage5.Controls.Add(Me.ライン12Label)
        Me.TabPage5.Controls.Add(Me.ライン11Label)
        Me.TabPage5.Controls.Add(Me.ライン10Label)
        Me.TabPage5.Controls.Add(Me.ライン9Label)
        Me.TabPage5.Controls.Add(Me.ライン8Label)
        Me.TabPage5.Controls.Add(Me.ライン7Label)
        Me.TabPage5.Controls.Add(Me.ライン6Label)
        Me.TabPage5.Controls.Add(Me.ライン5Label)
        Me.TabPage5.Controls.Add(Me.ライン4Label)
        Me.TabPage5.Controls.Add(Me.ライン3Label)
        Me.TabPage5.Controls.Add(Me.ライン2Label)
        Me.TabPage5.Controls.Add(Me.ライン1Label)
        Me.TabPage5.Controls.Add(Me.ライン0Label)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.航空機整備キャンセルButton)
        Me.TabPage5.Controls.Add(Me.航空機整備決定Button)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数8TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数8TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数7TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数7TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数15TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数15TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数1TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備要整備機数0TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備稼動機数0TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名15TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名14TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名13TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名12TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名11TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名10TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名9TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名8TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名7TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名6TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名5TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名4TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名3TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名2TextBox)
        Me.TabPage5.Controls.Add(Me.航空機整備航空機名1TextBox)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.航空機整備根拠地名ComboBox)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(634, 431)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "航空機整備"
        '
        '航空機整備ラインGroupBox
        '
        Me.航空機整備ラインGroupBox.BackColor = System.Drawing.SystemColors.Control
        Me.航空機整備ラインGroupBox.Controls.Add(Me.整備ライン廃棄Button)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.整備ライン整備完了Button)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label67)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label66)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label65)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label64)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label63)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.Label62)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備5TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備3TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備1TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備4TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備2TextBox)
        Me.航空機整備ラインGroupBox.Controls.Add(Me.航空機整備ライン整備0TextBox)
        Me.航空機整備ラインGroupBox.Location = New System.Drawing.Point(23, 242)
        Me.航空機整備ラインGroupBox.Name = "航空機整備ラインGroupBox"
        Me.航空機整備ラインGroupBox.Size = New System.Drawing.Size(587, 54)
        Me.航空機整備ラインGroupBox.TabIndex = 191
        Me.航空機整備ラインGroupBox.TabStop = False
        Me.航空機整備ラインGroupBox.Text = "整備ライン"
        '
        '整備ライン廃棄Button
        '
        Me.整備ライン廃棄Button.Location = New System.Drawing.Point(90, 25)
        Me.整備ライン廃棄Button.Name = "整備ライン廃棄Button"
        Me.整備ライン廃棄Button.Size = New System.Drawing.Size(65, 23)
        Me.整備ライン廃棄Button.TabIndex = 194
        Me.整備ライン廃棄Button.Text = "廃棄"
        Me.整備ライン廃棄Button.UseVisualStyleBackColor = True
        '
        '整備ライン整備完了Button
        '
        Me.整備ライン整備完了Button.Location = New System.Drawing.Point(18, 25)
        Me.整備ライン整備完了Button.Name = "整備ライン整備完了Button"
        Me.整備ライン整備完了Button.Size = New System.Drawing.Size(65, 23)
        Me.整備ライン整備完了Button.TabIndex = 193
        Me.整備ライン整備完了Button.Text = "整備完了"
        Me.整備ライン整備完了Button.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(520, 15)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(47, 12)
        Me.Label67.TabIndex = 195
        Me.Label67.Text = "フェイズ６"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(455, 15)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(47, 12)
        Me.Label66.TabIndex = 192
        Me.Label66.Text = "フェイズ５"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(390, 15)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(47, 12)
        Me.Label65.TabIndex = 194
        Me.Label65.Text = "フェイズ４"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(325, 15)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(47, 12)
        Me.Label64.TabIndex = 193
        Me.Label64.Text = "フェイズ３"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(260, 15)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(47, 12)
        Me.Label63.TabIndex = 192
        Me.Label63.Text = "フェイズ２"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(195, 15)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(47, 12)
        Me.Label62.TabIndex = 191
        Me.Label62.Text = "フェイズ１"
        '
        '航空機整備ライン整備5TextBox
        '
        Me.航空機整備ライン整備5TextBox.Location = New System.Drawing.Point(515, 29)
        Me.航空機整備ライン整備5TextBox.Name = "航空機整備ライン整備5TextBox"
        Me.航空機整備ライン整備5TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備5TextBox.TabIndex = 190
        '
        '航空機整備ライン整備3TextBox
        '
        Me.航空機整備ライン整備3TextBox.Location = New System.Drawing.Point(385, 29)
        Me.航空機整備ライン整備3TextBox.Name = "航空機整備ライン整備3TextBox"
        Me.航空機整備ライン整備3TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備3TextBox.TabIndex = 189
        '
        '航空機整備ライン整備1TextBox
        '
        Me.航空機整備ライン整備1TextBox.Location = New System.Drawing.Point(255, 29)
        Me.航空機整備ライン整備1TextBox.Name = "航空機整備ライン整備1TextBox"
        Me.航空機整備ライン整備1TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備1TextBox.TabIndex = 188
        '
        '航空機整備ライン整備4TextBox
        '
        Me.航空機整備ライン整備4TextBox.Location = New System.Drawing.Point(450, 29)
        Me.航空機整備ライン整備4TextBox.Name = "航空機整備ライン整備4TextBox"
        Me.航空機整備ライン整備4TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備4TextBox.TabIndex = 187
        '
        '航空機整備ライン整備2TextBox
        '
        Me.航空機整備ライン整備2TextBox.Location = New System.Drawing.Point(320, 29)
        Me.航空機整備ライン整備2TextBox.Name = "航空機整備ライン整備2TextBox"
        Me.航空機整備ライン整備2TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備2TextBox.TabIndex = 186
        '
        '航空機整備ライン整備0TextBox
        '
        Me.航空機整備ライン整備0TextBox.Location = New System.Drawing.Point(190, 29)
        Me.航空機整備ライン整備0TextBox.Name = "航空機整備ライン整備0TextBox"
        Me.航空機整備ライン整備0TextBox.Size = New System.Drawing.Size(60, 19)
        Me.航空機整備ライン整備0TextBox.TabIndex = 185
        '
        '航空機整備航空機名0TextBox
        '
        Me.航空機整備航空機名0TextBox.Location = New System.Drawing.Point(65, 63)
        Me.航空機整備航空機名0TextBox.Name = "航空機整備航空機名0TextBox"
        Me.航空機整備航空機名0TextBox.Size = New System.Drawing.Size(100, 19)
        Me.航空機整備航空機名0TextBox.TabIndex = 184
        Me.航空機整備航空機名0TextBox.Tag = "0"
        '
        '航空機整備メッセージTextBox
        '
        Me.航空機整備メッセージTextBox.Location = New System.Drawing.Point(300, 15)
        Me.航空機整備メッセージTextBox.Name = "航空機整備メッセージTextBox"
        Me.航空機整備メッセージTextBox.Size = New System.Drawing.Size(320, 19)
        Me.航空機整備メッセージTextBox.TabIndex = 183
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(496, 318)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(17, 12)
        Me.Label34.TabIndex = 182
        Me.Label34.Text = "軍"
        '
        '航空機整備軍CheckBox
        '
        Me.航空機整備軍CheckBox.AutoSize = True
        Me.航空機整備軍CheckBox.Location = New System.Drawing.Point(522, 317)
        Me.航空機整備軍CheckBox.Name = "航空機整備軍CheckBox"
        Me.航空機整備軍CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機整備軍CheckBox.TabIndex = 181
        Me.航空機整備軍CheckBox.UseVisualStyleBackColor = True
        '
        '航空機整備軍ComboBox
        '
        Me.航空機整備軍ComboBox.FormattingEnabled = True
        Me.航空機整備軍ComboBox.Location = New System.Drawing.Point(543, 314)
        Me.航空機整備軍ComboBox.Name = "航空機整備軍ComboBox"
        Me.航空機整備軍ComboBox.Size = New System.Drawing.Size(77, 20)
        Me.航空機整備軍ComboBox.TabIndex = 180
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(268, 318)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(29, 12)
        Me.Label36.TabIndex = 179
        Me.Label36.Text = "機種"
        '
        '航空機整備機種CheckBox
        '
        Me.航空機整備機種CheckBox.AutoSize = True
        Me.航空機整備機種CheckBox.Location = New System.Drawing.Point(303, 318)
        Me.航空機整備機種CheckBox.Name = "航空機整備機種CheckBox"
        Me.航空機整備機種CheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機整備機種CheckBox.TabIndex = 178
        Me.航空機整備機種CheckBox.UseVisualStyleBackColor = True
        '
        '航空機整備機種ComboBox
        '
        Me.航空機整備機種ComboBox.FormattingEnabled = True
        Me.航空機整備機種ComboBox.Location = New System.Drawing.Point(324, 314)
        Me.航空機整備機種ComboBox.Name = "航空機整備機種ComboBox"
        Me.航空機整備機種ComboBox.Size = New System.Drawing.Size(160, 20)
        Me.航空機整備機種ComboBox.TabIndex = 177
        '
        '航空機整備インデックスTextBox
        '
        Me.航空機整備インデックスTextBox.Location = New System.Drawing.Point(550, 380)
        Me.航空機整備インデックスTextBox.Name = "航空機整備インデックスTextBox"
        Me.航空機整備インデックスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.航空機整備インデックスTextBox.TabIndex = 176
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(501, 355)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 12)
    End Sub

End Class
