<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 数値入力フォームver003
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.数値入力TrackBar = New System.Windows.Forms.TrackBar
        Me.数値入力ＯＫ_Button = New System.Windows.Forms.Button
        Me.数値入力キャンセルButton = New System.Windows.Forms.Button
        Me.数値入力Buttonクリア = New System.Windows.Forms.Button
        Me.数値入力Button0 = New System.Windows.Forms.Button
        Me.数値入力Button3 = New System.Windows.Forms.Button
        Me.数値入力Button2 = New System.Windows.Forms.Button
        Me.数値入力Button1 = New System.Windows.Forms.Button
        Me.数値入力Button6 = New System.Windows.Forms.Button
        Me.数値入力Button5 = New System.Windows.Forms.Button
        Me.数値入力Button4 = New System.Windows.Forms.Button
        Me.数値入力Button9 = New System.Windows.Forms.Button
        Me.数値入力Button8 = New System.Windows.Forms.Button
        Me.数値入力Button7 = New System.Windows.Forms.Button
        Me.ＭＡＸ_Button = New System.Windows.Forms.Button
        Me.一桁down_Button = New System.Windows.Forms.Button
        Me.十桁down_Button = New System.Windows.Forms.Button
        Me.百桁down_Button = New System.Windows.Forms.Button
        Me.千桁down_Button = New System.Windows.Forms.Button
        Me.万桁down_Button = New System.Windows.Forms.Button
        Me.十万桁down_Button = New System.Windows.Forms.Button
        Me.数値入力TextBox = New System.Windows.Forms.TextBox
        Me.一桁up_Button = New System.Windows.Forms.Button
        Me.十桁up_Button = New System.Windows.Forms.Button
        Me.百桁up_Button = New System.Windows.Forms.Button
        Me.千桁up_Button = New System.Windows.Forms.Button
        Me.万桁up_Button = New System.Windows.Forms.Button
        Me.十万桁up_Button = New System.Windows.Forms.Button
        CType(Me.数値入力TrackBar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        '数値入力TrackBar
        '
        Me.数値入力TrackBar.Location = New System.Drawing.Point(9, 15)
        Me.数値入力TrackBar.Maximum = 255
        Me.数値入力TrackBar.Name = "数値入力TrackBar"
        Me.数値入力TrackBar.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.数値入力TrackBar.RightToLeftLayout = True
        Me.数値入力TrackBar.Size = New System.Drawing.Size(179, 45)
        Me.数値入力TrackBar.TabIndex = 86
        Me.数値入力TrackBar.TickFrequency = 26
        Me.数値入力TrackBar.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        '数値入力ＯＫ_Button
        '
        Me.数値入力ＯＫ_Button.Location = New System.Drawing.Point(211, 205)
        Me.数値入力ＯＫ_Button.Name = "数値入力ＯＫ_Button"
        Me.数値入力ＯＫ_Button.Size = New System.Drawing.Size(108, 23)
        Me.数値入力ＯＫ_Button.TabIndex = 113
        Me.数値入力ＯＫ_Button.Text = "決定"
        Me.数値入力ＯＫ_Button.UseVisualStyleBackColor = True
        '
        '数値入力キャンセルButton
        '
        Me.数値入力キャンセルButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.数値入力キャンセルButton.Location = New System.Drawing.Point(211, 176)
        Me.数値入力キャンセルButton.Name = "数値入力キャンセルButton"
        Me.数値入力キャンセルButton.Size = New System.Drawing.Size(108, 23)
        Me.数値入力キャンセルButton.TabIndex = 112
        Me.数値入力キャンセルButton.Text = "キャンセル"
        Me.数値入力キャンセルButton.UseVisualStyleBackColor = True
        '
        '数値入力Buttonクリア
        '
        Me.数値入力Buttonクリア.Location = New System.Drawing.Point(249, 132)
        Me.数値入力Buttonクリア.Name = "数値入力Buttonクリア"
        Me.数値入力Buttonクリア.Size = New System.Drawing.Size(70, 30)
        Me.数値入力Buttonクリア.TabIndex = 111
        Me.数値入力Buttonクリア.Text = "クリア"
        Me.数値入力Buttonクリア.UseVisualStyleBackColor = True
        '
        '数値入力Button0
        '
        Me.数値入力Button0.Location = New System.Drawing.Point(211, 132)
        Me.数値入力Button0.Name = "数値入力Button0"
        Me.数値入力Button0.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button0.TabIndex = 110
        Me.数値入力Button0.Text = "０"
        Me.数値入力Button0.UseVisualStyleBackColor = True
        '
        '数値入力Button3
        '
        Me.数値入力Button3.Location = New System.Drawing.Point(287, 96)
        Me.数値入力Button3.Name = "数値入力Button3"
        Me.数値入力Button3.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button3.TabIndex = 109
        Me.数値入力Button3.Text = "３"
        Me.数値入力Button3.UseVisualStyleBackColor = True
        '
        '数値入力Button2
        '
        Me.数値入力Button2.Location = New System.Drawing.Point(249, 96)
        Me.数値入力Button2.Name = "数値入力Button2"
        Me.数値入力Button2.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button2.TabIndex = 108
        Me.数値入力Button2.Text = "２"
        Me.数値入力Button2.UseVisualStyleBackColor = True
        '
        '数値入力Button1
        '
        Me.数値入力Button1.Location = New System.Drawing.Point(211, 96)
        Me.数値入力Button1.Name = "数値入力Button1"
        Me.数値入力Button1.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button1.TabIndex = 107
        Me.数値入力Button1.Text = "１"
        Me.数値入力Button1.UseVisualStyleBackColor = True
        '
        '数値入力Button6
        '
        Me.数値入力Button6.Location = New System.Drawing.Point(287, 60)
        Me.数値入力Button6.Name = "数値入力Button6"
        Me.数値入力Button6.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button6.TabIndex = 106
        Me.数値入力Button6.Text = "６"
        Me.数値入力Button6.UseVisualStyleBackColor = True
        '
        '数値入力Button5
        '
        Me.数値入力Button5.Location = New System.Drawing.Point(249, 60)
        Me.数値入力Button5.Name = "数値入力Button5"
        Me.数値入力Button5.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button5.TabIndex = 105
        Me.数値入力Button5.Text = "５"
        Me.数値入力Button5.UseVisualStyleBackColor = True
        '
        '数値入力Button4
        '
        Me.数値入力Button4.Location = New System.Drawing.Point(211, 60)
        Me.数値入力Button4.Name = "数値入力Button4"
        Me.数値入力Button4.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button4.TabIndex = 104
        Me.数値入力Button4.Text = "４"
        Me.数値入力Button4.UseVisualStyleBackColor = True
        '
        '数値入力Button9
        '
        Me.数値入力Button9.Location = New System.Drawing.Point(287, 24)
        Me.数値入力Button9.Name = "数値入力Button9"
        Me.数値入力Button9.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button9.TabIndex = 103
        Me.数値入力Button9.Text = "９"
        Me.数値入力Button9.UseVisualStyleBackColor = True
        '
        '数値入力Button8
        '
        Me.数値入力Button8.Location = New System.Drawing.Point(249, 24)
        Me.数値入力Button8.Name = "数値入力Button8"
        Me.数値入力Button8.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button8.TabIndex = 102
        Me.数値入力Button8.Text = "８"
        Me.数値入力Button8.UseVisualStyleBackColor = True
        '
        '数値入力Button7
        '
        Me.数値入力Button7.Location = New System.Drawing.Point(211, 24)
        Me.数値入力Button7.Name = "数値入力Button7"
        Me.数値入力Button7.Size = New System.Drawing.Size(32, 30)
        Me.数値入力Button7.TabIndex = 101
        Me.数値入力Button7.Text = "７"
        Me.数値入力Button7.UseVisualStyleBackColor = True
        '
        'ＭＡＸ_Button
        '
        Me.ＭＡＸ_Button.Location = New System.Drawing.Point(10, 196)
        Me.ＭＡＸ_Button.Name = "ＭＡＸ_Button"
        Me.ＭＡＸ_Button.Size = New System.Drawing.Size(150, 32)
        Me.ＭＡＸ_Button.TabIndex = 100
        Me.ＭＡＸ_Button.Text = "Ｍａｘ"
        Me.ＭＡＸ_Button.UseVisualStyleBackColor = True
        '
        '一桁down_Button
        '
        Me.一桁down_Button.Location = New System.Drawing.Point(134, 160)
        Me.一桁down_Button.Name = "一桁down_Button"
        Me.一桁down_Button.Size = New System.Drawing.Size(25, 30)
        Me.一桁down_Button.TabIndex = 99
        Me.一桁down_Button.Text = "▼"
        Me.一桁down_Button.UseVisualStyleBackColor = True
        '
        '十桁down_Button
        '
        Me.十桁down_Button.Location = New System.Drawing.Point(109, 160)
        Me.十桁down_Button.Name = "十桁down_Button"
        Me.十桁down_Button.Size = New System.Drawing.Size(25, 30)
        Me.十桁down_Button.TabIndex = 98
        Me.十桁down_Button.Text = "▼"
        Me.十桁down_Button.UseVisualStyleBackColor = True
        '
        '百桁down_Button
        '
        Me.百桁down_Button.Location = New System.Drawing.Point(84, 160)
        Me.百桁down_Button.Name = "百桁down_Button"
        Me.百桁down_Button.Size = New System.Drawing.Size(25, 30)
        Me.百桁down_Button.TabIndex = 97
        Me.百桁down_Button.Text = "▼"
        Me.百桁down_Button.UseVisualStyleBackColor = True
        '
        '千桁down_Button
        '
        Me.千桁down_Button.Location = New System.Drawing.Point(59, 160)
        Me.千桁down_Button.Name = "千桁down_Button"
        Me.千桁down_Button.Size = New System.Drawing.Size(25, 30)
        Me.千桁down_Button.TabIndex = 96
        Me.千桁down_Button.Text = "▼"
        Me.千桁down_Button.UseVisualStyleBackColor = True
        '
        '万桁down_Button
        '
        Me.万桁down_Button.Location = New System.Drawing.Point(34, 160)
        Me.万桁down_Button.Name = "万桁down_Button"
        Me.万桁down_Button.Size = New System.Drawing.Size(25, 30)
        Me.万桁down_Button.TabIndex = 95
        Me.万桁down_Button.Text = "▼"
        Me.万桁down_Button.UseVisualStyleBackColor = True
        '
        '十万桁down_Button
        '
        Me.十万桁down_Button.Location = New System.Drawing.Point(9, 160)
        Me.十万桁down_Button.Name = "十万桁down_Button"
        Me.十万桁down_Button.Size = New System.Drawing.Size(25, 30)
        Me.十万桁down_Button.TabIndex = 92
        Me.十万桁down_Button.Text = "▼"
        Me.十万桁down_Button.UseVisualStyleBackColor = True
        '
        '数値入力TextBox
        '
        Me.数値入力TextBox.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.数値入力TextBox.Location = New System.Drawing.Point(9, 105)
        Me.数値入力TextBox.Name = "数値入力TextBox"
        Me.数値入力TextBox.Size = New System.Drawing.Size(150, 55)
        Me.数値入力TextBox.TabIndex = 94
        Me.数値入力TextBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '一桁up_Button
        '
        Me.一桁up_Button.Location = New System.Drawing.Point(134, 75)
        Me.一桁up_Button.Name = "一桁up_Button"
        Me.一桁up_Button.Size = New System.Drawing.Size(25, 30)
        Me.一桁up_Button.TabIndex = 93
        Me.一桁up_Button.Text = "▲"
        Me.一桁up_Button.UseVisualStyleBackColor = True
        '
        '十桁up_Button
        '
        Me.十桁up_Button.Location = New System.Drawing.Point(109, 75)
        Me.十桁up_Button.Name = "十桁up_Button"
        Me.十桁up_Button.Size = New System.Drawing.Size(25, 30)
        Me.十桁up_Button.TabIndex = 91
        Me.十桁up_Button.Text = "▲"
        Me.十桁up_Button.UseVisualStyleBackColor = True
        '
        '百桁up_Button
        '
        Me.百桁up_Button.Location = New System.Drawing.Point(84, 75)
        Me.百桁up_Button.Name = "百桁up_Button"
        Me.百桁up_Button.Size = New System.Drawing.Size(25, 30)
        Me.百桁up_Button.TabIndex = 90
        Me.百桁up_Button.Text = "▲"
        Me.百桁up_Button.UseVisualStyleBackColor = True
        '
        '千桁up_Button
        '
        Me.千桁up_Button.Location = New System.Drawing.Point(59, 75)
        Me.千桁up_Button.Name = "千桁up_Button"
        Me.千桁up_Button.Size = New System.Drawing.Size(25, 30)
        Me.千桁up_Button.TabIndex = 89
        Me.千桁up_Button.Text = "▲"
        Me.千桁up_Button.UseVisualStyleBackColor = True
        '
        '万桁up_Button
        '
        Me.万桁up_Button.Location = New System.Drawing.Point(34, 75)
        Me.万桁up_Button.Name = "万桁up_Button"
        Me.万桁up_Button.Size = New System.Drawing.Size(25, 30)
        Me.万桁up_Button.TabIndex = 88
        Me.万桁up_Button.Text = "▲"
        Me.万桁up_Button.UseVisualStyleBackColor = True
        '
        '十万桁up_Button
        '
        Me.十万桁up_Button.Location = New System.Drawing.Point(9, 75)
        Me.十万桁up_Button.Name = "十万桁up_Button"
        Me.十万桁up_Button.Size = New System.Drawing.Size(25, 30)
        Me.十万桁up_Button.TabIndex = 87
        Me.十万桁up_Button.Text = "▲"
        Me.十万桁up_Button.UseVisualStyleBackColor = True
        '
        '数値入力フォームver003
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(329, 243)
        Me.Controls.Add(Me.数値入力TrackBar)
        Me.Controls.Add(Me.数値入力ＯＫ_Button)
        Me.Controls.Add(Me.数値入力キャンセルButton)
        Me.Controls.Add(Me.数値入力Buttonクリア)
        Me.Controls.Add(Me.数値入力Button0)
        Me.Controls.Add(Me.数値入力Button3)
        Me.Controls.Add(Me.数値入力Button2)
        Me.Controls.Add(Me.数値入力Button1)
        Me.Controls.Add(Me.数値入力Button6)
        Me.Controls.Add(Me.数値入力Button5)
        Me.Controls.Add(Me.数値入力Button4)
        Me.Controls.Add(Me.数値入力Button9)
        Me.Controls.Add(Me.数値入力Button8)
        Me.Controls.Add(Me.数値入力Button7)
        Me.Controls.Add(Me.ＭＡＸ_Button)
        Me.Controls.Add(Me.一桁down_Button)
        Me.Controls.Add(Me.十桁down_Button)
        Me.Controls.Add(Me.百桁down_Button)
        Me.Controls.Add(Me.千桁down_Button)
        Me.Controls.Add(Me.万桁down_Button)
        Me.Controls.Add(Me.十万桁down_Button)
        Me.Controls.Add(Me.数値入力TextBox)
        Me.Controls.Add(Me.一桁up_Button)
        Me.Controls.Add(Me.十桁up_Button)
        Me.Controls.Add(Me.百桁up_Button)
        Me.Controls.Add(Me.千桁up_Button)
        Me.Controls.Add(Me.万桁up_Button)
        Me.Controls.Add(Me.十万桁up_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "数値入力フォームver003"
        Me.Text = "数値入力フォーム"
        CType(Me.数値入力TrackBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 数値入力TrackBar As System.Windows.Forms.TrackBar
    Friend WithEvents 数値入力ＯＫ_Button As System.Windows.Forms.Button
    Friend WithEvents 数値入力キャンセルButton As System.Windows.Forms.Button
    Friend WithEvents 数値入力Buttonクリア As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button0 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button3 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button2 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button1 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button6 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button5 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button4 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button9 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button8 As System.Windows.Forms.Button
    Friend WithEvents 数値入力Button7 As System.Windows.Forms.Button
    Friend WithEvents ＭＡＸ_Button As System.Windows.Forms.Button
    Friend WithEvents 一桁down_Button As System.Windows.Forms.Button
    Friend WithEvents 十桁down_Button As System.Windows.Forms.Button
    Friend WithEvents 百桁down_Button As System.Windows.Forms.Button
    Friend WithEvents 千桁down_Button As System.Windows.Forms.Button
    Friend WithEvents 万桁down_Button As System.Windows.Forms.Button
    Friend WithEvents 十万桁down_Button As System.Windows.Forms.Button
    Friend WithEvents 数値入力TextBox As System.Windows.Forms.TextBox
    Friend WithEvents 一桁up_Button As System.Windows.Forms.Button
    Friend WithEvents 十桁up_Button As System.Windows.Forms.Button
    Friend WithEvents 百桁up_Button As System.Windows.Forms.Button
    Friend WithEvents 千桁up_Button As System.Windows.Forms.Button
    Friend WithEvents 万桁up_Button As System.Windows.Forms.Button
    Friend WithEvents 十万桁up_Button As System.Windows.Forms.Button
End Class
