<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 航空機選択フォームver004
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
        Me.航空機選択ComboBox1 = New System.Windows.Forms.ComboBox
        Me.航空機選択ComboBox2 = New System.Windows.Forms.ComboBox
        Me.航空機選択CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.航空機選択Button1 = New System.Windows.Forms.Button
        Me.航空機選択Button2 = New System.Windows.Forms.Button
        Me.航空機選択TextBox1 = New System.Windows.Forms.TextBox
        Me.航空機選択フォームver004Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        '航空機選択ComboBox1
        '
        Me.航空機選択ComboBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機選択ComboBox1.FormattingEnabled = True
        Me.航空機選択ComboBox1.Location = New System.Drawing.Point(87, 40)
        Me.航空機選択ComboBox1.Name = "航空機選択ComboBox1"
        Me.航空機選択ComboBox1.Size = New System.Drawing.Size(204, 24)
        Me.航空機選択ComboBox1.TabIndex = 0
        '
        '航空機選択ComboBox2
        '
        Me.航空機選択ComboBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機選択ComboBox2.FormattingEnabled = True
        Me.航空機選択ComboBox2.Location = New System.Drawing.Point(87, 70)
        Me.航空機選択ComboBox2.Name = "航空機選択ComboBox2"
        Me.航空機選択ComboBox2.Size = New System.Drawing.Size(204, 24)
        Me.航空機選択ComboBox2.TabIndex = 1
        '
        '航空機選択CheckBox1
        '
        Me.航空機選択CheckBox1.AutoSize = True
        Me.航空機選択CheckBox1.Location = New System.Drawing.Point(66, 77)
        Me.航空機選択CheckBox1.Name = "航空機選択CheckBox1"
        Me.航空機選択CheckBox1.Size = New System.Drawing.Size(15, 14)
        Me.航空機選択CheckBox1.TabIndex = 3
        Me.航空機選択CheckBox1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "航空機名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(23, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(37, 15)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "機種"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(38, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 15)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "軍"
        '
        '航空機選択Button1
        '
        Me.航空機選択Button1.Location = New System.Drawing.Point(125, 131)
        Me.航空機選択Button1.Name = "航空機選択Button1"
        Me.航空機選択Button1.Size = New System.Drawing.Size(75, 25)
        Me.航空機選択Button1.TabIndex = 8
        Me.航空機選択Button1.Text = "決定"
        Me.航空機選択Button1.UseVisualStyleBackColor = True
        '
        '航空機選択Button2
        '
        Me.航空機選択Button2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.航空機選択Button2.Location = New System.Drawing.Point(216, 131)
        Me.航空機選択Button2.Name = "航空機選択Button2"
        Me.航空機選択Button2.Size = New System.Drawing.Size(75, 25)
        Me.航空機選択Button2.TabIndex = 9
        Me.航空機選択Button2.Text = "キャンセル"
        Me.航空機選択Button2.UseVisualStyleBackColor = True
        '
        '航空機選択TextBox1
        '
        Me.航空機選択TextBox1.Location = New System.Drawing.Point(87, 102)
        Me.航空機選択TextBox1.Name = "航空機選択TextBox1"
        Me.航空機選択TextBox1.Size = New System.Drawing.Size(79, 19)
        Me.航空機選択TextBox1.TabIndex = 10
        '
        '航空機選択フォームver004Label4
        '
        Me.航空機選択フォームver004Label4.AutoSize = True
        Me.航空機選択フォームver004Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.航空機選択フォームver004Label4.Location = New System.Drawing.Point(23, 9)
        Me.航空機選択フォームver004Label4.Name = "航空機選択フォームver004Label4"
        Me.航空機選択フォームver004Label4.Size = New System.Drawing.Size(163, 19)
        Me.航空機選択フォームver004Label4.TabIndex = 11
        Me.航空機選択フォームver004Label4.Text = "生産航空機　選択"
        '
        '航空機選択フォームver004
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(324, 168)
        Me.Controls.Add(Me.航空機選択フォームver004Label4)
        Me.Controls.Add(Me.航空機選択TextBox1)
        Me.Controls.Add(Me.航空機選択Button2)
        Me.Controls.Add(Me.航空機選択Button1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.航空機選択CheckBox1)
        Me.Controls.Add(Me.航空機選択ComboBox2)
        Me.Controls.Add(Me.航空機選択ComboBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "航空機選択フォームver004"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "航空機選択フォーム"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents 航空機選択ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents 航空機選択ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents 航空機選択CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents 航空機選択Button1 As System.Windows.Forms.Button
    Friend WithEvents 航空機選択Button2 As System.Windows.Forms.Button
    Friend WithEvents 航空機選択TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents 航空機選択フォームver004Label4 As System.Windows.Forms.Label
End Class
