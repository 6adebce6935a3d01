Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        '艦艇性能変更TextBox11
        '
        Me.艦艇性能変更TextBox11.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox11.TabIndex = 29
        '
        '艦艇性能変更TextBox10
        '
        Me.艦艇性能変更TextBox10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox10.Location = New System.Drawing.Point(520, 90)
        Me.艦艇性能変更TextBox10.Name = "艦艇性能変更TextBox10"
        Me.艦艇性能変更TextBox10.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox10.TabIndex = 28
        '
        '艦艇性能変更TextBox9
        '
        Me.艦艇性能変更TextBox9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox9.Location = New System.Drawing.Point(345, 210)
        Me.艦艇性能変更TextBox9.Name = "艦艇性能変更TextBox9"
        Me.艦艇性能変更TextBox9.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox9.TabIndex = 27
        '
        '艦艇性能変更TextBox8
        '
        Me.艦艇性能変更TextBox8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox8.Location = New System.Drawing.Point(345, 180)
        Me.艦艇性能変更TextBox8.Name = "艦艇性能変更TextBox8"
        Me.艦艇性能変更TextBox8.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox8.TabIndex = 26
        '
        '艦艇性能変更TextBox7
        '
        Me.艦艇性能変更TextBox7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox7.Location = New System.Drawing.Point(345, 150)
        Me.艦艇性能変更TextBox7.Name = "艦艇性能変更TextBox7"
        Me.艦艇性能変更TextBox7.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox7.TabIndex = 25
        '
        '艦艇性能変更TextBox6
        '
        Me.艦艇性能変更TextBox6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox6.Location = New System.Drawing.Point(345, 120)
        Me.艦艇性能変更TextBox6.Name = "艦艇性能変更TextBox6"
        Me.艦艇性能変更TextBox6.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox6.TabIndex = 24
        '
        '艦艇性能変更TextBox5
        '
        Me.艦艇性能変更TextBox5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox5.Location = New System.Drawing.Point(345, 90)
        Me.艦艇性能変更TextBox5.Name = "艦艇性能変更TextBox5"
        Me.艦艇性能変更TextBox5.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox5.TabIndex = 23
        '
        '艦艇性能変更TextBox4
        '
        Me.艦艇性能変更TextBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox4.Location = New System.Drawing.Point(180, 210)
        Me.艦艇性能変更TextBox4.Name = "艦艇性能変更TextBox4"
        Me.艦艇性能変更TextBox4.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox4.TabIndex = 22
        '
        '艦艇性能変更TextBox3
        '
        Me.艦艇性能変更TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox3.Location = New System.Drawing.Point(180, 180)
        Me.艦艇性能変更TextBox3.Name = "艦艇性能変更TextBox3"
        Me.艦艇性能変更TextBox3.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox3.TabIndex = 21
        '
        '艦艇性能変更TextBox2
        '
        Me.艦艇性能変更TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox2.Location = New System.Drawing.Point(180, 150)
        Me.艦艇性能変更TextBox2.Name = "艦艇性能変更TextBox2"
        Me.艦艇性能変更TextBox2.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox2.TabIndex = 20
        '
        '艦艇性能変更TextBox1
        '
        Me.艦艇性能変更TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox1.Location = New System.Drawing.Point(180, 120)
        Me.艦艇性能変更TextBox1.Name = "艦艇性能変更TextBox1"
        Me.艦艇性能変更TextBox1.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox1.TabIndex = 19
        '
        '艦艇性能変更TextBox0
        '
        Me.艦艇性能変更TextBox0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更TextBox0.Location = New System.Drawing.Point(180, 90)
        Me.艦艇性能変更TextBox0.Name = "艦艇性能変更TextBox0"
        Me.艦艇性能変更TextBox0.Size = New System.Drawing.Size(80, 22)
        Me.艦艇性能変更TextBox0.TabIndex = 18
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(480, 95)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(33, 13)
        Me.Label86.TabIndex = 17
        Me.Label86.Text = "対潜"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(140, 95)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(33, 13)
        Me.Label85.TabIndex = 16
        Me.Label85.Text = "重油"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(470, 155)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(46, 13)
        Me.Label84.TabIndex = 15
        Me.Label84.Text = "整備力"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(140, 185)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(33, 13)
        Me.Label83.TabIndex = 14
        Me.Label83.Text = "移動"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(140, 215)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(33, 13)
        Me.Label82.TabIndex = 13
        Me.Label82.Text = "速力"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(305, 95)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(33, 13)
        Me.Label81.TabIndex = 12
        Me.Label81.Text = "規模"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.Location = New System.Drawing.Point(115, 155)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(59, 13)
        Me.Label80.TabIndex = 11
        Me.Label80.Text = "航続距離"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(140, 125)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(33, 13)
        Me.Label79.TabIndex = 10
        Me.Label79.Text = "燃費"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(470, 185)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(45, 13)
        Me.Label78.TabIndex = 9
        Me.Label78.Text = "ガソリン"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(460, 210)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(46, 13)
        Me.Label77.TabIndex = 8
        Me.Label77.Text = "航空機"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(480, 125)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(33, 13)
        Me.Label76.TabIndex = 7
        Me.Label76.Text = "魚雷"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(290, 215)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(46, 13)
        Me.Label75.TabIndex = 6
        Me.Label75.Text = "対空防"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(290, 155)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(46, 13)
        Me.Label74.TabIndex = 5
        Me.Label74.Text = "対艦防"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(290, 185)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(46, 13)
        Me.Label73.TabIndex = 4
        Me.Label73.Text = "対空攻"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(290, 125)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(46, 13)
        Me.Label72.TabIndex = 3
        Me.Label72.Text = "対艦攻"
        '
        '艦艇性能変更ComboBox2
        '
        Me.艦艇性能変更ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更ComboBox2.FormattingEnabled = True
        Me.艦艇性能変更ComboBox2.Location = New System.Drawing.Point(473, 15)
        Me.艦艇性能変更ComboBox2.Name = "艦艇性能変更ComboBox2"
        Me.艦艇性能変更ComboBox2.Size = New System.Drawing.Size(125, 23)
        Me.艦艇性能変更ComboBox2.TabIndex = 1
        '
        '艦艇性能変更ComboBox1
        '
        Me.艦艇性能変更ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.艦艇性能変更ComboBox1.FormattingEnabled = True
        Me.艦艇性能変更ComboBox1.Location = New System.Drawing.Point(180, 15)
        Me.艦艇性能変更ComboBox1.Name = "艦艇性能変更ComboBox1"
        Me.艦艇性能変更ComboBox1.Size = New System.Drawing.Size(190, 24)
        Me.艦艇性能変更ComboBox1.TabIndex = 0
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.Control
        Me.TabPage7.Controls.Add(Me.Label106)
        Me.TabPage7.Controls.Add(Me.航空機生産GroupBox1)
        Me.TabPage7.Controls.Add(Me.航空機生産GroupBox3)
        Me.TabPage7.Controls.Add(Me.Label114)
        Me.TabPage7.Controls.Add(Me.Label113)
        Me.TabPage7.Controls.Add(Me.Label112)
        Me.TabPage7.Controls.Add(Me.Label111)
        Me.TabPage7.Controls.Add(Me.Label109)
        Me.TabPage7.Controls.Add(Me.Label107)
        Me.TabPage7.Controls.Add(Me.Label105)
        Me.TabPage7.Controls.Add(Me.Label102)
        Me.TabPage7.Controls.Add(Me.Label101)
        Me.TabPage7.Controls.Add(Me.Label100)
        Me.TabPage7.Controls.Add(Me.Label99)
        Me.TabPage7.Controls.Add(Me.Label98)
        Me.TabPage7.Controls.Add(Me.Label97)
        Me.TabPage7.Controls.Add(Me.Label96)
        Me.TabPage7.Controls.Add(Me.Label95)
        Me.TabPage7.Controls.Add(Me.Label94)
        Me.TabPage7.Controls.Add(Me.航空機生産GroupBox0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line15Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line14Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line13Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line12Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line11Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line10Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line9Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line7Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line6Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line5Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line4Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line3Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line2Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line1Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line15Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line14Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line13Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line12Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line11Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line10Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line9Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line7Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line6Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line5Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line4Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line3Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line2Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line1Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line8Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line0Box1)
        Me.TabPage7.Controls.Add(Me.航空機生産Line0Box0)
        Me.TabPage7.Controls.Add(Me.航空機生産Line8Box0)
        Me.TabPage7.Controls.Add(Me.Label119)
        Me.TabPage7.Controls.Add(Me.Label117)
        Me.TabPage7.Controls.Add(Me.航空機生産GroupBox2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line0Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産TextBox17)
        Me.TabPage7.Controls.Add(Me.Label33)
        Me.TabPage7.Controls.Add(Me.航空機生産TextBox16)
        Me.TabPage7.Controls.Add(Me.航空機生産Line14Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line13Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line12Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line14Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line11Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line10Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line9Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line13Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line12Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line11Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line10Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line9Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line6Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line5Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line4Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line3Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line2Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line6Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line5Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line4Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line3Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line2Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line1Box3)
        Me.TabPage7.Controls.Add(Me.Label103)
        Me.TabPage7.Controls.Add(Me.Label104)
        Me.TabPage7.Controls.Add(Me.Label115)
        Me.TabPage7.Controls.Add(Me.航空機生産キャンセルButton)
        Me.TabPage7.Controls.Add(Me.航空機生産決定Button)
        Me.TabPage7.Controls.Add(Me.航空機生産Line8Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line8Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line7Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line7Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line15Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line15Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line1Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line0Box4)
        Me.TabPage7.Controls.Add(Me.航空機生産Line0Box3)
        Me.TabPage7.Controls.Add(Me.航空機生産Line15Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line14Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line13Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line12Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line11Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line10Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line9Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line8Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line7Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line6Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line5Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line4Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line3Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line2Box2)
        Me.TabPage7.Controls.Add(Me.航空機生産Line1Box2)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(634, 431)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "航空機生産"
        '
        '航空機生産GroupBox1
        '
        Me.航空機生産GroupBox1.Controls.Add(Me.航空機生産TextBox10)
        Me.航空機生産GroupBox1.Controls.Add(Me.Label31)
        Me.航空機生産GroupBox1.Controls.Add(Me.Label122)
        Me.航空機生産GroupBox1.Controls.Add(Me.Label120)
        Me.航空機生産GroupBox1.Controls.Add(Me.Label35)
        Me.航空機生産GroupBox1.Controls.Add(Me.航空機生産TextBox9)
        Me.航空機生産GroupBox1.Controls.Add(Me.Label92)
        Me.航空機生産GroupBox1.Controls.Add(Me.航空機生産TextBox11)
        Me.航空機生産GroupBox1.Controls.Add(Me.Label93)
        Me.航空機生産GroupBox1.Controls.Add(Me.航空機生産TextBox12)
        Me.航空機生産GroupBox1.Location = New System.Drawing.Point(423, 3)
        Me.航空機生産GroupBox1.Name = "航空機生産GroupBox1"
        Me.航空機生産GroupBox1.Size = New System.Drawing.Size(197, 110)
        Me.航空機生産GroupBox1.TabIndex = 348
        Me.航空機生産GroupBox1.TabStop = False
        Me.航空機生産GroupBox1.Text = "航空機工場：　　　　　 工場数： "
        '
        '航空機生産TextBox10
        '
        Me.航空機生産TextBox10.Location = New System.Drawing.Point(96, 43)
        Me.航空機生産TextBox10.Name = "航空機生産TextBox10"
        Me.航空機生産TextBox10.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産TextBox10.TabIndex = 328
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(57, 47)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(25, 12)
        Me.Label31.TabIndex = 327
        Me.Label31.Text = "残り"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(13, 23)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(77, 12)
        Me.Label122.TabIndex = 326
        Me.Label122.Text = "工場現在能力"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(5, 72)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(35, 12)
        Me.Label120.TabIndex = 323
        Me.Label120.Text = "在庫："
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(100, 72)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 12)
        Me.Label35.TabIndex = 322
        Me.Label35.Text = "在庫："
        '
        '航空機生産TextBox9
        '
        Me.航空機生産TextBox9.Location = New System.Drawing.Point(96, 20)
        Me.航空機生産TextBox9.Name = "航空機生産TextBox9"
        Me.航空機生産TextBox9.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産TextBox9.TabIndex = 287
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(16, 88)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(17, 12)
        Me.Label92.TabIndex = 320
        Me.Label92.Text = "鉄"
        '
        '航空機生産TextBox11
        '
        Me.航空機生産TextBox11.Location = New System.Drawing.Point(44, 84)
        Me.航空機生産TextBox11.Name = "航空機生産TextBox11"
        Me.航空機生産TextBox11.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産TextBox11.TabIndex = 290
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(100, 88)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(31, 12)
        Me.Label93.TabIndex = 321
        Me.Label93.Text = "アルミ"
        '
        '航空機生産TextBox12
        '
        Me.航空機生産TextBox12.Location = New System.Drawing.Point(137, 84)
        Me.航空機生産TextBox12.Name = "航空機生産TextBox12"
        Me.航空機生産TextBox12.Size = New System.Drawing.Size(50, 19)
        Me.航空機生産TextBox12.TabIndex = 291
        '
        '航空機生産GroupBox3
        '
        Me.航空機生産GroupBox3.Controls.Add(Me.航空機生産TextBox13)
        Me.航空機生産GroupBox3.Controls.Add(Me.航空機生産TextBox15)
        Me.航空機生産GroupBox3.Controls.Add(Me.Label118)
        Me.航空機生産GroupBox3.Controls.Add(Me.Label89)
        Me.航空機生産GroupBox3.Location = New System.Drawing.Point(423, 123)
        Me.航空機生産GroupBox3.Name = "航空機生産GroupBox3"
        Me.航空機生産GroupBox3.Size = New System.Drawing.Size(197, 70)
        Me.航空機生産GroupBox3.TabIndex = 347
        Me.航空機生産GroupBox3.TabStop = False
        Me.航空機生産GroupBox3.Text = "航空機工場能力増加ポイント"
        '
        '航空機生産TextBox13
        '
        Me.航空機生産TextBox13.Location = New System.Drawing.Point(102, 18)
        Me.航空機生産TextBox13.Name = "航空機生産TextBox13"
        Me.航空機生産TextBox13.Size = New System.Drawing.Size(60, 19)
        Me.航空機生産TextBox13.TabIndex = 327
        '
        '航空機生産TextBox15
        '
        Me.航空機生産TextBox15.Location = New System.Drawing.Point(102, 43)
        Me.航空機生産TextBox15.Name = "航空機生産TextBox15"
        Me.航空機生産TextBox15.Size = New System.Drawing.Size(60, 19)
        Me.航空機生産TextBox15.TabIndex = 346
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(49, 46)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(41, 12)
        Me.Label118.TabIndex = 345
        Me.Label118.Text = "アドレス"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(47, 22)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(41, 12)
        Me.Label89.TabIndex = 326
        Me.Label89.Text = "設定値"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(8, 402)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(17, 12)
        Me.Label114.TabIndex = 343
        Me.Label114.Text = "16"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(8, 380)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(17, 12)
        Me.Label113.TabIndex = 342
        Me.Label113.Text = "15"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(8, 358)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(17, 12)
        Me.Label112.TabIndex = 341
        Me.Label112.Text = "14"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(8, 336)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(17, 12)
        Me.Label111.TabIndex = 340
        Me.Label111.Text = "13"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(8, 314)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(17, 12)
        Me.Label109.TabIndex = 339
        Me.Label109.Text = "12"
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(8, 292)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(17, 12)
        Me.Label107.TabIndex = 338
        Me.Label107.Text = "11"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(8, 270)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(17, 12)
        Me.Label105.TabIndex = 337
        Me.Label105.Text = "10"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(8, 248)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(11, 12)
        Me.Label102.TabIndex = 336
        Me.Label102.Text = "9"
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(8, 226)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(11, 12)
        Me.Label101.TabIndex = 335
        Me.Label101.Text = "8"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(8, 204)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(11, 12)
        Me.Label100.TabIndex = 334
        Me.Label100.Text = "7"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(8, 182)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(11, 12)
        Me.Label99.TabIndex = 333
        Me.Label99.Text = "6"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(8, 160)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(11, 12)
        Me.Label98.TabIndex = 332
        Me.Label98.Text = "5"
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(8, 138)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(11, 12)
        Me.Label97.TabIndex = 331
        Me.Label97.Text = "4"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(8, 116)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(11, 12)
        Me.Label96.TabIndex = 330
        Me.Label96.Text = "3"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(8, 94)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(11, 12)
        Me.Label95.TabIndex = 329
        Me.Label95.Text = "2"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(8, 72)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(11, 12)
        Me.Label94.TabIndex = 328
        Me.Label94.Text = "1"
        '
        '航空機生産GroupBox0
        '
        Me.航空機生産GroupBox0.Controls.Add(Me.航空機生産TextBox0)
        Me.航空機生産GroupBox0.Controls.Add(Me.航空機生産地選択RadioButton2)
        Me.航空機生産GroupBox0.Controls.Add(Me.航空機生産地選択RadioButton1)
        Me.航空機生産GroupBox0.Location = New System.Drawing.Point(8, 3)
        Me.航空機生産GroupBox0.Name = "航空機生産GroupBox0"
        Me.航空機生産GroupBox0.Size = New System.Drawing.Size(231, 42)
        Me.航空機生産GroupBox0.TabIndex = 325
        Me.航空機生産GroupBox0.TabStop = False
        Me.航空機生産GroupBox0.Text = "航空機生産地　選択"
        '
        '航空機生産TextBox0
        '
        Me.航空機生産TextBox0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機生産TextBox0.Location = New System.Drawing.Point(143, 15)
        Me.航空機生産TextBox0.Name = "航空機生産TextBox0"
        Me.航空機生産TextBox0.Size = New System.Drawing.Size(70, 23)
        Me.航空機生産TextBox0.TabIndex = 345
        '
        '航空機生産地選択RadioButton2
        '
        Me.航空機生産地選択RadioButton2.AutoSize = True
        Me.航空機生産地選択RadioButton2.Location = New System.Drawing.Point(90, 20)
        Me.航空機生産地選択RadioButton2.Name = "航空機生産地選択RadioButton2"
        Me.航空機生産地選択RadioButton2.Size = New System.Drawing.Size(47, 16)
        Me.航空機生産地選択RadioButton2.TabIndex = 324
        Me.航空機生産地選択RadioButton2.TabStop = True
        Me.航空機生産地選択RadioButton2.Text = "前橋"
        Me.航空機生産地選択RadioButton2.UseVisualStyleBackColor = True
        '
        '航空機生産地選択RadioButton1
        '
        Me.航空機生産地選択RadioButton1.AutoSize = True
        Me.航空機生産地選択RadioButton1.Location = New System.Drawing.Point(13, 20)
        Me.航空機生産地選択RadioButton1.Name = "航空機生産地選択RadioButton1"
        Me.航空機生産地選択RadioButton1.Size = New System.Drawing.Size(59, 16)
        Me.航空機生産地選択RadioButton1.TabIndex = 323
        Me.航空機生産地選択RadioButton1.TabStop = True
        Me.航空機生産地選択RadioButton1.Text = "名古屋"
        Me.航空機生産地選択RadioButton1.UseVisualStyleBackColor = True
        '
        '航空機生産Line15Box0
        '
        Me.航空機生産Line15Box0.Location = New System.Drawing.Point(35, 398)
        Me.航空機生産Line15Box0.Name = "航空機生産Line15Box0"
        Me.航空機生産Line15Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line15Box0.TabIndex = 319
        Me.航空機生産Line15Box0.Tag = "15"
        '
        '航空機生産Line14Box0
        '
        Me.航空機生産Line14Box0.Location = New System.Drawing.Point(35, 376)
        Me.航空機生産Line14Box0.Name = "航空機生産Line14Box0"
        Me.航空機生産Line14Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line14Box0.TabIndex = 318
        Me.航空機生産Line14Box0.Tag = "14"
        '
        '航空機生産Line13Box0
        '
        Me.航空機生産Line13Box0.Location = New System.Drawing.Point(35, 354)
        Me.航空機生産Line13Box0.Name = "航空機生産Line13Box0"
        Me.航空機生産Line13Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line13Box0.TabIndex = 317
        Me.航空機生産Line13Box0.Tag = "13"
        '
        '航空機生産Line12Box0
        '
        Me.航空機生産Line12Box0.Location = New System.Drawing.Point(35, 332)
        Me.航空機生産Line12Box0.Name = "航空機生産Line12Box0"
        Me.航空機生産Line12Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line12Box0.TabIndex = 316
        Me.航空機生産Line12Box0.Tag = "12"
        '
        '航空機生産Line11Box0
        '
        Me.航空機生産Line11Box0.Location = New System.Drawing.Point(35, 310)
        Me.航空機生産Line11Box0.Name = "航空機生産Line11Box0"
        Me.航空機生産Line11Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line11Box0.TabIndex = 315
        Me.航空機生産Line11Box0.Tag = "11"
        '
        '航空機生産Line10Box0
        '
        Me.航空機生産Line10Box0.Location = New System.Drawing.Point(35, 288)
        Me.航空機生産Line10Box0.Name = "航空機生産Line10Box0"
        Me.航空機生産Line10Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line10Box0.TabIndex = 314
        Me.航空機生産Line10Box0.Tag = "10"
        '
        '航空機生産Line9Box0
        '
        Me.航空機生産Line9Box0.Location = New System.Drawing.Point(35, 266)
        Me.航空機生産Line9Box0.Name = "航空機生産Line9Box0"
        Me.航空機生産Line9Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line9Box0.TabIndex = 313
        Me.航空機生産Line9Box0.Tag = "9"
        '
        '航空機生産Line7Box0
        '
        Me.航空機生産Line7Box0.Location = New System.Drawing.Point(35, 222)
        Me.航空機生産Line7Box0.Name = "航空機生産Line7Box0"
        Me.航空機生産Line7Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line7Box0.TabIndex = 312
        Me.航空機生産Line7Box0.Tag = "7"
        '
        '航空機生産Line6Box0
        '
        Me.航空機生産Line6Box0.Location = New System.Drawing.Point(35, 200)
        Me.航空機生産Line6Box0.Name = "航空機生産Line6Box0"
        Me.航空機生産Line6Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line6Box0.TabIndex = 311
        Me.航空機生産Line6Box0.Tag = "6"
        '
        '航空機生産Line5Box0
        '
        Me.航空機生産Line5Box0.Location = New System.Drawing.Point(35, 178)
        Me.航空機生産Line5Box0.Name = "航空機生産Line5Box0"
        Me.航空機生産Line5Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line5Box0.TabIndex = 310
        Me.航空機生産Line5Box0.Tag = "5"
        '
        '航空機生産Line4Box0
        '
        Me.航空機生産Line4Box0.Location = New System.Drawing.Point(35, 156)
        Me.航空機生産Line4Box0.Name = "航空機生産Line4Box0"
        Me.航空機生産Line4Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line4Box0.TabIndex = 309
        Me.航空機生産Line4Box0.Tag = "4"
        '
        '航空機生産Line3Box0
        '
        Me.航空機生産Line3Box0.Location = New System.Drawing.Point(35, 134)
        Me.航空機生産Line3Box0.Name = "航空機生産Line3Box0"
        Me.航空機生産Line3Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line3Box0.TabIndex = 308
        Me.航空機生産Line3Box0.Tag = "3"
        '
        '航空機生産Line2Box0
        '
        Me.航空機生産Line2Box0.Location = New System.Drawing.Point(35, 112)
        Me.航空機生産Line2Box0.Name = "航空機生産Line2Box0"
        Me.航空機生産Line2Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line2Box0.TabIndex = 307
        Me.航空機生産Line2Box0.Tag = "2"
        '
        '航空機生産Line1Box0
        '
        Me.航空機生産Line1Box0.Location = New System.Drawing.Point(35, 90)
        Me.航空機生産Line1Box0.Name = "航空機生産Line1Box0"
        Me.航空機生産Line1Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line1Box0.TabIndex = 306
        Me.航空機生産Line1Box0.Tag = "1"
        '
        '航空機生産Line15Box1
        '
        Me.航空機生産Line15Box1.Location = New System.Drawing.Point(122, 398)
        Me.航空機生産Line15Box1.Name = "航空機生産Line15Box1"
        Me.航空機生産Line15Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line15Box1.TabIndex = 305
        Me.航空機生産Line15Box1.Tag = "15"
        '
        '航空機生産Line14Box1
        '
        Me.航空機生産Line14Box1.Location = New System.Drawing.Point(122, 376)
        Me.航空機生産Line14Box1.Name = "航空機生産Line14Box1"
        Me.航空機生産Line14Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line14Box1.TabIndex = 304
        Me.航空機生産Line14Box1.Tag = "14"
        '
        '航空機生産Line13Box1
        '
        Me.航空機生産Line13Box1.Location = New System.Drawing.Point(122, 354)
        Me.航空機生産Line13Box1.Name = "航空機生産Line13Box1"
        Me.航空機生産Line13Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line13Box1.TabIndex = 303
        Me.航空機生産Line13Box1.Tag = "13"
        '
        '航空機生産Line12Box1
        '
        Me.航空機生産Line12Box1.Location = New System.Drawing.Point(122, 332)
        Me.航空機生産Line12Box1.Name = "航空機生産Line12Box1"
        Me.航空機生産Line12Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line12Box1.TabIndex = 302
        Me.航空機生産Line12Box1.Tag = "12"
        '
        '航空機生産Line11Box1
        '
        Me.航空機生産Line11Box1.Location = New System.Drawing.Point(122, 310)
        Me.航空機生産Line11Box1.Name = "航空機生産Line11Box1"
        Me.航空機生産Line11Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line11Box1.TabIndex = 301
        Me.航空機生産Line11Box1.Tag = "11"
        '
        '航空機生産Line10Box1
        '
        Me.航空機生産Line10Box1.Location = New System.Drawing.Point(122, 288)
        Me.航空機生産Line10Box1.Name = "航空機生産Line10Box1"
        Me.航空機生産Line10Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line10Box1.TabIndex = 300
        Me.航空機生産Line10Box1.Tag = "10"
        '
        '航空機生産Line9Box1
        '
        Me.航空機生産Line9Box1.Location = New System.Drawing.Point(122, 266)
        Me.航空機生産Line9Box1.Name = "航空機生産Line9Box1"
        Me.航空機生産Line9Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line9Box1.TabIndex = 299
        Me.航空機生産Line9Box1.Tag = "9"
        '
        '航空機生産Line7Box1
        '
        Me.航空機生産Line7Box1.Location = New System.Drawing.Point(122, 222)
        Me.航空機生産Line7Box1.Name = "航空機生産Line7Box1"
        Me.航空機生産Line7Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line7Box1.TabIndex = 298
        Me.航空機生産Line7Box1.Tag = "7"
        '
        '航空機生産Line6Box1
        '
        Me.航空機生産Line6Box1.Location = New System.Drawing.Point(122, 200)
        Me.航空機生産Line6Box1.Name = "航空機生産Line6Box1"
        Me.航空機生産Line6Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line6Box1.TabIndex = 297
        Me.航空機生産Line6Box1.Tag = "6"
        '
        '航空機生産Line5Box1
        '
        Me.航空機生産Line5Box1.Location = New System.Drawing.Point(122, 178)
        Me.航空機生産Line5Box1.Name = "航空機生産Line5Box1"
        Me.航空機生産Line5Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line5Box1.TabIndex = 296
        Me.航空機生産Line5Box1.Tag = "5"
        '
        '航空機生産Line4Box1
        '
        Me.航空機生産Line4Box1.Location = New System.Drawing.Point(122, 156)
        Me.航空機生産Line4Box1.Name = "航空機生産Line4Box1"
        Me.航空機生産Line4Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line4Box1.TabIndex = 295
        Me.航空機生産Line4Box1.Tag = "4"
        '
        '航空機生産Line3Box1
        '
        Me.航空機生産Line3Box1.Location = New System.Drawing.Point(122, 134)
        Me.航空機生産Line3Box1.Name = "航空機生産Line3Box1"
        Me.航空機生産Line3Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line3Box1.TabIndex = 294
        Me.航空機生産Line3Box1.Tag = "3"
        '
        '航空機生産Line2Box1
        '
        Me.航空機生産Line2Box1.Location = New System.Drawing.Point(122, 112)
        Me.航空機生産Line2Box1.Name = "航空機生産Line2Box1"
        Me.航空機生産Line2Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line2Box1.TabIndex = 293
        Me.航空機生産Line2Box1.Tag = "2"
        '
        '航空機生産Line1Box1
        '
        Me.航空機生産Line1Box1.Location = New System.Drawing.Point(122, 90)
        Me.航空機生産Line1Box1.Name = "航空機生産Line1Box1"
        Me.航空機生産Line1Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line1Box1.TabIndex = 292
        Me.航空機生産Line1Box1.Tag = "1"
        '
        '航空機生産Line8Box1
        '
        Me.航空機生産Line8Box1.Location = New System.Drawing.Point(122, 244)
        Me.航空機生産Line8Box1.Name = "航空機生産Line8Box1"
        Me.航空機生産Line8Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line8Box1.TabIndex = 289
        Me.航空機生産Line8Box1.Tag = "8"
        '
        '航空機生産Line0Box1
        '
        Me.航空機生産Line0Box1.Location = New System.Drawing.Point(122, 68)
        Me.航空機生産Line0Box1.Name = "航空機生産Line0Box1"
        Me.航空機生産Line0Box1.Size = New System.Drawing.Size(90, 19)
        Me.航空機生産Line0Box1.TabIndex = 288
        Me.航空機生産Line0Box1.Tag = "0"
        '
        '航空機生産Line0Box0
        '
        Me.航空機生産Line0Box0.Location = New System.Drawing.Point(35, 68)
        Me.航空機生産Line0Box0.Name = "航空機生産Line0Box0"
        Me.航空機生産Line0Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line0Box0.TabIndex = 286
        Me.航空機生産Line0Box0.Tag = "0"
        '
        '航空機生産Line8Box0
        '
        Me.航空機生産Line8Box0.Location = New System.Drawing.Point(35, 244)
        Me.航空機生産Line8Box0.Name = "航空機生産Line8Box0"
        Me.航空機生産Line8Box0.Size = New System.Drawing.Size(80, 19)
        Me.航空機生産Line8Box0.TabIndex = 285
        Me.航空機生産Line8Box0.Tag = "8"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(281, 52)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(65, 12)
        Me.Label119.TabIndex = 283
        Me.Label119.Text = "生産予定数"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(354, 52)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(44, 12)
        Me.Label117.TabIndex = 281
        Me.Label117.Text = "ターン数"
        '
        '航空機生産GroupBox2
        '
        Me.航空機生産GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.航空機生産GroupBox2.Controls.Add(Me.Label116)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox1)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox2)
        Me.航空機生産GroupBox2.Controls.Add(Me.Label32)
        Me.航空機生産GroupBox2.Controls.Add(Me.Label11)
        Me.航空機生産GroupBox2.Controls.Add(Me.Label10)
        Me.航空機生産GroupBox2.Controls.Add(Me.Label9)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox8)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox6)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox4)
        Me.航空機生産GroupBox2.Controls.Add(Me.Label12)
        Me.航空機生産GroupBox2.Controls.Add(Me.Label13)
        Me.航空機生産GroupBox2.Controls.Add(Me.Label14)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox5)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox7)
        Me.航空機生産GroupBox2.Controls.Add(Me.航空機生産TextBox3)
        Me.航空機生産GroupBox2.Location = New System.Drawing.Point(423, 203)
        Me.航空機生産GroupBox2.Name = "航空機生産GroupBox2"
        Me.航空機生産GroupBox2.Size = New System.Drawing.Size(197, 141)
        Me.航空機生産GroupBox2.TabIndex = 280
        Me.航空機生産GroupBox2.TabStop = False
        Me.航空機生産GroupBox2.Text = "工場ライン："
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(21, 21)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(53, 12)
        Me.Label116.TabIndex = 334
        Me.Label116.Text = "航空機名"
        '
        '航空機生産TextBox1
        '
        Me.航空機生産TextBox1.Location = New System.Drawing.Point(80, 18)
        Me.航空機生産TextBox1.Name = "航空機生産TextBox1"
        Me.航空機生産TextBox1.Size = New System.Drawing.Size(108, 19)
        Me.航空機生産TextBox1.TabIndex = 333
        '
        '航空機生産TextBox2
        '
        Me.航空機生産TextBox2.Location = New System.Drawing.Point(95, 42)
        Me.航空機生産TextBox2.Name = "航空機生産TextBox2"
        Me.航空機生産TextBox2.Size = New System.Drawing.Size(64, 19)
        Me.航空機生産TextBox2.TabIndex = 332
        '
        'Label32
        '
        Me.Label32.AutoSize = True
    End Sub

End Class
