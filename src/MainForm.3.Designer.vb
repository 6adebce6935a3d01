Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        '鉄TextBox
        '
        Me.鉄TextBox.Tag = "資材"
        '
        'ガソリンTextBox
        '
        Me.ガソリンTextBox.Location = New System.Drawing.Point(249, 324)
        Me.ガソリンTextBox.Name = "ガソリンTextBox"
        Me.ガソリンTextBox.Size = New System.Drawing.Size(70, 19)
        Me.ガソリンTextBox.TabIndex = 281
        Me.ガソリンTextBox.Tag = "資材"
        '
        '重油TextBox
        '
        Me.重油TextBox.Location = New System.Drawing.Point(249, 300)
        Me.重油TextBox.Name = "重油TextBox"
        Me.重油TextBox.Size = New System.Drawing.Size(70, 19)
        Me.重油TextBox.TabIndex = 280
        Me.重油TextBox.Tag = "資材"
        '
        '弾薬TextBox
        '
        Me.弾薬TextBox.Location = New System.Drawing.Point(249, 276)
        Me.弾薬TextBox.Name = "弾薬TextBox"
        Me.弾薬TextBox.Size = New System.Drawing.Size(70, 19)
        Me.弾薬TextBox.TabIndex = 279
        Me.弾薬TextBox.Tag = "資材"
        '
        '石炭TextBox
        '
        Me.石炭TextBox.Location = New System.Drawing.Point(249, 252)
        Me.石炭TextBox.Name = "石炭TextBox"
        Me.石炭TextBox.Size = New System.Drawing.Size(70, 19)
        Me.石炭TextBox.TabIndex = 278
        Me.石炭TextBox.Tag = "資材"
        '
        'ボーキサイトTextBox
        '
        Me.ボーキサイトTextBox.Location = New System.Drawing.Point(249, 228)
        Me.ボーキサイトTextBox.Name = "ボーキサイトTextBox"
        Me.ボーキサイトTextBox.Size = New System.Drawing.Size(70, 19)
        Me.ボーキサイトTextBox.TabIndex = 277
        Me.ボーキサイトTextBox.Tag = "資材"
        '
        '鉄鉱石TextBox
        '
        Me.鉄鉱石TextBox.Location = New System.Drawing.Point(249, 204)
        Me.鉄鉱石TextBox.Name = "鉄鉱石TextBox"
        Me.鉄鉱石TextBox.Size = New System.Drawing.Size(70, 19)
        Me.鉄鉱石TextBox.TabIndex = 276
        Me.鉄鉱石TextBox.Tag = "資材"
        '
        '原油TextBox
        '
        Me.原油TextBox.Location = New System.Drawing.Point(249, 180)
        Me.原油TextBox.Name = "原油TextBox"
        Me.原油TextBox.Size = New System.Drawing.Size(70, 19)
        Me.原油TextBox.TabIndex = 275
        Me.原油TextBox.Tag = "資材"
        '
        '食料TextBox
        '
        Me.食料TextBox.Location = New System.Drawing.Point(249, 156)
        Me.食料TextBox.Name = "食料TextBox"
        Me.食料TextBox.Size = New System.Drawing.Size(70, 19)
        Me.食料TextBox.TabIndex = 274
        Me.食料TextBox.Tag = "資材"
        '
        'アルミ
        '
        Me.アルミ.AutoSize = True
        Me.アルミ.Location = New System.Drawing.Point(211, 376)
        Me.アルミ.Name = "アルミ"
        Me.アルミ.Size = New System.Drawing.Size(31, 12)
        Me.アルミ.TabIndex = 325
        Me.アルミ.Text = "アルミ"
        '
        '鉄
        '
        Me.鉄.AutoSize = True
        Me.鉄.Location = New System.Drawing.Point(225, 352)
        Me.鉄.Name = "鉄"
        Me.鉄.Size = New System.Drawing.Size(17, 12)
        Me.鉄.TabIndex = 324
        Me.鉄.Text = "鉄"
        '
        'ガソリン
        '
        Me.ガソリン.AutoSize = True
        Me.ガソリン.Location = New System.Drawing.Point(202, 329)
        Me.ガソリン.Name = "ガソリン"
        Me.ガソリン.Size = New System.Drawing.Size(40, 12)
        Me.ガソリン.TabIndex = 323
        Me.ガソリン.Text = "ガソリン"
        '
        '重油
        '
        Me.重油.AutoSize = True
        Me.重油.Location = New System.Drawing.Point(213, 304)
        Me.重油.Name = "重油"
        Me.重油.Size = New System.Drawing.Size(29, 12)
        Me.重油.TabIndex = 322
        Me.重油.Text = "重油"
        '
        '弾薬
        '
        Me.弾薬.AutoSize = True
        Me.弾薬.Location = New System.Drawing.Point(213, 281)
        Me.弾薬.Name = "弾薬"
        Me.弾薬.Size = New System.Drawing.Size(29, 12)
        Me.弾薬.TabIndex = 321
        Me.弾薬.Text = "弾薬"
        '
        '石炭
        '
        Me.石炭.AutoSize = True
        Me.石炭.Location = New System.Drawing.Point(213, 257)
        Me.石炭.Name = "石炭"
        Me.石炭.Size = New System.Drawing.Size(29, 12)
        Me.石炭.TabIndex = 320
        Me.石炭.Text = "石炭"
        '
        'ボーキサイト
        '
        Me.ボーキサイト.AutoSize = True
        Me.ボーキサイト.Location = New System.Drawing.Point(180, 233)
        Me.ボーキサイト.Name = "ボーキサイト"
        Me.ボーキサイト.Size = New System.Drawing.Size(62, 12)
        Me.ボーキサイト.TabIndex = 319
        Me.ボーキサイト.Text = "ボーキサイト"
        '
        '鉄鉱石
        '
        Me.鉄鉱石.AutoSize = True
        Me.鉄鉱石.Location = New System.Drawing.Point(201, 209)
        Me.鉄鉱石.Name = "鉄鉱石"
        Me.鉄鉱石.Size = New System.Drawing.Size(41, 12)
        Me.鉄鉱石.TabIndex = 318
        Me.鉄鉱石.Text = "鉄鉱石"
        '
        '原油
        '
        Me.原油.AutoSize = True
        Me.原油.Location = New System.Drawing.Point(213, 184)
        Me.原油.Name = "原油"
        Me.原油.Size = New System.Drawing.Size(29, 12)
        Me.原油.TabIndex = 317
        Me.原油.Text = "原油"
        '
        '食料
        '
        Me.食料.AutoSize = True
        Me.食料.Location = New System.Drawing.Point(213, 159)
        Me.食料.Name = "食料"
        Me.食料.Size = New System.Drawing.Size(29, 12)
        Me.食料.TabIndex = 316
        Me.食料.Text = "食料"
        '
        '資材
        '
        Me.資材.AutoSize = True
        Me.資材.Location = New System.Drawing.Point(247, 139)
        Me.資材.Name = "資材"
        Me.資材.Size = New System.Drawing.Size(29, 12)
        Me.資材.TabIndex = 315
        Me.資材.Text = "資材"
        '
        '資源生産TextBox
        '
        Me.資源生産TextBox.Location = New System.Drawing.Point(100, 372)
        Me.資源生産TextBox.Name = "資源生産TextBox"
        Me.資源生産TextBox.Size = New System.Drawing.Size(70, 19)
        Me.資源生産TextBox.TabIndex = 273
        Me.資源生産TextBox.Tag = "生産加工"
        '
        '資源種類TextBox
        '
        Me.資源種類TextBox.Location = New System.Drawing.Point(100, 348)
        Me.資源種類TextBox.Name = "資源種類TextBox"
        Me.資源種類TextBox.Size = New System.Drawing.Size(70, 19)
        Me.資源種類TextBox.TabIndex = 272
        Me.資源種類TextBox.Tag = "生産加工"
        '
        '工場現在能力TextBox
        '
        Me.工場現在能力TextBox.Location = New System.Drawing.Point(100, 324)
        Me.工場現在能力TextBox.Name = "工場現在能力TextBox"
        Me.工場現在能力TextBox.Size = New System.Drawing.Size(70, 19)
        Me.工場現在能力TextBox.TabIndex = 271
        Me.工場現在能力TextBox.Tag = "生産加工"
        '
        '工場最大能力TextBox
        '
        Me.工場最大能力TextBox.Location = New System.Drawing.Point(100, 300)
        Me.工場最大能力TextBox.Name = "工場最大能力TextBox"
        Me.工場最大能力TextBox.Size = New System.Drawing.Size(70, 19)
        Me.工場最大能力TextBox.TabIndex = 270
        Me.工場最大能力TextBox.Tag = "生産加工"
        '
        '工場種類TextBox
        '
        Me.工場種類TextBox.Location = New System.Drawing.Point(100, 276)
        Me.工場種類TextBox.Name = "工場種類TextBox"
        Me.工場種類TextBox.Size = New System.Drawing.Size(70, 19)
        Me.工場種類TextBox.TabIndex = 269
        Me.工場種類TextBox.Tag = "生産加工"
        '
        '資源生産
        '
        Me.資源生産.AutoSize = True
        Me.資源生産.Location = New System.Drawing.Point(40, 376)
        Me.資源生産.Name = "資源生産"
        Me.資源生産.Size = New System.Drawing.Size(53, 12)
        Me.資源生産.TabIndex = 314
        Me.資源生産.Text = "資源生産"
        '
        '資源種類
        '
        Me.資源種類.AutoSize = True
        Me.資源種類.Location = New System.Drawing.Point(40, 353)
        Me.資源種類.Name = "資源種類"
        Me.資源種類.Size = New System.Drawing.Size(53, 12)
        Me.資源種類.TabIndex = 313
        Me.資源種類.Text = "資源種類"
        '
        '対空火力
        '
        Me.対空火力.AutoSize = True
        Me.対空火力.Location = New System.Drawing.Point(16, 329)
        Me.対空火力.Name = "対空火力"
        Me.対空火力.Size = New System.Drawing.Size(77, 12)
        Me.対空火力.TabIndex = 312
        Me.対空火力.Text = "工場現在能力"
        '
        '工場能力
        '
        Me.工場能力.AutoSize = True
        Me.工場能力.Location = New System.Drawing.Point(16, 304)
        Me.工場能力.Name = "工場能力"
        Me.工場能力.Size = New System.Drawing.Size(77, 12)
        Me.工場能力.TabIndex = 311
        Me.工場能力.Text = "工場最大能力"
        '
        '工場種類
        '
        Me.工場種類.AutoSize = True
        Me.工場種類.Location = New System.Drawing.Point(40, 279)
        Me.工場種類.Name = "工場種類"
        Me.工場種類.Size = New System.Drawing.Size(53, 12)
        Me.工場種類.TabIndex = 310
        Me.工場種類.Text = "工場種類"
        '
        '生産加工
        '
        Me.生産加工.AutoSize = True
        Me.生産加工.Location = New System.Drawing.Point(67, 258)
        Me.生産加工.Name = "生産加工"
        Me.生産加工.Size = New System.Drawing.Size(61, 12)
        Me.生産加工.TabIndex = 309
        Me.生産加工.Text = "生産、加工"
        '
        '防御施設TextBox
        '
        Me.防御施設TextBox.Location = New System.Drawing.Point(100, 228)
        Me.防御施設TextBox.Name = "防御施設TextBox"
        Me.防御施設TextBox.Size = New System.Drawing.Size(70, 19)
        Me.防御施設TextBox.TabIndex = 268
        Me.防御施設TextBox.Tag = "根拠地"
        '
        '泊地TextBox
        '
        Me.泊地TextBox.Location = New System.Drawing.Point(100, 204)
        Me.泊地TextBox.Name = "泊地TextBox"
        Me.泊地TextBox.Size = New System.Drawing.Size(70, 19)
        Me.泊地TextBox.TabIndex = 267
        Me.泊地TextBox.Tag = "根拠地"
        '
        '平地TextBox
        '
        Me.平地TextBox.Location = New System.Drawing.Point(100, 180)
        Me.平地TextBox.Name = "平地TextBox"
        Me.平地TextBox.Size = New System.Drawing.Size(70, 19)
        Me.平地TextBox.TabIndex = 266
        Me.平地TextBox.Tag = "根拠地"
        '
        '飛行場TextBox
        '
        Me.飛行場TextBox.Location = New System.Drawing.Point(100, 156)
        Me.飛行場TextBox.Name = "飛行場TextBox"
        Me.飛行場TextBox.Size = New System.Drawing.Size(70, 19)
        Me.飛行場TextBox.TabIndex = 265
        Me.飛行場TextBox.Tag = "根拠地"
        '
        '防御施設
        '
        Me.防御施設.AutoSize = True
        Me.防御施設.Location = New System.Drawing.Point(40, 232)
        Me.防御施設.Name = "防御施設"
        Me.防御施設.Size = New System.Drawing.Size(53, 12)
        Me.防御施設.TabIndex = 308
        Me.防御施設.Text = "防御施設"
        '
        '泊地
        '
        Me.泊地.AutoSize = True
        Me.泊地.Location = New System.Drawing.Point(64, 208)
        Me.泊地.Name = "泊地"
        Me.泊地.Size = New System.Drawing.Size(29, 12)
        Me.泊地.TabIndex = 307
        Me.泊地.Text = "泊地"
        '
        '平地
        '
        Me.平地.AutoSize = True
        Me.平地.Location = New System.Drawing.Point(64, 184)
        Me.平地.Name = "平地"
        Me.平地.Size = New System.Drawing.Size(29, 12)
        Me.平地.TabIndex = 306
        Me.平地.Text = "平地"
        '
        '飛行場
        '
        Me.飛行場.AutoSize = True
        Me.飛行場.Location = New System.Drawing.Point(52, 160)
        Me.飛行場.Name = "飛行場"
        Me.飛行場.Size = New System.Drawing.Size(41, 12)
        Me.飛行場.TabIndex = 305
        Me.飛行場.Text = "飛行場"
        '
        '支配国識別フィルターCheckBox
        '
        Me.支配国識別フィルターCheckBox.AutoSize = True
        Me.支配国識別フィルターCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.支配国識別フィルターCheckBox.Location = New System.Drawing.Point(287, 80)
        Me.支配国識別フィルターCheckBox.Name = "支配国識別フィルターCheckBox"
        Me.支配国識別フィルターCheckBox.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.支配国識別フィルターCheckBox.Size = New System.Drawing.Size(127, 16)
        Me.支配国識別フィルターCheckBox.TabIndex = 264
        Me.支配国識別フィルターCheckBox.Text = "支配国識別フィルター"
        Me.支配国識別フィルターCheckBox.UseVisualStyleBackColor = True
        '
        '支配国名ComboBox
        '
        Me.支配国名ComboBox.FormattingEnabled = True
        Me.支配国名ComboBox.Location = New System.Drawing.Point(345, 102)
        Me.支配国名ComboBox.Name = "支配国名ComboBox"
        Me.支配国名ComboBox.Size = New System.Drawing.Size(70, 20)
        Me.支配国名ComboBox.TabIndex = 263
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(285, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 304
        Me.Label3.Text = "支配国名"
        '
        '根拠地整備アドレスTextBox
        '
        Me.根拠地整備アドレスTextBox.BackColor = System.Drawing.Color.White
        Me.根拠地整備アドレスTextBox.Location = New System.Drawing.Point(505, 80)
        Me.根拠地整備アドレスTextBox.Name = "根拠地整備アドレスTextBox"
        Me.根拠地整備アドレスTextBox.Size = New System.Drawing.Size(100, 19)
        Me.根拠地整備アドレスTextBox.TabIndex = 298
        Me.根拠地整備アドレスTextBox.Tag = "デバッグ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(460, 85)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 303
        Me.Label1.Text = "アドレス"
        '
        '根拠地整備データバイト数TextBox
        '
        Me.根拠地整備データバイト数TextBox.BackColor = System.Drawing.Color.White
        Me.根拠地整備データバイト数TextBox.Location = New System.Drawing.Point(505, 56)
        Me.根拠地整備データバイト数TextBox.Name = "根拠地整備データバイト数TextBox"
        Me.根拠地整備データバイト数TextBox.Size = New System.Drawing.Size(100, 19)
        Me.根拠地整備データバイト数TextBox.TabIndex = 297
        Me.根拠地整備データバイト数TextBox.Tag = "デバッグ"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(430, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 12)
        Me.Label4.TabIndex = 302
        Me.Label4.Text = "データバイト数"
        '
        '根拠地ComboBox
        '
        Me.根拠地ComboBox.Cursor = System.Windows.Forms.Cursors.Default
        Me.根拠地ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.根拠地ComboBox.FormattingEnabled = True
        Me.根拠地ComboBox.Location = New System.Drawing.Point(83, 102)
        Me.根拠地ComboBox.Name = "根拠地ComboBox"
        Me.根拠地ComboBox.Size = New System.Drawing.Size(180, 24)
        Me.根拠地ComboBox.TabIndex = 262
        '
        '根拠地
        '
        Me.根拠地.AutoSize = True
        Me.根拠地.Location = New System.Drawing.Point(24, 107)
        Me.根拠地.Name = "根拠地"
        Me.根拠地.Size = New System.Drawing.Size(53, 12)
        Me.根拠地.TabIndex = 301
        Me.根拠地.Text = "根拠地名"
        '
        'シナリオ名Box
        '
        Me.シナリオ名Box.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.シナリオ名Box.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.シナリオ名Box.Location = New System.Drawing.Point(83, 72)
        Me.シナリオ名Box.Name = "シナリオ名Box"
        Me.シナリオ名Box.Size = New System.Drawing.Size(180, 22)
        Me.シナリオ名Box.TabIndex = 261
        Me.シナリオ名Box.Tag = "デバッグ"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(24, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 300
        Me.Label2.Text = "シナリオ名"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(634, 431)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "天候選択"
        '
        '日本磁気魚雷TextBox
        '
        Me.日本磁気魚雷TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本磁気魚雷TextBox.Location = New System.Drawing.Point(225, 53)
        Me.日本磁気魚雷TextBox.Name = "日本磁気魚雷TextBox"
        Me.日本磁気魚雷TextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本磁気魚雷TextBox.TabIndex = 80
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(115, 88)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(71, 15)
        Me.Label59.TabIndex = 79
        Me.Label59.Text = "ＶＴヒューズ"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(115, 58)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(67, 15)
        Me.Label60.TabIndex = 78
        Me.Label60.Text = "磁気魚雷"
        '
        '科学技術開発メッセージTextBox
        '
        Me.科学技術開発メッセージTextBox.Location = New System.Drawing.Point(225, 300)
        Me.科学技術開発メッセージTextBox.Name = "科学技術開発メッセージTextBox"
        Me.科学技術開発メッセージTextBox.Size = New System.Drawing.Size(260, 19)
        Me.科学技術開発メッセージTextBox.TabIndex = 131
        '
        '核兵器技術ポイントTextBox
        '
        Me.核兵器技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.核兵器技術ポイントTextBox.Location = New System.Drawing.Point(190, 233)
        Me.核兵器技術ポイントTextBox.Name = "核兵器技術ポイントTextBox"
        Me.核兵器技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.核兵器技術ポイントTextBox.TabIndex = 130
        '
        'ソナー技術ポイントTextBox
        '
        Me.ソナー技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ソナー技術ポイントTextBox.Location = New System.Drawing.Point(190, 203)
        Me.ソナー技術ポイントTextBox.Name = "ソナー技術ポイントTextBox"
        Me.ソナー技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.ソナー技術ポイントTextBox.TabIndex = 129
        '
        'シュノーケル技術ポイントTextBox
        '
        Me.シュノーケル技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.シュノーケル技術ポイントTextBox.Location = New System.Drawing.Point(190, 173)
        Me.シュノーケル技術ポイントTextBox.Name = "シュノーケル技術ポイントTextBox"
        Me.シュノーケル技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.シュノーケル技術ポイントTextBox.TabIndex = 128
        '
        '液化石炭技術ポイントTextBox
        '
        Me.液化石炭技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.液化石炭技術ポイントTextBox.Location = New System.Drawing.Point(190, 143)
        Me.液化石炭技術ポイントTextBox.Name = "液化石炭技術ポイントTextBox"
        Me.液化石炭技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.液化石炭技術ポイントTextBox.TabIndex = 127
        '
        'レーダー技術ポイントTextBox
        '
        Me.レーダー技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.レーダー技術ポイントTextBox.Location = New System.Drawing.Point(190, 113)
        Me.レーダー技術ポイントTextBox.Name = "レーダー技術ポイントTextBox"
        Me.レーダー技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.レーダー技術ポイントTextBox.TabIndex = 126
        '
        'ＶＴヒューズ技術ポイントTextBox
        '
        Me.ＶＴヒューズ技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ＶＴヒューズ技術ポイントTextBox.Location = New System.Drawing.Point(190, 83)
        Me.ＶＴヒューズ技術ポイントTextBox.Name = "ＶＴヒューズ技術ポイントTextBox"
        Me.ＶＴヒューズ技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.ＶＴヒューズ技術ポイントTextBox.TabIndex = 125
        '
        '磁気魚雷技術ポイントTextBox
        '
        Me.磁気魚雷技術ポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.磁気魚雷技術ポイントTextBox.Location = New System.Drawing.Point(190, 53)
        Me.磁気魚雷技術ポイントTextBox.Name = "磁気魚雷技術ポイントTextBox"
        Me.磁気魚雷技術ポイントTextBox.Size = New System.Drawing.Size(16, 23)
        Me.磁気魚雷技術ポイントTextBox.TabIndex = 124
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(125, 333)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(52, 15)
        Me.Label47.TabIndex = 123
        Me.Label47.Text = "設定値"
        '
        '設定値TextBox
        '
        Me.設定値TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.設定値TextBox.Location = New System.Drawing.Point(182, 330)
        Me.設定値TextBox.Name = "設定値TextBox"
        Me.設定値TextBox.Size = New System.Drawing.Size(28, 20)
        Me.設定値TextBox.TabIndex = 122
        '
        '残りポイントTextBox
        '
        Me.残りポイントTextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.残りポイントTextBox.Location = New System.Drawing.Point(182, 301)
        Me.残りポイントTextBox.Name = "残りポイントTextBox"
        Me.残りポイントTextBox.Size = New System.Drawing.Size(28, 20)
        Me.残りポイントTextBox.TabIndex = 114
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(175, 31)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(41, 12)
        Me.Label48.TabIndex = 113
        Me.Label48.Text = "ポイント"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(178, 13)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 12)
        Me.Label49.TabIndex = 112
        Me.Label49.Text = "技術"
        '
        '科学技術開発キャンセルButton
        '
        Me.科学技術開発キャンセルButton.Location = New System.Drawing.Point(410, 372)
        Me.科学技術開発キャンセルButton.Name = "科学技術開発キャンセルButton"
        Me.科学技術開発キャンセルButton.Size = New System.Drawing.Size(75, 30)
        Me.科学技術開発キャンセルButton.TabIndex = 111
        Me.科学技術開発キャンセルButton.Text = "キャンセル"
        Me.科学技術開発キャンセルButton.UseVisualStyleBackColor = True
        '
        '科学技術開発決定Button
        '
        Me.科学技術開発決定Button.Location = New System.Drawing.Point(297, 372)
        Me.科学技術開発決定Button.Name = "科学技術開発決定Button"
        Me.科学技術開発決定Button.Size = New System.Drawing.Size(75, 30)
        Me.科学技術開発決定Button.TabIndex = 110
        Me.科学技術開発決定Button.Text = "決定"
        Me.科学技術開発決定Button.UseVisualStyleBackColor = True
        '
        '技術差核兵器TextBox
        '
        Me.技術差核兵器TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差核兵器TextBox.Location = New System.Drawing.Point(415, 233)
        Me.技術差核兵器TextBox.Name = "技術差核兵器TextBox"
        Me.技術差核兵器TextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差核兵器TextBox.TabIndex = 109
        '
        '技術差ソナーTextBox
        '
        Me.技術差ソナーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差ソナーTextBox.Location = New System.Drawing.Point(415, 203)
        Me.技術差ソナーTextBox.Name = "技術差ソナーTextBox"
        Me.技術差ソナーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差ソナーTextBox.TabIndex = 108
        '
        '技術差シュノーケルTextBox
        '
        Me.技術差シュノーケルTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差シュノーケルTextBox.Location = New System.Drawing.Point(415, 173)
        Me.技術差シュノーケルTextBox.Name = "技術差シュノーケルTextBox"
        Me.技術差シュノーケルTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差シュノーケルTextBox.TabIndex = 107
        '
        '航空機性能変更鉄TextBox
        '
        Me.航空機性能変更鉄TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更鉄TextBox.Location = New System.Drawing.Point(77, 162)
        Me.航空機性能変更鉄TextBox.Name = "航空機性能変更鉄TextBox"
        Me.航空機性能変更鉄TextBox.Size = New System.Drawing.Size(43, 20)
        Me.航空機性能変更鉄TextBox.TabIndex = 167
        '
        '航空機性能変更速度TextBox
        '
        Me.航空機性能変更速度TextBox.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更速度TextBox.Location = New System.Drawing.Point(523, 247)
        Me.航空機性能変更速度TextBox.Name = "航空機性能変更速度TextBox"
        Me.航空機性能変更速度TextBox.Size = New System.Drawing.Size(75, 19)
        Me.航空機性能変更速度TextBox.TabIndex = 166
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(39, 190)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(36, 13)
        Me.Label25.TabIndex = 165
        Me.Label25.Text = "アルミ"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(51, 165)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 13)
        Me.Label26.TabIndex = 164
        Me.Label26.Text = "鉄"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(488, 250)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(33, 13)
        Me.Label27.TabIndex = 163
        Me.Label27.Text = "速度"
        '
        '航空機性能変更機種フィルターCheckBox
        '
        Me.航空機性能変更機種フィルターCheckBox.AutoSize = True
        Me.航空機性能変更機種フィルターCheckBox.Location = New System.Drawing.Point(56, 53)
        Me.航空機性能変更機種フィルターCheckBox.Name = "航空機性能変更機種フィルターCheckBox"
        Me.航空機性能変更機種フィルターCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機性能変更機種フィルターCheckBox.TabIndex = 162
        Me.航空機性能変更機種フィルターCheckBox.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(17, 52)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(33, 13)
        Me.Label28.TabIndex = 160
        Me.Label28.Text = "機種"
        '
        '技術差液化石炭TextBox
        '
        Me.技術差液化石炭TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差液化石炭TextBox.Location = New System.Drawing.Point(415, 143)
        Me.技術差液化石炭TextBox.Name = "技術差液化石炭TextBox"
        Me.技術差液化石炭TextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差液化石炭TextBox.TabIndex = 106
        '
        '技術差レーダーTextBox
        '
        Me.技術差レーダーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差レーダーTextBox.Location = New System.Drawing.Point(415, 113)
        Me.技術差レーダーTextBox.Name = "技術差レーダーTextBox"
        Me.技術差レーダーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差レーダーTextBox.TabIndex = 105
        '
        '技術差ＶＴヒューズTextBox
        '
        Me.技術差ＶＴヒューズTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差ＶＴヒューズTextBox.Location = New System.Drawing.Point(415, 83)
        Me.技術差ＶＴヒューズTextBox.Name = "技術差ＶＴヒューズTextBox"
        Me.技術差ＶＴヒューズTextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差ＶＴヒューズTextBox.TabIndex = 104
        '
        '技術差磁気魚雷TextBox
        '
        Me.技術差磁気魚雷TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.技術差磁気魚雷TextBox.Location = New System.Drawing.Point(415, 53)
        Me.技術差磁気魚雷TextBox.Name = "技術差磁気魚雷TextBox"
        Me.技術差磁気魚雷TextBox.Size = New System.Drawing.Size(70, 23)
        Me.技術差磁気魚雷TextBox.TabIndex = 103
        '
        'アメリカ核兵器TextBox
        '
        Me.アメリカ核兵器TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカ核兵器TextBox.Location = New System.Drawing.Point(320, 233)
        Me.アメリカ核兵器TextBox.Name = "アメリカ核兵器TextBox"
        Me.アメリカ核兵器TextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカ核兵器TextBox.TabIndex = 102
        '
        'アメリカソナーTextBox
        '
        Me.アメリカソナーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカソナーTextBox.Location = New System.Drawing.Point(320, 203)
        Me.アメリカソナーTextBox.Name = "アメリカソナーTextBox"
        Me.アメリカソナーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカソナーTextBox.TabIndex = 101
        '
        'アメリカシュノーケルTextBox
        '
        Me.アメリカシュノーケルTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカシュノーケルTextBox.Location = New System.Drawing.Point(320, 173)
        Me.アメリカシュノーケルTextBox.Name = "アメリカシュノーケルTextBox"
        Me.アメリカシュノーケルTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカシュノーケルTextBox.TabIndex = 100
        '
        'アメリカ液化石炭TextBox
        '
        Me.アメリカ液化石炭TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカ液化石炭TextBox.Location = New System.Drawing.Point(320, 143)
        Me.アメリカ液化石炭TextBox.Name = "アメリカ液化石炭TextBox"
        Me.アメリカ液化石炭TextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカ液化石炭TextBox.TabIndex = 99
        '
        'アメリカレーダーTextBox
        '
        Me.アメリカレーダーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカレーダーTextBox.Location = New System.Drawing.Point(320, 113)
        Me.アメリカレーダーTextBox.Name = "アメリカレーダーTextBox"
        Me.アメリカレーダーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカレーダーTextBox.TabIndex = 98
        '
        'アメリカＶＴヒューズTextBox
        '
        Me.アメリカＶＴヒューズTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカＶＴヒューズTextBox.Location = New System.Drawing.Point(320, 83)
        Me.アメリカＶＴヒューズTextBox.Name = "アメリカＶＴヒューズTextBox"
        Me.アメリカＶＴヒューズTextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカＶＴヒューズTextBox.TabIndex = 97
        '
        'アメリカ磁気魚雷TextBox
        '
        Me.アメリカ磁気魚雷TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.アメリカ磁気魚雷TextBox.Location = New System.Drawing.Point(320, 53)
        Me.アメリカ磁気魚雷TextBox.Name = "アメリカ磁気魚雷TextBox"
        Me.アメリカ磁気魚雷TextBox.Size = New System.Drawing.Size(70, 23)
        Me.アメリカ磁気魚雷TextBox.TabIndex = 96
        '
        '日本核兵器TextBox
        '
        Me.日本核兵器TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本核兵器TextBox.Location = New System.Drawing.Point(225, 233)
        Me.日本核兵器TextBox.Name = "日本核兵器TextBox"
        Me.日本核兵器TextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本核兵器TextBox.TabIndex = 95
        '
        '日本ソナーTextBox
        '
        Me.日本ソナーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本ソナーTextBox.Location = New System.Drawing.Point(225, 203)
        Me.日本ソナーTextBox.Name = "日本ソナーTextBox"
        Me.日本ソナーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本ソナーTextBox.TabIndex = 94
        '
        '日本シュノーケルTextBox
        '
        Me.日本シュノーケルTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本シュノーケルTextBox.Location = New System.Drawing.Point(225, 173)
        Me.日本シュノーケルTextBox.Name = "日本シュノーケルTextBox"
        Me.日本シュノーケルTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本シュノーケルTextBox.TabIndex = 93
        '
        '日本液化石炭TextBox
        '
        Me.日本液化石炭TextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本液化石炭TextBox.Location = New System.Drawing.Point(225, 143)
        Me.日本液化石炭TextBox.Name = "日本液化石炭TextBox"
        Me.日本液化石炭TextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本液化石炭TextBox.TabIndex = 92
        '
        '日本レーダーTextBox
        '
        Me.日本レーダーTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本レーダーTextBox.Location = New System.Drawing.Point(225, 113)
        Me.日本レーダーTextBox.Name = "日本レーダーTextBox"
        Me.日本レーダーTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本レーダーTextBox.TabIndex = 91
        '
        '日本ＶＴヒューズTextBox
        '
        Me.日本ＶＴヒューズTextBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.日本ＶＴヒューズTextBox.Location = New System.Drawing.Point(225, 83)
        Me.日本ＶＴヒューズTextBox.Name = "日本ＶＴヒューズTextBox"
        Me.日本ＶＴヒューズTextBox.Size = New System.Drawing.Size(70, 23)
        Me.日本ＶＴヒューズTextBox.TabIndex = 90
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage3.Controls.Add(Me.Label71)
        Me.TabPage3.Controls.Add(Me.科学技術設定値アドレスTextBox)
        Me.TabPage3.Controls.Add(Me.科学技術米国アドレスTextBox)
        Me.TabPage3.Controls.Add(Me.Label70)
        Me.TabPage3.Controls.Add(Me.科学技術日本アドレスTextBox)
        Me.TabPage3.Controls.Add(Me.科学技術ポイントアドレスTextBox)
        Me.TabPage3.Controls.Add(Me.科学技術開発メッセージTextBox)
        Me.TabPage3.Controls.Add(Me.核兵器技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.ソナー技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.シュノーケル技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.液化石炭技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.レーダー技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.ＶＴヒューズ技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.磁気魚雷技術ポイントTextBox)
        Me.TabPage3.Controls.Add(Me.Label47)
        Me.TabPage3.Controls.Add(Me.設定値TextBox)
        Me.TabPage3.Controls.Add(Me.残りポイントTextBox)
        Me.TabPage3.Controls.Add(Me.Label48)
        Me.TabPage3.Controls.Add(Me.Label49)
        Me.TabPage3.Controls.Add(Me.科学技術開発キャンセルButton)
        Me.TabPage3.Controls.Add(Me.科学技術開発決定Button)
        Me.TabPage3.Controls.Add(Me.技術差核兵器TextBox)
        Me.TabPage3.Controls.Add(Me.技術差ソナーTextBox)
        Me.TabPage3.Controls.Add(Me.技術差シュノーケルTextBox)
        Me.TabPage3.Controls.Add(Me.技術差液化石炭TextBox)
        Me.TabPage3.Controls.Add(Me.技術差レーダーTextBox)
        Me.TabPage3.Controls.Add(Me.技術差ＶＴヒューズTextBox)
        Me.TabPage3.Controls.Add(Me.技術差磁気魚雷TextBox)
        Me.TabPage3.Controls.Add(Me.アメリカ核兵器TextBox)
        Me.TabPage3.Controls.Add(Me.アメリカソナーTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカシュノーケルTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカ液化石炭TextBox)
        Me.TabPage3.Controls.Add(Me.アメリカレーダーTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカＶＴヒューズTextBox)
        Me.TabPage3.Controls.Add(Me.アメリカ磁気魚雷TextBox)
        Me.TabPage3.Controls.Add(Me.日本核兵器TextBox)
        Me.TabPage3.Controls.Add(Me.日本ソナーTextBox)
        Me.TabPage3.Controls.Add(Me.日本シュノーケルTextBox)
        Me.TabPage3.Controls.Add(Me.日本液化石炭TextBox)
        Me.TabPage3.Controls.Add(Me.日本レーダーTextBox)
        Me.TabPage3.Controls.Add(Me.日本ＶＴヒューズTextBox)
        Me.TabPage3.Controls.Add(Me.Label50)
        Me.TabPage3.Controls.Add(Me.Label51)
        Me.TabPage3.Controls.Add(Me.Label52)
        Me.TabPage3.Controls.Add(Me.Label53)
        Me.TabPage3.Controls.Add(Me.Label54)
        Me.TabPage3.Controls.Add(Me.Label55)
        Me.TabPage3.Controls.Add(Me.Label56)
        Me.TabPage3.Controls.Add(Me.Label57)
        Me.TabPage3.Controls.Add(Me.Label58)
        Me.TabPage3.Controls.Add(Me.日本磁気魚雷TextBox)
        Me.TabPage3.Controls.Add(Me.Label59)
        Me.TabPage3.Controls.Add(Me.Label60)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(634, 431)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "科学技術開発"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(216, 334)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(41, 12)
        Me.Label71.TabIndex = 137
        Me.Label71.Text = "アドレス"
        '
        '科学技術設定値アドレスTextBox
        '
        Me.科学技術設定値アドレスTextBox.Location = New System.Drawing.Point(263, 330)
        Me.科学技術設定値アドレスTextBox.Name = "科学技術設定値アドレスTextBox"
        Me.科学技術設定値アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術設定値アドレスTextBox.TabIndex = 136
        '
        '科学技術米国アドレスTextBox
        '
        Me.科学技術米国アドレスTextBox.Location = New System.Drawing.Point(320, 265)
        Me.科学技術米国アドレスTextBox.Name = "科学技術米国アドレスTextBox"
        Me.科学技術米国アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術米国アドレスTextBox.TabIndex = 135
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(96, 269)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(41, 12)
        Me.Label70.TabIndex = 134
        Me.Label70.Text = "アドレス"
        '
        '科学技術日本アドレスTextBox
        '
        Me.科学技術日本アドレスTextBox.Location = New System.Drawing.Point(225, 265)
        Me.科学技術日本アドレスTextBox.Name = "科学技術日本アドレスTextBox"
        Me.科学技術日本アドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術日本アドレスTextBox.TabIndex = 133
        '
        '科学技術ポイントアドレスTextBox
        '
        Me.科学技術ポイントアドレスTextBox.Location = New System.Drawing.Point(140, 265)
        Me.科学技術ポイントアドレスTextBox.Name = "科学技術ポイントアドレスTextBox"
        Me.科学技術ポイントアドレスTextBox.Size = New System.Drawing.Size(70, 19)
        Me.科学技術ポイントアドレスTextBox.TabIndex = 132
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(425, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(52, 15)
        Me.Label50.TabIndex = 89
        Me.Label50.Text = "技術差"
        '
        '航空機性能変更軍フィルターCheckBox
        '
        Me.航空機性能変更軍フィルターCheckBox.AutoSize = True
        Me.航空機性能変更軍フィルターCheckBox.Location = New System.Drawing.Point(56, 80)
        Me.航空機性能変更軍フィルターCheckBox.Name = "航空機性能変更軍フィルターCheckBox"
        Me.航空機性能変更軍フィルターCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.航空機性能変更軍フィルターCheckBox.TabIndex = 159
        Me.航空機性能変更軍フィルターCheckBox.UseVisualStyleBackColor = True
        '
        '航空機性能変更軍ComboBox
        '
        Me.航空機性能変更軍ComboBox.FormattingEnabled = True
        Me.航空機性能変更軍ComboBox.Location = New System.Drawing.Point(77, 76)
        Me.航空機性能変更軍ComboBox.Name = "航空機性能変更軍ComboBox"
        Me.航空機性能変更軍ComboBox.Size = New System.Drawing.Size(75, 20)
        Me.航空機性能変更軍ComboBox.TabIndex = 158
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(24, 80)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(20, 13)
        Me.Label29.TabIndex = 157
        Me.Label29.Text = "軍"
        '
        '航空機性能変更航空機名称ComboBox
        '
        Me.航空機性能変更航空機名称ComboBox.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機性能変更航空機名称ComboBox.FormattingEnabled = True
        Me.航空機性能変更航空機名称ComboBox.Location = New System.Drawing.Point(77, 19)
        Me.航空機性能変更航空機名称ComboBox.Name = "航空機性能変更航空機名称ComboBox"
        Me.航空機性能変更航空機名称ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.航空機性能変更航空機名称ComboBox.TabIndex = 156
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(11, 25)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(59, 13)
        Me.Label30.TabIndex = 155
        Me.Label30.Text = "航空機名"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 484)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(642, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 5
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(642, 456)
        Me.TabControl1.TabIndex = 4
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage4.Controls.Add(Me.航空機性能変更設計TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更PictureBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更メッセージTextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更機種ComboBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更キャンセルButton)
        Me.TabPage4.Controls.Add(Me.航空機性能変更ＯＫButton)
        Me.TabPage4.Controls.Add(Me.航空機性能変更攻爆TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更防戦TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更防爆TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更攻戦TextBox)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.Label17)
        Me.TabPage4.Controls.Add(Me.Label16)
        Me.TabPage4.Controls.Add(Me.Label15)
        Me.TabPage4.Controls.Add(Me.哨戒高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.哨戒航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒命中TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒弾数TextBox)
        Me.TabPage4.Controls.Add(Me.哨戒爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更哨戒Label)
        Me.TabPage4.Controls.Add(Me.装備２高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.装備２ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.装備２航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.装備２命中TextBox)
        Me.TabPage4.Controls.Add(Me.装備２弾数TextBox)
        Me.TabPage4.Controls.Add(Me.装備２爆弾TextBox)
        Me.TabPage4.Controls.Add(Me.航空機性能変更装備２Label)
        Me.TabPage4.Controls.Add(Me.装備１高々度性能TextBox)
        Me.TabPage4.Controls.Add(Me.装備１ガソリンTextBox)
        Me.TabPage4.Controls.Add(Me.装備１航続距離TextBox)
        Me.TabPage4.Controls.Add(Me.装備１命中TextBox)
        Me.TabPage4.Controls.Add(Me.装備１弾数TextBox)
    End Sub

End Class
