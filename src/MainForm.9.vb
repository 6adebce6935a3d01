' Edits the values of one base on the main form and writes the changed ones back into the SaveData
' byte array. Each click handler needs a base picked in 根拠地ComboBox. It opens 数値入力フォームver003
' modally with the current value and an upper bound. When OK returns a different number, it stores
' that number in the field's 入力値 variable and paints the text box red. データ変更 later gets the
' selected base's start offset from 根拠地バッファ, turns each red box white and calls the matching
' writer, which splits the value with バイト分解 and stores one, two or four bytes at a fixed distance
' from that offset. The red back colour is the only record of which fields are pending, so
' anything else that recolours these boxes changes what gets written.
Partial Public Class MainForm
    Inherits Form


    ''' <summary>
    ''' Clicking 重油TextBox edits 重油入力値 through the numeric dialog; every handler below repeats this
    ''' flow and differs only in the text box, the 入力値 field and the upper bound passed to the
    ''' dialog.
    ''' </summary>
    Private Sub 重油TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 重油TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        ' SelectedIndex -1 means no base is chosen, so the handler shows the prompt and returns
        ' before any dialog is built, leaving the value and the box colour untouched.
        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(重油入力値)
        ' The old value is captured before the dialog opens so the OK result can be compared
        ' against it; the dialog is also given the same number as 入力以前の数値.
        Dim NewNumberForm As New 数値入力フォームver003
        ' The dialog receives this form as Opener, and after it closes the new number is read from
        ' this form's own 入力数字 field rather than from the dialog object.
        NewNumberForm.Opener = Me
        ' FormNumber is reset to 0 on this form and then handed to the dialog as a Byte.
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        ' 999999 is the largest number the dialog is told to accept here; 重油データ変更 later stores
        ' this value in four bytes.
        NewNumberForm.ＭＡＸ入力数字 = 999999
        NewNumberForm.入力以前の数値 = CInt(重油入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            ' Only a changed value marks the field. Entering the old number again leaves the
            ' colour and 重油入力値 as they were, so a red mark from an earlier edit survives. Example:
            ' old 1000, OK with 1500, so the box turns red, shows 1500 and 重油入力値 becomes 1500.
            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                重油TextBox.BackColor = Color.Red
                重油TextBox.Text = CStr(入力数字)
                重油入力値 = CUInt(入力数字)

            End If

        End If
        ' Disposal runs on both the OK and cancel paths, because a form shown with ShowDialog is
        ' not disposed when it closes.
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' Same flow as the 重油 handler, applied to ガソリン入力値 with the same 999999 bound.
    ''' </summary>
    Private Sub ガソリンTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ガソリンTextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(ガソリン入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 999999
        NewNumberForm.入力以前の数値 = CInt(ガソリン入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            ' Turning ガソリンTextBox red is what makes データ変更 call ガソリンデータ変更 on its next run.
            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                ガソリンTextBox.BackColor = Color.Red
                ガソリンTextBox.Text = CStr(入力数字)
                ガソリン入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' Same flow for 鉄入力値, bounded at 999999.
    ''' </summary>
    Private Sub 鉄TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 鉄TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(鉄入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 999999
        NewNumberForm.入力以前の数値 = CInt(鉄入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                鉄TextBox.BackColor = Color.Red
                鉄TextBox.Text = CStr(入力数字)
                鉄入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' Same flow for アルミ入力値, bounded at 999999.
    ''' </summary>
    Private Sub アルミTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アルミTextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(アルミ入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 999999
        NewNumberForm.入力以前の数値 = CInt(アルミ入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                アルミTextBox.BackColor = Color.Red
                アルミTextBox.Text = CStr(入力数字)
                アルミ入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    Private Sub 戦闘部隊TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘部隊TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(戦闘部隊入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        ' Unit counts are capped at 255 because 戦闘部隊データ変更 stores the value as one byte with CByte,
        ' which raises OverflowException above 255 under default overflow checking.
        NewNumberForm.ＭＡＸ入力数字 = 255
        NewNumberForm.入力以前の数値 = CInt(戦闘部隊入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                戦闘部隊TextBox.BackColor = Color.Red
                戦闘部隊TextBox.Text = CStr(入力数字)
                戦闘部隊入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' Same flow for 設営部隊入力値, which is also written as a single byte.
    ''' </summary>
    Private Sub 設営部隊TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 設営部隊TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(設営部隊入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        ' 255 matches the one-byte slot at offset +44 written by 設営部隊データ変更.
        NewNumberForm.ＭＡＸ入力数字 = 255
        NewNumberForm.入力以前の数値 = CInt(設営部隊入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                設営部隊TextBox.BackColor = Color.Red
                設営部隊TextBox.Text = CStr(入力数字)
                設営部隊入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    Private Sub 整備部隊TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 整備部隊TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(整備部隊入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        ' 255 matches the one-byte slot at offset +45 written by 整備部隊データ変更.
        NewNumberForm.ＭＡＸ入力数字 = 255
        NewNumberForm.入力以前の数値 = CInt(整備部隊入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                整備部隊TextBox.BackColor = Color.Red
                整備部隊TextBox.Text = CStr(入力数字)
                整備部隊入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' The proficiency handlers follow the same flow with a bound of 9999 instead of the resource
    ''' bound.
    ''' </summary>
    Private Sub 戦闘機練度４TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度４TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(戦闘機練度４入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        ' 9999 is the upper limit passed to the dialog for all four fighter proficiency fields.
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(戦闘機練度４入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                戦闘機練度４TextBox.BackColor = Color.Red
                戦闘機練度４TextBox.Text = CStr(入力数字)
                戦闘機練度４入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    Private Sub 戦闘機練度３TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度３TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(戦闘機練度３入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(戦闘機練度３入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                戦闘機練度３TextBox.BackColor = Color.Red
                戦闘機練度３TextBox.Text = CStr(入力数字)
                戦闘機練度３入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    Private Sub 戦闘機練度２TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度２TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(戦闘機練度２入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(戦闘機練度２入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                戦闘機練度２TextBox.BackColor = Color.Red
                戦闘機練度２TextBox.Text = CStr(入力数字)
                戦闘機練度２入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    Private Sub 戦闘機練度１TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 戦闘機練度１TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(戦闘機練度１入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(戦闘機練度１入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                戦闘機練度１TextBox.BackColor = Color.Red
                戦闘機練度１TextBox.Text = CStr(入力数字)
                戦闘機練度１入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' The bomber proficiency handlers use the same 9999 bound as the fighter ones.
    ''' </summary>
    Private Sub 爆撃機練度４TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 爆撃機練度４TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(爆撃機練度４入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(爆撃機練度４入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                爆撃機練度４TextBox.BackColor = Color.Red
                爆撃機練度４TextBox.Text = CStr(入力数字)
                爆撃機練度４入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    Private Sub 爆撃機練度３TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 爆撃機練度３TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(爆撃機練度３入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(爆撃機練度３入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                爆撃機練度３TextBox.BackColor = Color.Red
                爆撃機練度３TextBox.Text = CStr(入力数字)
                爆撃機練度３入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' This handler is wired to BomberProficiency2TextBox rather than a 爆撃機練度２TextBox. データ変更 checks
    ''' that same control, so the red mark set here is the one it looks for.
    ''' </summary>
    Private Sub 爆撃機練度２TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BomberProficiency2TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(爆撃機練度２入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(爆撃機練度２入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                BomberProficiency2TextBox.BackColor = Color.Red
                BomberProficiency2TextBox.Text = CStr(入力数字)
                爆撃機練度２入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub


    ''' <summary>
    ''' As with level 2, the level 1 bomber field lives on BomberProficiency1TextBox, and データ変更
    ''' reads that control's colour.
    ''' </summary>
    Private Sub 爆撃機練度１TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles BomberProficiency1TextBox.MouseClick
        'メッセージクリア
        根拠地メッセージTextBox.Text = ""

        If 根拠地ComboBox.SelectedIndex = -1 Then

            根拠地メッセージTextBox.Text = "根拠地を選んでください"
            Exit Sub

        End If

        '数字入力フォームを開く
        Dim 比較入力値 As Integer
        比較入力値 = CInt(爆撃機練度１入力値)
        Dim NewNumberForm As New 数値入力フォームver003
        NewNumberForm.Opener = Me
        FormNumber = 0
        NewNumberForm.FormNumber = CByte(FormNumber)
        NewNumberForm.ＭＡＸ入力数字 = 9999
        NewNumberForm.入力以前の数値 = CInt(爆撃機練度１入力値)
        NewNumberForm.泊地無限フラッグ = 0


        'OKボタンが押されたら
        If NewNumberForm.ShowDialog(Me) = DialogResult.OK Then

            If 入力数字 <> 比較入力値 Then
                '制御フラッグ追加記述
                受付拒否()
                BomberProficiency1TextBox.BackColor = Color.Red
                BomberProficiency1TextBox.Text = CStr(入力数字)
                爆撃機練度１入力値 = CUInt(入力数字)

            End If

        End If
        NewNumberForm.Dispose()
    End Sub

    '■■■■■■■■■■■■■■■■■
    '変更されたデータのセーブデータへの適用
    Private Sub データ変更()

        '01.インデックス取得
        Me.根拠地セレクト_インデックス = Me.根拠地ComboBox.SelectedIndex
        ' Row 0 of 根拠地バッファ maps the combo-box position to this base's start offset in SaveData.
        ' Every writer below adds its own fixed distance to 根拠地インデックス, so this must be set before
        ' any of them runs, and a base must be selected. Example: the third entry reads 根拠地バッファ(0,
        ' 2).
        Me.根拠地インデックス = CUInt(Me.根拠地バッファ(0, 根拠地セレクト_インデックス))

        '02.適用関数呼び出し
        If Me.飛行場TextBox.BackColor = Color.Red Then
            ' Each pending box is turned white as it is applied, so calling データ変更 again without
            ' new edits writes nothing for that field.
            Me.飛行場TextBox.BackColor = Color.White
            Call 飛行場データ変更()
        End If
        '<add> 10/26/2004
        If Me.平地TextBox.BackColor = Color.Red Then
            Me.平地TextBox.BackColor = Color.White
            Call 平地データ変更()
        End If
        If Me.泊地TextBox.BackColor = Color.Red Then
            Me.泊地TextBox.BackColor = Color.White
            Call 泊地データ変更()
        End If
        If Me.防御施設TextBox.BackColor = Color.Red Then
            Me.防御施設TextBox.BackColor = Color.White
            Call 防御施設データ変更()
        End If
        If Me.工場種類TextBox.BackColor = Color.Red Then
            Me.工場種類TextBox.BackColor = Color.White
            Call 工場種類データ変更()
        End If

        ' While the factory-capacity box carries the form's background colour instead of white or
        ' red, the value is forced to 0 and written on every call. A red box is written with its
        ' entered value instead.
        If Me.工場最大能力TextBox.BackColor = CType(フォームバックカラー, Color) Then
            Me.工場最大能力入力値 = 0
            Call 工場最大能力データ変更()
        End If
        If Me.工場最大能力TextBox.BackColor = Color.Red Then
            ' For these three fields the writer runs before the colour reset. The bytes written
            ' are the same either way, since the writer reads only the 入力値 field and 根拠地インデックス.
            Call 工場最大能力データ変更()
            Me.工場最大能力TextBox.BackColor = Color.White
        End If

        ' Same background-colour rule as factory capacity: this colour means 0 is written to
        ' +36/+37 on each call.
        If Me.工場現在能力TextBox.BackColor = CType(フォームバックカラー, Color) Then
            Me.工場現在能力入力値 = 0
            Call 工場現在能力データ変更()
        End If
        If Me.工場現在能力TextBox.BackColor = Color.Red Then
            Call 工場現在能力データ変更()
            Me.工場現在能力TextBox.BackColor = Color.White
        End If

        If Me.資源種類TextBox.BackColor = Color.Red Then
            Me.資源種類TextBox.BackColor = Color.White
            Call 資源種類データ変更()
        End If

        ' Same rule for 資源生産: with the form background colour, a 0 is written across all four
        ' bytes at +38..+41.
        If Me.資源生産TextBox.BackColor = CType(フォームバックカラー, Color) Then
            Me.資源生産入力値 = 0
            Call 資源生産データ変更()
        End If
        If Me.資源生産TextBox.BackColor = Color.Red Then
            Call 資源生産データ変更()
            Me.資源生産TextBox.BackColor = Color.White
        End If

        If Me.戦闘部隊TextBox.BackColor = Color.Red Then
            Me.戦闘部隊TextBox.BackColor = Color.White
            Call 戦闘部隊データ変更()
        End If
        If Me.設営部隊TextBox.BackColor = Color.Red Then
            Me.設営部隊TextBox.BackColor = Color.White
            Call 設営部隊データ変更()
        End If
        If Me.整備部隊TextBox.BackColor = Color.Red Then
            Me.整備部隊TextBox.BackColor = Color.White
            Call 整備部隊データ変更()
        End If
        If Me.食料TextBox.BackColor = Color.Red Then
            Me.食料TextBox.BackColor = Color.White
            Call 食料データ変更()
        End If
        '<update> 10/26/2004
        If Me.原油TextBox.BackColor = Color.Red Then
            Me.原油TextBox.BackColor = Color.White
            Call 原油データ変更()
        End If
        If Me.鉄鉱石TextBox.BackColor = Color.Red Then
            Me.鉄鉱石TextBox.BackColor = Color.White
            Call 鉄鉱石データ変更()
        End If
        If Me.ボーキサイトTextBox.BackColor = Color.Red Then
            Me.ボーキサイトTextBox.BackColor = Color.White
            Call ボーキサイトデータ変更()
        End If
        If Me.石炭TextBox.BackColor = Color.Red Then
            Me.石炭TextBox.BackColor = Color.White
            Call 石炭データ変更()
        End If
        If Me.弾薬TextBox.BackColor = Color.Red Then
            Me.弾薬TextBox.BackColor = Color.White
            Call 弾薬データ変更()
        End If
        ' From here on every check has the same shape: a red box is reset to white and its writer
        ' is called.
        If Me.重油TextBox.BackColor = Color.Red Then
            Me.重油TextBox.BackColor = Color.White
            Call 重油データ変更()
        End If
        If Me.ガソリンTextBox.BackColor = Color.Red Then
            Me.ガソリンTextBox.BackColor = Color.White
            Call ガソリンデータ変更()
        End If
        If Me.鉄TextBox.BackColor = Color.Red Then
            Me.鉄TextBox.BackColor = Color.White
            Call 鉄データ変更()
        End If
        If Me.アルミTextBox.BackColor = Color.Red Then
            Me.アルミTextBox.BackColor = Color.White
            Call アルミデータ変更()
        End If
        If Me.戦闘機練度４TextBox.BackColor = Color.Red Then
            Me.戦闘機練度４TextBox.BackColor = Color.White
            Call 戦闘機練度４データ変更()
        End If
        If Me.戦闘機練度３TextBox.BackColor = Color.Red Then
            Me.戦闘機練度３TextBox.BackColor = Color.White
            Call 戦闘機練度３データ変更()
        End If
        If Me.戦闘機練度２TextBox.BackColor = Color.Red Then
            Me.戦闘機練度２TextBox.BackColor = Color.White
            Call 戦闘機練度２データ変更()
        End If
        If Me.戦闘機練度１TextBox.BackColor = Color.Red Then
            Me.戦闘機練度１TextBox.BackColor = Color.White
            Call 戦闘機練度１データ変更()
        End If
        If Me.爆撃機練度４TextBox.BackColor = Color.Red Then
            Me.爆撃機練度４TextBox.BackColor = Color.White
            Call 爆撃機練度４データ変更()
        End If
        If Me.爆撃機練度３TextBox.BackColor = Color.Red Then
            Me.爆撃機練度３TextBox.BackColor = Color.White
            Call 爆撃機練度３データ変更()
        End If
        ' The two lowest bomber proficiency fields are detected through the BomberProficiency
        ' controls that their click handlers paint red.
        If Me.BomberProficiency2TextBox.BackColor = Color.Red Then
            Me.BomberProficiency2TextBox.BackColor = Color.White
            Call 爆撃機練度２データ変更()
        End If
        If Me.BomberProficiency1TextBox.BackColor = Color.Red Then
            Me.BomberProficiency1TextBox.BackColor = Color.White
            Call 爆撃機練度１データ変更()
        End If

        ' The flag is cleared only after every pending field has been applied.
        Me.根拠地整備表示数値変更フラッグ = 0

    End Sub


    '01.飛行場
    Private Sub 飛行場データ変更()

        ' 分解タイプ 0 is paired with a two-byte write: バイト２ goes to the lower address and バイト１ to the
        ' next one.
        Dim 分解タイプ As Integer = 0
        Call バイト分解(分解タイプ, CInt(Me.飛行場入力値))
        ' Example: with 根拠地インデックス 1000, the 飛行場 value occupies SaveData(1004) and SaveData(1005).
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 4)
        Me.SaveData(Cnt) = Me.バイト２
        Me.SaveData(Cnt + 1) = Me.バイト１

    End Sub


    '02.平地
    '<add> 10/26/2004
    Private Sub 平地データ変更()

        Dim 分解タイプ As Integer = 0
        Call バイト分解(分解タイプ, CInt(Me.平地入力値))
        ' 平地 sits just before 飛行場 in the base record, at +2 and +3.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 2)
        Me.SaveData(Cnt) = Me.バイト２
        Me.SaveData(Cnt + 1) = Me.バイト１

    End Sub

    '03.泊地
    Private Sub 泊地データ変更()

        Dim 分解タイプ As Integer = 0
        Call バイト分解(分解タイプ, CInt(Me.泊地入力値))
        ' 泊地 takes two bytes at +32 and +33, just before 工場現在能力 at +36.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 32)
        Me.SaveData(Cnt) = Me.バイト２
        Me.SaveData(Cnt + 1) = Me.バイト１

    End Sub


    '04.防御施設
    '<add> 10/26/2004
    Private Sub 防御施設データ変更()

        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 42)
        ' 防御施設 is a single byte at +42, so 防御施設入力値 must already be within 0–255 or CByte raises
        ' OverflowException.
        Me.SaveData(Cnt) = CByte(Me.防御施設入力値)

    End Sub


    '05.工場種類
    '<add> 10/26/2004
    Private Sub 工場種類データ変更()

        ' 工場種類 is one byte at +6, directly after the 飛行場 bytes at +4 and +5.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 6)
        Me.SaveData(Cnt) = CByte(Me.工場種類入力値)

    End Sub


    '06.工場最大能力
    '<add> 10/26/2004
    Private Sub 工場最大能力データ変更()

        Dim 分解タイプ As Integer = 0
        Call バイト分解(分解タイプ, CInt(Me.工場最大能力入力値))
        ' 工場最大能力 sits far from the other factory fields, at +480/+481. A 0 written here is how the
        ' background-colour case in データ変更 clears it.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 480)
        Me.SaveData(Cnt) = Me.バイト２
        Me.SaveData(Cnt + 1) = Me.バイト１

    End Sub


    '07.工場現在能力
    '<add> 10/26/2004
    Private Sub 工場現在能力データ変更()

        Dim 分解タイプ As Integer = 0
        Call バイト分解(分解タイプ, CInt(Me.工場現在能力入力値))
        ' 工場現在能力 is at +36/+37, directly before the four 資源生産 bytes.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 36)
        Me.SaveData(Cnt) = Me.バイト２
        Me.SaveData(Cnt + 1) = Me.バイト１

    End Sub


    '08.資源種類
    '<add> 10/26/2004
    Private Sub 資源種類データ変更()

        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 7)
        ' 資源種類 is one byte at +7, right after 工場種類 at +6.
        Me.SaveData(Cnt) = CByte(Me.資源種類入力値)

    End Sub


    '09.資源生産
    '<add> 10/26/2004
    Private Sub 資源生産データ変更()

        ' 分解タイプ 1 is paired with a four-byte write, バイト４ first. The bytes go to +38, +39, +40 and
        ' +41, ending just before 防御施設 at +42.
        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.資源生産入力値))
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 38)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


    '10.戦闘部隊
    '<add> 10/26/2004
    Private Sub 戦闘部隊データ変更()

        ' 戦闘部隊, 設営部隊 and 整備部隊 occupy the consecutive single bytes +43, +44 and +45, which is why
        ' their click handlers cap input at 255.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 43)
        Me.SaveData(Cnt) = CByte(Me.戦闘部隊入力値)

    End Sub


    '11.設営部隊
    '<add> 10/26/2004
    Private Sub 設営部隊データ変更()

        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 44)
        Me.SaveData(Cnt) = CByte(Me.設営部隊入力値)

    End Sub


    '12.整備部隊
    '<add> 10/26/2004
    Private Sub 整備部隊データ変更()

        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 45)
        Me.SaveData(Cnt) = CByte(Me.整備部隊入力値)

    End Sub


    '13.食料
    '<add> 10/26/2004
    Private Sub 食料データ変更()

        ' 食料 takes four bytes at +310..+313, the last of the packed stock fields that starts at
        ' 原油.
        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.食料入力値))
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 310)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


    '14.原油
    '<add> 10/26/2004
    Private Sub 原油データ変更()

        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.原油入力値))
        ' The four-byte stock fields are packed back to back: 原油 +294, 鉄鉱石 +298, 石炭 +302, ボーキサイト
        ' +306, 食料 +310. 弾薬 and 重油 follow later at +322 and +326.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 294)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


    '15.鉄鉱石
    '<add> 10/26/2004
    Private Sub 鉄鉱石データ変更()

        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.鉄鉱石入力値))
        ' 鉄鉱石 fills +298..+301, ending exactly where 石炭 begins.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 298)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


    '16.ボーキサイト
    '<add> 10/26/2004
    Private Sub ボーキサイトデータ変更()

        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.ボーキサイト入力値))
        ' ボーキサイト lies after 石炭 in the layout (+306 against +302) but is applied earlier in データ変更.
        ' The order does not matter because the four-byte ranges never overlap.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 306)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


    '17.石炭
    '---------------------------
    Private Sub 石炭データ変更()

        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.石炭入力値))
        ' 石炭 fills +302..+305, between 鉄鉱石 and ボーキサイト.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 302)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


    '18.弾薬
    Private Sub 弾薬データ変更()

        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.弾薬入力値))
        ' 弾薬 occupies +322..+325, immediately followed by 重油 at +326.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 322)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


    '19.重油
    Private Sub 重油データ変更()

        Dim 分解タイプ As Integer = 1
        Call バイト分解(分解タイプ, CInt(Me.重油入力値))
        ' Example: base offset 2000 and 重油入力値 1500, so SaveData(2326) to SaveData(2329) receive
        ' バイト４, バイト３, バイト２ and バイト１ from バイト分解, in that order.
        Dim Cnt As Integer = CInt(Me.根拠地インデックス + 326)
        Me.SaveData(Cnt) = Me.バイト４
        Me.SaveData(Cnt + 1) = Me.バイト３
        Me.SaveData(Cnt + 2) = Me.バイト２
        Me.SaveData(Cnt + 3) = Me.バイト１

    End Sub


End Class
