Partial Public Class MainForm
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(23, 46)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 12)
        Me.Label32.TabIndex = 331
        Me.Label32.Text = "生産予定数"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(13, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 12)
        Me.Label11.TabIndex = 329
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(11, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 328
        Me.Label10.Text = "全機"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(11, 90)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 12)
        Me.Label9.TabIndex = 327
        Me.Label9.Text = "１機"
        '
        '航空機生産TextBox8
        '
        Me.航空機生産TextBox8.Location = New System.Drawing.Point(148, 110)
        Me.航空機生産TextBox8.Name = "航空機生産TextBox8"
        Me.航空機生産TextBox8.Size = New System.Drawing.Size(40, 19)
        Me.航空機生産TextBox8.TabIndex = 326
        '
        '航空機生産TextBox6
        '
        Me.航空機生産TextBox6.Location = New System.Drawing.Point(95, 110)
        Me.航空機生産TextBox6.Name = "航空機生産TextBox6"
        Me.航空機生産TextBox6.Size = New System.Drawing.Size(40, 19)
        Me.航空機生産TextBox6.TabIndex = 195
        '
        '航空機生産TextBox4
        '
        Me.航空機生産TextBox4.Location = New System.Drawing.Point(42, 110)
        Me.航空機生産TextBox4.Name = "航空機生産TextBox4"
        Me.航空機生産TextBox4.Size = New System.Drawing.Size(40, 19)
        Me.航空機生産TextBox4.TabIndex = 194
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(150, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 12)
        Me.Label12.TabIndex = 193
        Me.Label12.Text = "アルミ"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(105, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(17, 12)
        Me.Label13.TabIndex = 192
        Me.Label13.Text = "鉄"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(47, 71)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 191
        Me.Label14.Text = "生産"
        '
        '航空機生産TextBox5
        '
        Me.航空機生産TextBox5.Location = New System.Drawing.Point(95, 85)
        Me.航空機生産TextBox5.Name = "航空機生産TextBox5"
        Me.航空機生産TextBox5.Size = New System.Drawing.Size(40, 19)
        Me.航空機生産TextBox5.TabIndex = 188
        '
        '航空機生産TextBox7
        '
        Me.航空機生産TextBox7.Location = New System.Drawing.Point(148, 85)
        Me.航空機生産TextBox7.Name = "航空機生産TextBox7"
        Me.航空機生産TextBox7.Size = New System.Drawing.Size(40, 19)
        Me.航空機生産TextBox7.TabIndex = 186
        '
        '航空機生産TextBox3
        '
        Me.航空機生産TextBox3.Location = New System.Drawing.Point(42, 85)
        Me.航空機生産TextBox3.Name = "航空機生産TextBox3"
        Me.航空機生産TextBox3.Size = New System.Drawing.Size(40, 19)
        Me.航空機生産TextBox3.TabIndex = 185
        '
        '航空機生産Line0Box2
        '
        Me.航空機生産Line0Box2.Location = New System.Drawing.Point(220, 68)
        Me.航空機生産Line0Box2.Name = "航空機生産Line0Box2"
        Me.航空機生産Line0Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line0Box2.TabIndex = 279
        Me.航空機生産Line0Box2.Tag = "0"
        '
        '航空機生産TextBox17
        '
        Me.航空機生産TextBox17.Location = New System.Drawing.Point(423, 354)
        Me.航空機生産TextBox17.Name = "航空機生産TextBox17"
        Me.航空機生産TextBox17.Size = New System.Drawing.Size(197, 19)
        Me.航空機生産TextBox17.TabIndex = 278
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(262, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(41, 12)
        Me.Label33.TabIndex = 270
        Me.Label33.Text = "アドレス"
        '
        '航空機生産TextBox16
        '
        Me.航空機生産TextBox16.Location = New System.Drawing.Point(313, 18)
        Me.航空機生産TextBox16.Name = "航空機生産TextBox16"
        Me.航空機生産TextBox16.Size = New System.Drawing.Size(61, 19)
        Me.航空機生産TextBox16.TabIndex = 265
        '
        '航空機生産Line14Box4
        '
        Me.航空機生産Line14Box4.Location = New System.Drawing.Point(352, 376)
        Me.航空機生産Line14Box4.Name = "航空機生産Line14Box4"
        Me.航空機生産Line14Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line14Box4.TabIndex = 264
        Me.航空機生産Line14Box4.Tag = "14"
        '
        '航空機生産Line13Box4
        '
        Me.航空機生産Line13Box4.Location = New System.Drawing.Point(352, 354)
        Me.航空機生産Line13Box4.Name = "航空機生産Line13Box4"
        Me.航空機生産Line13Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line13Box4.TabIndex = 263
        Me.航空機生産Line13Box4.Tag = "13"
        '
        '航空機生産Line12Box4
        '
        Me.航空機生産Line12Box4.Location = New System.Drawing.Point(352, 332)
        Me.航空機生産Line12Box4.Name = "航空機生産Line12Box4"
        Me.航空機生産Line12Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line12Box4.TabIndex = 262
        Me.航空機生産Line12Box4.Tag = "12"
        '
        '航空機生産Line14Box3
        '
        Me.航空機生産Line14Box3.Location = New System.Drawing.Point(282, 376)
        Me.航空機生産Line14Box3.Name = "航空機生産Line14Box3"
        Me.航空機生産Line14Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line14Box3.TabIndex = 261
        Me.航空機生産Line14Box3.Tag = "14"
        '
        '航空機生産Line11Box4
        '
        Me.航空機生産Line11Box4.Location = New System.Drawing.Point(352, 310)
        Me.航空機生産Line11Box4.Name = "航空機生産Line11Box4"
        Me.航空機生産Line11Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line11Box4.TabIndex = 260
        Me.航空機生産Line11Box4.Tag = "11"
        '
        '航空機生産Line10Box4
        '
        Me.航空機生産Line10Box4.Location = New System.Drawing.Point(352, 288)
        Me.航空機生産Line10Box4.Name = "航空機生産Line10Box4"
        Me.航空機生産Line10Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line10Box4.TabIndex = 259
        Me.航空機生産Line10Box4.Tag = "10"
        '
        '航空機生産Line9Box4
        '
        Me.航空機生産Line9Box4.Location = New System.Drawing.Point(352, 266)
        Me.航空機生産Line9Box4.Name = "航空機生産Line9Box4"
        Me.航空機生産Line9Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line9Box4.TabIndex = 258
        Me.航空機生産Line9Box4.Tag = "9"
        '
        '航空機生産Line13Box3
        '
        Me.航空機生産Line13Box3.Location = New System.Drawing.Point(282, 354)
        Me.航空機生産Line13Box3.Name = "航空機生産Line13Box3"
        Me.航空機生産Line13Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line13Box3.TabIndex = 257
        Me.航空機生産Line13Box3.Tag = "13"
        '
        '航空機生産Line12Box3
        '
        Me.航空機生産Line12Box3.Location = New System.Drawing.Point(282, 332)
        Me.航空機生産Line12Box3.Name = "航空機生産Line12Box3"
        Me.航空機生産Line12Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line12Box3.TabIndex = 256
        Me.航空機生産Line12Box3.Tag = "12"
        '
        '航空機生産Line11Box3
        '
        Me.航空機生産Line11Box3.Location = New System.Drawing.Point(282, 310)
        Me.航空機生産Line11Box3.Name = "航空機生産Line11Box3"
        Me.航空機生産Line11Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line11Box3.TabIndex = 255
        Me.航空機生産Line11Box3.Tag = "11"
        '
        '航空機生産Line10Box3
        '
        Me.航空機生産Line10Box3.Location = New System.Drawing.Point(282, 288)
        Me.航空機生産Line10Box3.Name = "航空機生産Line10Box3"
        Me.航空機生産Line10Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line10Box3.TabIndex = 254
        Me.航空機生産Line10Box3.Tag = "10"
        '
        '航空機生産Line9Box3
        '
        Me.航空機生産Line9Box3.Location = New System.Drawing.Point(282, 266)
        Me.航空機生産Line9Box3.Name = "航空機生産Line9Box3"
        Me.航空機生産Line9Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line9Box3.TabIndex = 253
        Me.航空機生産Line9Box3.Tag = "9"
        '
        '航空機生産Line6Box4
        '
        Me.航空機生産Line6Box4.Location = New System.Drawing.Point(352, 200)
        Me.航空機生産Line6Box4.Name = "航空機生産Line6Box4"
        Me.航空機生産Line6Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line6Box4.TabIndex = 252
        Me.航空機生産Line6Box4.Tag = "6"
        '
        '航空機生産Line5Box4
        '
        Me.航空機生産Line5Box4.Location = New System.Drawing.Point(352, 178)
        Me.航空機生産Line5Box4.Name = "航空機生産Line5Box4"
        Me.航空機生産Line5Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line5Box4.TabIndex = 251
        Me.航空機生産Line5Box4.Tag = "5"
        '
        '航空機生産Line4Box4
        '
        Me.航空機生産Line4Box4.Location = New System.Drawing.Point(352, 156)
        Me.航空機生産Line4Box4.Name = "航空機生産Line4Box4"
        Me.航空機生産Line4Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line4Box4.TabIndex = 250
        Me.航空機生産Line4Box4.Tag = "4"
        '
        '航空機生産Line3Box4
        '
        Me.航空機生産Line3Box4.Location = New System.Drawing.Point(352, 134)
        Me.航空機生産Line3Box4.Name = "航空機生産Line3Box4"
        Me.航空機生産Line3Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line3Box4.TabIndex = 249
        Me.航空機生産Line3Box4.Tag = "3"
        '
        '航空機生産Line2Box4
        '
        Me.航空機生産Line2Box4.Location = New System.Drawing.Point(352, 112)
        Me.航空機生産Line2Box4.Name = "航空機生産Line2Box4"
        Me.航空機生産Line2Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line2Box4.TabIndex = 248
        Me.航空機生産Line2Box4.Tag = "2"
        '
        '航空機生産Line6Box3
        '
        Me.航空機生産Line6Box3.Location = New System.Drawing.Point(282, 200)
        Me.航空機生産Line6Box3.Name = "航空機生産Line6Box3"
        Me.航空機生産Line6Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line6Box3.TabIndex = 247
        Me.航空機生産Line6Box3.Tag = "6"
        '
        '航空機生産Line5Box3
        '
        Me.航空機生産Line5Box3.Location = New System.Drawing.Point(282, 178)
        Me.航空機生産Line5Box3.Name = "航空機生産Line5Box3"
        Me.航空機生産Line5Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line5Box3.TabIndex = 246
        Me.航空機生産Line5Box3.Tag = "5"
        '
        '航空機生産Line4Box3
        '
        Me.航空機生産Line4Box3.Location = New System.Drawing.Point(282, 156)
        Me.航空機生産Line4Box3.Name = "航空機生産Line4Box3"
        Me.航空機生産Line4Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line4Box3.TabIndex = 245
        Me.航空機生産Line4Box3.Tag = "4"
        '
        '航空機生産Line3Box3
        '
        Me.航空機生産Line3Box3.Location = New System.Drawing.Point(282, 134)
        Me.航空機生産Line3Box3.Name = "航空機生産Line3Box3"
        Me.航空機生産Line3Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line3Box3.TabIndex = 244
        Me.航空機生産Line3Box3.Tag = "3"
        '
        '航空機生産Line2Box3
        '
        Me.航空機生産Line2Box3.Location = New System.Drawing.Point(282, 112)
        Me.航空機生産Line2Box3.Name = "航空機生産Line2Box3"
        Me.航空機生産Line2Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line2Box3.TabIndex = 243
        Me.航空機生産Line2Box3.Tag = "2"
        '
        '航空機生産Line1Box3
        '
        Me.航空機生産Line1Box3.Location = New System.Drawing.Point(282, 90)
        Me.航空機生産Line1Box3.Name = "航空機生産Line1Box3"
        Me.航空機生産Line1Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line1Box3.TabIndex = 242
        Me.航空機生産Line1Box3.Tag = "1"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(222, 52)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(53, 12)
        Me.Label103.TabIndex = 230
        Me.Label103.Text = "生産能力"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(45, 52)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(59, 12)
        Me.Label104.TabIndex = 229
        Me.Label104.Text = "工場/状態"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(140, 52)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(53, 12)
        Me.Label115.TabIndex = 220
        Me.Label115.Text = "航空機名"
        '
        '航空機生産キャンセルButton
        '
        Me.航空機生産キャンセルButton.Location = New System.Drawing.Point(560, 388)
        Me.航空機生産キャンセルButton.Name = "航空機生産キャンセルButton"
        Me.航空機生産キャンセルButton.Size = New System.Drawing.Size(60, 25)
        Me.航空機生産キャンセルButton.TabIndex = 219
        Me.航空機生産キャンセルButton.Text = "キャンセル"
        Me.航空機生産キャンセルButton.UseVisualStyleBackColor = True
        '
        '航空機生産決定Button
        '
        Me.航空機生産決定Button.Location = New System.Drawing.Point(480, 388)
        Me.航空機生産決定Button.Name = "航空機生産決定Button"
        Me.航空機生産決定Button.Size = New System.Drawing.Size(60, 25)
        Me.航空機生産決定Button.TabIndex = 218
        Me.航空機生産決定Button.Text = "決定"
        Me.航空機生産決定Button.UseVisualStyleBackColor = True
        '
        '航空機生産Line8Box4
        '
        Me.航空機生産Line8Box4.Location = New System.Drawing.Point(352, 244)
        Me.航空機生産Line8Box4.Name = "航空機生産Line8Box4"
        Me.航空機生産Line8Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line8Box4.TabIndex = 217
        Me.航空機生産Line8Box4.Tag = "8"
        '
        '航空機生産Line8Box3
        '
        Me.航空機生産Line8Box3.Location = New System.Drawing.Point(282, 244)
        Me.航空機生産Line8Box3.Name = "航空機生産Line8Box3"
        Me.航空機生産Line8Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line8Box3.TabIndex = 216
        Me.航空機生産Line8Box3.Tag = "8"
        '
        '航空機生産Line7Box4
        '
        Me.航空機生産Line7Box4.Location = New System.Drawing.Point(352, 222)
        Me.航空機生産Line7Box4.Name = "航空機生産Line7Box4"
        Me.航空機生産Line7Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line7Box4.TabIndex = 215
        Me.航空機生産Line7Box4.Tag = "7"
        '
        '航空機生産Line7Box3
        '
        Me.航空機生産Line7Box3.Location = New System.Drawing.Point(282, 222)
        Me.航空機生産Line7Box3.Name = "航空機生産Line7Box3"
        Me.航空機生産Line7Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line7Box3.TabIndex = 214
        Me.航空機生産Line7Box3.Tag = "7"
        '
        '航空機生産Line15Box3
        '
        Me.航空機生産Line15Box3.Location = New System.Drawing.Point(282, 398)
        Me.航空機生産Line15Box3.Name = "航空機生産Line15Box3"
        Me.航空機生産Line15Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line15Box3.TabIndex = 213
        Me.航空機生産Line15Box3.Tag = "15"
        '
        '航空機生産Line15Box4
        '
        Me.航空機生産Line15Box4.Location = New System.Drawing.Point(352, 398)
        Me.航空機生産Line15Box4.Name = "航空機生産Line15Box4"
        Me.航空機生産Line15Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line15Box4.TabIndex = 212
        Me.航空機生産Line15Box4.Tag = "15"
        '
        '航空機生産Line1Box4
        '
        Me.航空機生産Line1Box4.Location = New System.Drawing.Point(352, 90)
        Me.航空機生産Line1Box4.Name = "航空機生産Line1Box4"
        Me.航空機生産Line1Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line1Box4.TabIndex = 211
        Me.航空機生産Line1Box4.Tag = "1"
        '
        '航空機生産Line0Box4
        '
        Me.航空機生産Line0Box4.Location = New System.Drawing.Point(352, 68)
        Me.航空機生産Line0Box4.Name = "航空機生産Line0Box4"
        Me.航空機生産Line0Box4.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産Line0Box4.TabIndex = 210
        Me.航空機生産Line0Box4.Tag = "0"
        '
        '航空機生産Line0Box3
        '
        Me.航空機生産Line0Box3.Location = New System.Drawing.Point(282, 68)
        Me.航空機生産Line0Box3.Name = "航空機生産Line0Box3"
        Me.航空機生産Line0Box3.Size = New System.Drawing.Size(62, 19)
        Me.航空機生産Line0Box3.TabIndex = 209
        Me.航空機生産Line0Box3.Tag = "0"
        '
        '航空機生産Line15Box2
        '
        Me.航空機生産Line15Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line15Box2.Location = New System.Drawing.Point(220, 398)
        Me.航空機生産Line15Box2.Name = "航空機生産Line15Box2"
        Me.航空機生産Line15Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line15Box2.TabIndex = 208
        Me.航空機生産Line15Box2.Tag = "15"
        '
        '航空機生産Line14Box2
        '
        Me.航空機生産Line14Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line14Box2.Location = New System.Drawing.Point(220, 376)
        Me.航空機生産Line14Box2.Name = "航空機生産Line14Box2"
        Me.航空機生産Line14Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line14Box2.TabIndex = 207
        Me.航空機生産Line14Box2.Tag = "14"
        '
        '航空機生産Line13Box2
        '
        Me.航空機生産Line13Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line13Box2.Location = New System.Drawing.Point(220, 354)
        Me.航空機生産Line13Box2.Name = "航空機生産Line13Box2"
        Me.航空機生産Line13Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line13Box2.TabIndex = 206
        Me.航空機生産Line13Box2.Tag = "13"
        '
        '航空機生産Line12Box2
        '
        Me.航空機生産Line12Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line12Box2.Location = New System.Drawing.Point(220, 332)
        Me.航空機生産Line12Box2.Name = "航空機生産Line12Box2"
        Me.航空機生産Line12Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line12Box2.TabIndex = 205
        Me.航空機生産Line12Box2.Tag = "12"
        '
        '航空機生産Line11Box2
        '
        Me.航空機生産Line11Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line11Box2.Location = New System.Drawing.Point(220, 310)
        Me.航空機生産Line11Box2.Name = "航空機生産Line11Box2"
        Me.航空機生産Line11Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line11Box2.TabIndex = 204
        Me.航空機生産Line11Box2.Tag = "11"
        '
        '航空機生産Line10Box2
        '
        Me.航空機生産Line10Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line10Box2.Location = New System.Drawing.Point(220, 288)
        Me.航空機生産Line10Box2.Name = "航空機生産Line10Box2"
        Me.航空機生産Line10Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line10Box2.TabIndex = 203
        Me.航空機生産Line10Box2.Tag = "10"
        '
        '航空機生産Line9Box2
        '
        Me.航空機生産Line9Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line9Box2.Location = New System.Drawing.Point(220, 266)
        Me.航空機生産Line9Box2.Name = "航空機生産Line9Box2"
        Me.航空機生産Line9Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line9Box2.TabIndex = 202
        Me.航空機生産Line9Box2.Tag = "9"
        '
        '航空機生産Line8Box2
        '
        Me.航空機生産Line8Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line8Box2.Location = New System.Drawing.Point(220, 244)
        Me.航空機生産Line8Box2.Name = "航空機生産Line8Box2"
        Me.航空機生産Line8Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line8Box2.TabIndex = 201
        Me.航空機生産Line8Box2.Tag = "8"
        '
        '航空機生産Line7Box2
        '
        Me.航空機生産Line7Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line7Box2.Location = New System.Drawing.Point(220, 222)
        Me.航空機生産Line7Box2.Name = "航空機生産Line7Box2"
        Me.航空機生産Line7Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line7Box2.TabIndex = 200
        Me.航空機生産Line7Box2.Tag = "7"
        '
        '航空機生産Line6Box2
        '
        Me.航空機生産Line6Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line6Box2.Location = New System.Drawing.Point(220, 200)
        Me.航空機生産Line6Box2.Name = "航空機生産Line6Box2"
        Me.航空機生産Line6Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line6Box2.TabIndex = 199
        Me.航空機生産Line6Box2.Tag = "6"
        '
        '航空機生産Line5Box2
        '
        Me.航空機生産Line5Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line5Box2.Location = New System.Drawing.Point(220, 178)
        Me.航空機生産Line5Box2.Name = "航空機生産Line5Box2"
        Me.航空機生産Line5Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line5Box2.TabIndex = 198
        Me.航空機生産Line5Box2.Tag = "5"
        '
        '航空機生産Line4Box2
        '
        Me.航空機生産Line4Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line4Box2.Location = New System.Drawing.Point(220, 156)
        Me.航空機生産Line4Box2.Name = "航空機生産Line4Box2"
        Me.航空機生産Line4Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line4Box2.TabIndex = 197
        Me.航空機生産Line4Box2.Tag = "4"
        '
        '航空機生産Line3Box2
        '
        Me.航空機生産Line3Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line3Box2.Location = New System.Drawing.Point(220, 134)
        Me.航空機生産Line3Box2.Name = "航空機生産Line3Box2"
        Me.航空機生産Line3Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line3Box2.TabIndex = 196
        Me.航空機生産Line3Box2.Tag = "3"
        '
        '航空機生産Line2Box2
        '
        Me.航空機生産Line2Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line2Box2.Location = New System.Drawing.Point(220, 112)
        Me.航空機生産Line2Box2.Name = "航空機生産Line2Box2"
        Me.航空機生産Line2Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line2Box2.TabIndex = 195
        Me.航空機生産Line2Box2.Tag = "2"
        '
        '航空機生産Line1Box2
        '
        Me.航空機生産Line1Box2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産Line1Box2.Location = New System.Drawing.Point(220, 90)
        Me.航空機生産Line1Box2.Name = "航空機生産Line1Box2"
        Me.航空機生産Line1Box2.Size = New System.Drawing.Size(55, 19)
        Me.航空機生産Line1Box2.TabIndex = 194
        Me.航空機生産Line1Box2.Tag = "1"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(176, 6)
        '
        '名前を付けて保存AToolStripMenuItem
        '
        Me.名前を付けて保存AToolStripMenuItem.Name = "名前を付けて保存AToolStripMenuItem"
        Me.名前を付けて保存AToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.名前を付けて保存AToolStripMenuItem.Text = "名前を付けて保存(&A)"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.開くOToolStripMenuItem, Me.toolStripSeparator, Me.上書き保存SToolStripMenuItem, Me.名前を付けて保存AToolStripMenuItem, Me.toolStripSeparator1, Me.終了XToolStripMenuItem})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        '開くOToolStripMenuItem
        '
        Me.開くOToolStripMenuItem.Image = CType(resources.GetObject("開くOToolStripMenuItem.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem.Name = "開くOToolStripMenuItem"
        Me.開くOToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.開くOToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.開くOToolStripMenuItem.Text = "開く(&O)"
        '
        '上書き保存SToolStripMenuItem
        '
        Me.上書き保存SToolStripMenuItem.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem.Name = "上書き保存SToolStripMenuItem"
        Me.上書き保存SToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.上書き保存SToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.上書き保存SToolStripMenuItem.Text = "上書き保存(&S)"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(176, 6)
        '
        '終了XToolStripMenuItem
        '
        Me.終了XToolStripMenuItem.Name = "終了XToolStripMenuItem"
        Me.終了XToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.終了XToolStripMenuItem.Text = "終了(&X)"
        '
        '検索SToolStripMenuItem
        '
        Me.検索SToolStripMenuItem.Name = "検索SToolStripMenuItem"
        Me.検索SToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.検索SToolStripMenuItem.Text = "検索(&S)"
        '
        'インデックスIToolStripMenuItem
        '
        Me.インデックスIToolStripMenuItem.Name = "インデックスIToolStripMenuItem"
        Me.インデックスIToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.インデックスIToolStripMenuItem.Text = "インデックス(&I)"
        '
        'バージョン情報AToolStripMenuItem
        '
        Me.バージョン情報AToolStripMenuItem.Name = "バージョン情報AToolStripMenuItem"
        Me.バージョン情報AToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報AToolStripMenuItem.Text = "バージョン情報(&A)..."
        '
        'toolStripSeparator7
        '
        Me.toolStripSeparator7.Name = "toolStripSeparator7"
        Me.toolStripSeparator7.Size = New System.Drawing.Size(158, 6)
        '
        '内容CToolStripMenuItem
        '
        Me.内容CToolStripMenuItem.Name = "内容CToolStripMenuItem"
        Me.内容CToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.内容CToolStripMenuItem.Text = "内容(&C)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.カスタマイズCToolStripMenuItem, Me.オプションOToolStripMenuItem})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 20)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'カスタマイズCToolStripMenuItem
        '
        Me.カスタマイズCToolStripMenuItem.Name = "カスタマイズCToolStripMenuItem"
        Me.カスタマイズCToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.カスタマイズCToolStripMenuItem.Text = "カスタマイズ(&C)"
        '
        'オプションOToolStripMenuItem
        '
        Me.オプションOToolStripMenuItem.Name = "オプションOToolStripMenuItem"
        Me.オプションOToolStripMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.オプションOToolStripMenuItem.Text = "オプション(&O)"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem, Me.インデックスIToolStripMenuItem, Me.検索SToolStripMenuItem, Me.toolStripSeparator7, Me.バージョン情報AToolStripMenuItem})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(180, 19)
        '
        'ToolStripTextBox2
        '
        Me.ToolStripTextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox2.Name = "ToolStripTextBox2"
        Me.ToolStripTextBox2.Size = New System.Drawing.Size(200, 19)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem1, Me.編集EToolStripMenuItem, Me.ヘルプHToolStripMenuItem1, Me.ToolStripTextBox3, Me.ToolStripTextBox4})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(642, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem1
        '
        Me.ファイルFToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.開くOToolStripMenuItem1, Me.toolStripSeparator2, Me.上書き保存SToolStripMenuItem1, Me.名前を付けて保存AToolStripMenuItem1, Me.toolStripSeparator3, Me.toolStripSeparator4, Me.終了XToolStripMenuItem1})
        Me.ファイルFToolStripMenuItem1.Name = "ファイルFToolStripMenuItem1"
        Me.ファイルFToolStripMenuItem1.Size = New System.Drawing.Size(66, 20)
        Me.ファイルFToolStripMenuItem1.Text = "ファイル(&F)"
        '
        '開くOToolStripMenuItem1
        '
        Me.開くOToolStripMenuItem1.Image = CType(resources.GetObject("開くOToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.開くOToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.開くOToolStripMenuItem1.Name = "開くOToolStripMenuItem1"
        Me.開くOToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.開くOToolStripMenuItem1.Text = "開く(&O)"
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(171, 6)
        '
        '上書き保存SToolStripMenuItem1
        '
        Me.上書き保存SToolStripMenuItem1.Image = CType(resources.GetObject("上書き保存SToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.上書き保存SToolStripMenuItem1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.上書き保存SToolStripMenuItem1.Name = "上書き保存SToolStripMenuItem1"
        Me.上書き保存SToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.上書き保存SToolStripMenuItem1.Text = "上書き保存(&S)"
        '
        '名前を付けて保存AToolStripMenuItem1
        '
        Me.名前を付けて保存AToolStripMenuItem1.Name = "名前を付けて保存AToolStripMenuItem1"
        Me.名前を付けて保存AToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.名前を付けて保存AToolStripMenuItem1.Text = "名前を付けて保存(&A)"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(171, 6)
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(171, 6)
        '
        '終了XToolStripMenuItem1
        '
        Me.終了XToolStripMenuItem1.Name = "終了XToolStripMenuItem1"
        Me.終了XToolStripMenuItem1.Size = New System.Drawing.Size(174, 22)
        Me.終了XToolStripMenuItem1.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.潜水艦設定ToolStripMenuItem, Me.航空機性能変更ToolStripMenuItem})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.編集EToolStripMenuItem.Text = "設定(&E)"
        '
        '潜水艦設定ToolStripMenuItem
        '
        Me.潜水艦設定ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.対潜設定offToolStripMenuItem, Me.魚雷設定offToolStripMenuItem, Me.航空機搭載機数設定offToolStripMenuItem})
        Me.潜水艦設定ToolStripMenuItem.Name = "潜水艦設定ToolStripMenuItem"
        Me.潜水艦設定ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.潜水艦設定ToolStripMenuItem.Text = "艦艇性能変更：潜水艦設定"
        '
        '対潜設定offToolStripMenuItem
        '
        Me.対潜設定offToolStripMenuItem.Name = "対潜設定offToolStripMenuItem"
        Me.対潜設定offToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.対潜設定offToolStripMenuItem.Text = "対潜設定：off"
        '
        '魚雷設定offToolStripMenuItem
        '
        Me.魚雷設定offToolStripMenuItem.Name = "魚雷設定offToolStripMenuItem"
        Me.魚雷設定offToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.魚雷設定offToolStripMenuItem.Text = "魚雷設定：off"
        '
        '航空機搭載機数設定offToolStripMenuItem
        '
        Me.航空機搭載機数設定offToolStripMenuItem.Name = "航空機搭載機数設定offToolStripMenuItem"
        Me.航空機搭載機数設定offToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.航空機搭載機数設定offToolStripMenuItem.Text = "航空機搭載機数設定：off"
        '
        '航空機性能変更ToolStripMenuItem
        '
        Me.航空機性能変更ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WildSettingOnMenuItem})
        Me.航空機性能変更ToolStripMenuItem.Name = "航空機性能変更ToolStripMenuItem"
        Me.航空機性能変更ToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.航空機性能変更ToolStripMenuItem.Text = "航空機性能変更："
        '
        'WildSettingOnMenuItem
        '
        Me.WildSettingOnMenuItem.Name = "ワイルド設定ｏｎToolStripMenuItem"
        Me.WildSettingOnMenuItem.Size = New System.Drawing.Size(151, 22)
        Me.WildSettingOnMenuItem.Text = "ワイルド設定：off"
        '
        'ヘルプHToolStripMenuItem1
        '
        Me.ヘルプHToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.内容CToolStripMenuItem1, Me.インデックスIToolStripMenuItem1, Me.検索SToolStripMenuItem1, Me.toolStripSeparator8, Me.バージョン情報AToolStripMenuItem1})
        Me.ヘルプHToolStripMenuItem1.Name = "ヘルプHToolStripMenuItem1"
        Me.ヘルプHToolStripMenuItem1.Size = New System.Drawing.Size(62, 20)
        Me.ヘルプHToolStripMenuItem1.Text = "ヘルプ(&H)"
        '
        '内容CToolStripMenuItem1
        '
        Me.内容CToolStripMenuItem1.Name = "内容CToolStripMenuItem1"
        Me.内容CToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.内容CToolStripMenuItem1.Text = "内容(&C)"
        '
        'インデックスIToolStripMenuItem1
        '
        Me.インデックスIToolStripMenuItem1.Name = "インデックスIToolStripMenuItem1"
        Me.インデックスIToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.インデックスIToolStripMenuItem1.Text = "インデックス(&I)"
        '
        '検索SToolStripMenuItem1
        '
        Me.検索SToolStripMenuItem1.Name = "検索SToolStripMenuItem1"
        Me.検索SToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.検索SToolStripMenuItem1.Text = "検索(&S)"
        '
        'toolStripSeparator8
        '
        Me.toolStripSeparator8.Name = "toolStripSeparator8"
        Me.toolStripSeparator8.Size = New System.Drawing.Size(158, 6)
        '
        'バージョン情報AToolStripMenuItem1
        '
        Me.バージョン情報AToolStripMenuItem1.Name = "バージョン情報AToolStripMenuItem1"
        Me.バージョン情報AToolStripMenuItem1.Size = New System.Drawing.Size(161, 22)
        Me.バージョン情報AToolStripMenuItem1.Text = "バージョン情報(&A)..."
        '
        'ToolStripTextBox3
        '
        Me.ToolStripTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox3.Name = "ToolStripTextBox3"
        Me.ToolStripTextBox3.Size = New System.Drawing.Size(180, 20)
        '
        'ToolStripTextBox4
        '
        Me.ToolStripTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ToolStripTextBox4.Name = "ToolStripTextBox4"
        Me.ToolStripTextBox4.Size = New System.Drawing.Size(200, 20)
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(5, 52)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(21, 12)
        Me.Label106.TabIndex = 349
        Me.Label106.Text = "No."
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(642, 506)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "太平洋の嵐３エディターver004"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "太平洋の嵐３エディターver.0.04"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.根拠地索敵ラインPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.航空機性能変更PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        Me.航空機整備ラインGroupBox.ResumeLayout(False)
        Me.航空機整備ラインGroupBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.艦艇性能変更GroupBox0.ResumeLayout(False)
        Me.艦艇性能変更GroupBox0.PerformLayout()
        CType(Me.艦艇性能変更PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        Me.航空機生産GroupBox1.ResumeLayout(False)
        Me.航空機生産GroupBox1.PerformLayout()
        Me.航空機生産GroupBox3.ResumeLayout(False)
        Me.航空機生産GroupBox3.PerformLayout()
        Me.航空機生産GroupBox0.ResumeLayout(False)
        Me.航空機生産GroupBox0.PerformLayout()
        Me.航空機生産GroupBox2.ResumeLayout(False)
        Me.航空機生産GroupBox2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
