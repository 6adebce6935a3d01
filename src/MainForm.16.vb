' Handles mouse clicks on MainForm's aircraft-performance edit boxes. Each box has its own
' handler, and every handler follows the same path. It first clears the message box and stops with
' a notice if no aircraft is selected in the ComboBox. Otherwise it configures a modal
' 数値入力フォームver003 with the box's current backing value, an upper bound and flags, then shows it.
' Only an OK result whose form-level 入力数字 differs from the captured previous value calls
' 航空機性能変更受付拒否, turns the box red, shows the number and stores it in the box's backing field. Each
' handler sets the shared FormNumber field to 3 before its dialog and disposes the dialog
' afterwards.
Partial Public Class MainForm
    ''' <summary>
    ''' Edits 航空機性能変更攻爆入力値 through a modal number dialog. The message box is cleared first, so a
    ''' notice from an earlier click never survives a new one. A later click reopens the dialog
    ''' seeded with whatever value was last stored.
    ''' </summary>
    Private Sub 航空機性能変更攻爆TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更攻爆TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        ' SelectedIndex is -1 when the ComboBox has no selected item. The handler then only writes
        ' a notice and opens no dialog, so no field can be edited before an aircraft is chosen.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        ' The current value is captured before the dialog opens, and the comparison after OK uses
        ' this copy. An OK that returns the same number therefore counts as no change and leaves
        ' the box untouched.
        Dim 以前の数値 As Integer = 航空機性能変更攻爆入力値
        Dim NewInputForm As New 数値入力フォームver003
        ' The dialog gets this form as Opener. The outcome is read afterwards from this form's own
        ' 入力数字, not from any property of the dialog.
        NewInputForm.Opener = Me
        ' FormNumber is a field of this form and is set before ShowDialog, so it holds 3 for as
        ' long as the dialog is open. CByte on the next line would throw OverflowException outside
        ' 0 to 255, which 3 never reaches.
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' The upper bound is 9 here, as for the 防戦, 防爆 and all 高々度性能 boxes. Other groups pass 99
        ' or 32767.
        NewInputForm.ＭＡＸ入力数字 = 9
        ' The dialog is seeded with the same value that was captured in 以前の数値, so both start from
        ' one number.
        NewInputForm.入力以前の数値 = 航空機性能変更攻爆入力値
        NewInputForm.泊地無限フラッグ = 0
        ' Any result other than OK, such as Cancel or closing the window, skips the update. The
        ' field keeps its old value and the message box stays empty.
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Example: with 以前の数値 = 4, an OK with 入力数字 = 4 changes nothing. An OK with 入力数字 = 7
            ' runs the block, turning the box red, showing 7 and storing 7 in 航空機性能変更攻爆入力値.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                航空機性能変更攻爆TextBox.BackColor = Color.Red
                航空機性能変更攻爆TextBox.Text = 入力数字
                航空機性能変更攻爆入力値 = 入力数字
            End If
        End If
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        ' Each click builds a fresh instance rather than reusing one.
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Same flow as the 攻爆 handler, applied to 航空機性能変更防戦入力値 and its text box, with the same
    ''' single-digit bound.
    ''' </summary>
    Private Sub 航空機性能変更防戦TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更防戦TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        ' This guard runs before any dialog is created, so a click with no aircraft selected
        ' allocates nothing.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        ' The comparison after the dialog is made against this snapshot, not against the text
        ' shown in the box.
        Dim 以前の数値 As Integer = 航空機性能変更防戦入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' The single-digit bound of 9 matches the other 航空機性能変更 boxes in this group.
        NewInputForm.ＭＡＸ入力数字 = 9
        NewInputForm.入力以前の数値 = 航空機性能変更防戦入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' 航空機性能変更受付拒否 is called only on a real change, and before the box and its field are
            ' updated. Nothing in these handlers ever sets the colour back, so the box stays red
            ' even if a later edit returns it to its first value.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                航空機性能変更防戦TextBox.BackColor = Color.Red
                航空機性能変更防戦TextBox.Text = 入力数字
                航空機性能変更防戦入力値 = 入力数字
            End If
        End If
        ' The dialog is disposed on both the OK and the non-OK path, since this line follows the
        ' whole If block.
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 航空機性能変更防爆入力値 in the same way as the 攻爆 and 防戦 boxes, bounded by 9.
    ''' </summary>
    Private Sub 航空機性能変更防爆TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更防爆TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        ' With no aircraft chosen, the click only produces the notice in the message box.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 航空機性能変更防爆入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        ' FormNumber is reassigned to 3 on every click, whatever value it held before.
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 9
        NewInputForm.入力以前の数値 = 航空機性能変更防爆入力値
        NewInputForm.泊地無限フラッグ = 0
        ' Only OK leads to the comparison. Any other result leaves the box and 航空機性能変更防爆入力値 as
        ' they were.
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                航空機性能変更防爆TextBox.BackColor = Color.Red
                航空機性能変更防爆TextBox.Text = 入力数字
                航空機性能変更防爆入力値 = 入力数字
            End If
        End If
        ' Explicit disposal frees the dialog created at the start of this handler.
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Handles the 移動 group's bomb box. The flow is the same as above, but the bound is two digits.
    ''' </summary>
    Private Sub 移動爆弾TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        ' Captured before the dialog, so that an unchanged OK does not mark the box.
        Dim 以前の数値 As Integer = 移動爆弾入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' The bound rises to 99 for the 爆弾, 弾数, 命中 and ガソリン boxes of the 移動, 偵察 and 装備 groups.
        ' This compares with 9 for the performance ratings.
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 移動爆弾入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Example: 移動爆弾入力値 = 12 and an OK with 入力数字 = 30 makes the box red, shows 30 and
            ' stores 30. An OK with 12 does nothing.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                移動爆弾TextBox.BackColor = Color.Red
                移動爆弾TextBox.Text = 入力数字
                移動爆弾入力値 = 入力数字
            End If
        End If
        ' Released after use, as in every handler here.
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 移動弾数入力値 with a bound of 99, following the shared guard, dialog and compare steps.
    ''' </summary>
    Private Sub 移動弾数TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        ' This snapshot decides whether the accepted value counts as a change.
        Dim 以前の数値 As Integer = 移動弾数入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' Two-digit bound, the same as the other 弾数 boxes.
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 移動弾数入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The red colour, the text and the backing field are all updated together, and only
            ' inside this branch.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                移動弾数TextBox.BackColor = Color.Red
                移動弾数TextBox.Text = 入力数字
                移動弾数入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 移動命中入力値 with a bound of 99.
    ''' </summary>
    Private Sub 移動命中TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        ' Every handler in this file checks the same ComboBox, so all boxes share one selected
        ' aircraft.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 移動命中入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' 命中 boxes use 99 in every group.
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 移動命中入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' An unchanged value skips 航空機性能変更受付拒否 as well as the colour change.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                移動命中TextBox.BackColor = Color.Red
                移動命中TextBox.Text = 入力数字
                移動命中入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 移動航続距離入力値. This box allows the widest range of any in the 移動 group.
    ''' </summary>
    Private Sub 移動航続距離TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 移動航続距離入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' 32767 is the largest value of a 16-bit signed integer. All three 航続距離 handlers pass it
        ' as the bound.
        NewInputForm.ＭＡＸ入力数字 = 32767
        NewInputForm.入力以前の数値 = 移動航続距離入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Example: 移動航続距離入力値 = 1200 and an OK with 入力数字 = 1500 stores 1500 and marks the box
            ' red.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                移動航続距離TextBox.BackColor = Color.Red
                移動航続距離TextBox.Text = 入力数字
                移動航続距離入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 移動ガソリン入力値. It is one of the three ガソリン handlers that configure the dialog differently
    ''' from the rest.
    ''' </summary>
    Private Sub 移動ガソリンTextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        ' The previous value is captured before the dialog can run, exactly as in the other
        ' handlers.
        Dim 以前の数値 As Integer = 移動ガソリン入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 移動ガソリン入力値
        ' Only the three ガソリン handlers pass 252 as 泊地無限フラッグ. Every other handler passes 0.
        NewInputForm.泊地無限フラッグ = 252
        ' 他に伝えたい文字1 is set only in the ガソリン handlers. All the others leave it unset.
        NewInputForm.他に伝えたい文字1 = "ガソリンの"
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The value accepted here goes through the same compare-and-store step as the other
            ' boxes, regardless of the different flag passed in.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                移動ガソリンTextBox.BackColor = Color.Red
                移動ガソリンTextBox.Text = 入力数字
                移動ガソリン入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 移動高々度性能入力値 with a single-digit bound, like the other 高々度性能 boxes.
    ''' </summary>
    Private Sub 移動高々度性能TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 移動高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 移動高々度性能入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' 9 is the bound for every 高々度性能 box in the 移動, 偵察 and 装備１ groups.
        NewInputForm.ＭＡＸ入力数字 = 9
        NewInputForm.入力以前の数値 = 移動高々度性能入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A change calls 航空機性能変更受付拒否 before the box and field are written.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                移動高々度性能TextBox.BackColor = Color.Red
                移動高々度性能TextBox.Text = 入力数字
                移動高々度性能入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The 偵察 group repeats the 移動 handlers box for box, with identical bounds and flags, starting
    ''' with 偵察爆弾入力値.
    ''' </summary>
    Private Sub 偵察爆弾TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 偵察爆弾入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' Two-digit bound for the bomb box.
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 偵察爆弾入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' As in the 移動 group, only a differing OK result marks the box.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                偵察爆弾TextBox.BackColor = Color.Red
                偵察爆弾TextBox.Text = 入力数字
                偵察爆弾入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 偵察弾数入力値 with a bound of 99.
    ''' </summary>
    Private Sub 偵察弾数TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 偵察弾数入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 偵察弾数入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Cancel or an equal value leaves 偵察弾数入力値 untouched.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                偵察弾数TextBox.BackColor = Color.Red
                偵察弾数TextBox.Text = 入力数字
                偵察弾数入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 偵察命中入力値 with a bound of 99.
    ''' </summary>
    Private Sub 偵察命中TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 偵察命中入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' Two-digit bound, shared by all 命中 boxes.
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 偵察命中入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                偵察命中TextBox.BackColor = Color.Red
                偵察命中TextBox.Text = 入力数字
                偵察命中入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 偵察航続距離入力値 with the 32767 bound used by every 航続距離 box.
    ''' </summary>
    Private Sub 偵察航続距離TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 偵察航続距離入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' The same 16-bit signed maximum as the 移動 and 装備 航続距離 handlers.
        NewInputForm.ＭＡＸ入力数字 = 32767
        NewInputForm.入力以前の数値 = 偵察航続距離入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                偵察航続距離TextBox.BackColor = Color.Red
                偵察航続距離TextBox.Text = 入力数字
                偵察航続距離入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The 偵察 ガソリン handler also passes 252 and the extra text, matching the 移動 and 装備２ ガソリン
    ''' handlers.
    ''' </summary>
    Private Sub 偵察ガソリンTextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 偵察ガソリン入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 偵察ガソリン入力値
        ' The flag value 252 appears only in the ガソリン handlers.
        NewInputForm.泊地無限フラッグ = 252
        NewInputForm.他に伝えたい文字1 = "ガソリンの"
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Example: 偵察ガソリン入力値 = 40 and an OK with 入力数字 = 55 shows 55 in red and stores it.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                偵察ガソリンTextBox.BackColor = Color.Red
                偵察ガソリンTextBox.Text = 入力数字
                偵察ガソリン入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 偵察高々度性能入力値, bounded by 9.
    ''' </summary>
    Private Sub 偵察高々度性能TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 偵察高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 偵察高々度性能入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 9
        NewInputForm.入力以前の数値 = 偵察高々度性能入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A changed value is stored in 偵察高々度性能入力値 and shown in red.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                偵察高々度性能TextBox.BackColor = Color.Red
                偵察高々度性能TextBox.Text = 入力数字
                偵察高々度性能入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The 装備１ group starts here with 装備１爆弾入力値, using the same bounds as the 移動 and 偵察 groups.
    ''' </summary>
    Private Sub 装備１爆弾TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備１爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備１爆弾入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' Two-digit bound.
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備１爆弾入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Only a differing OK result updates 装備１爆弾入力値.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備１爆弾TextBox.BackColor = Color.Red
                装備１爆弾TextBox.Text = 入力数字
                装備１爆弾入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備１弾数入力値 with a bound of 99.
    ''' </summary>
    Private Sub 装備１弾数TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備１弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備１弾数入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備１弾数入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The compare uses the snapshot in 以前の数値, so repeated OKs with the same number leave
            ' the box as it is.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備１弾数TextBox.BackColor = Color.Red
                装備１弾数TextBox.Text = 入力数字
                装備１弾数入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備１命中入力値 with a bound of 99.
    ''' </summary>
    Private Sub 装備１命中TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備１命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備１命中入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備１命中入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A change calls 航空機性能変更受付拒否, then colours and stores the value.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備１命中TextBox.BackColor = Color.Red
                装備１命中TextBox.Text = 入力数字
                装備１命中入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備１航続距離入力値 with the 32767 bound.
    ''' </summary>
    Private Sub 装備１航続距離TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備１航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備１航続距離入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 32767
        NewInputForm.入力以前の数値 = 装備１航続距離入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Example: 装備１航続距離入力値 = 800 and an OK with 入力数字 = 800 changes nothing, while 900 turns
            ' the box red and stores 900.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備１航続距離TextBox.BackColor = Color.Red
                装備１航続距離TextBox.Text = 入力数字
                装備１航続距離入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備１ガソリン入力値 with the ガソリン-only flag 252 and the extra dialog text.
    ''' </summary>
    Private Sub 装備１ガソリンTextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備１ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備１ガソリン入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備１ガソリン入力値
        ' Same 252 flag as the 移動 and 偵察 ガソリン handlers.
        NewInputForm.泊地無限フラッグ = 252
        NewInputForm.他に伝えたい文字1 = "ガソリンの"
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The stored value is handled exactly like the other boxes, regardless of the
            ' different dialog settings.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備１ガソリンTextBox.BackColor = Color.Red
                装備１ガソリンTextBox.Text = 入力数字
                装備１ガソリン入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備１高々度性能入力値 with a bound of 9.
    ''' </summary>
    Private Sub 装備１高々度性能TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備１高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備１高々度性能入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 9
        NewInputForm.入力以前の数値 = 装備１高々度性能入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A change marks the box red and stores the new value.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備１高々度性能TextBox.BackColor = Color.Red
                装備１高々度性能TextBox.Text = 入力数字
                装備１高々度性能入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' The 装備２ group begins with 装備２爆弾入力値. No 高々度性能 handler for this group appears in this file.
    ''' </summary>
    Private Sub 装備２爆弾TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備２爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備２爆弾入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        ' Two-digit bound.
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備２爆弾入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備２爆弾TextBox.BackColor = Color.Red
                装備２爆弾TextBox.Text = 入力数字
                装備２爆弾入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備２弾数入力値 with a bound of 99.
    ''' </summary>
    Private Sub 装備２弾数TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備２弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備２弾数入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備２弾数入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' The store happens only on OK with a value different from the snapshot.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備２弾数TextBox.BackColor = Color.Red
                装備２弾数TextBox.Text = 入力数字
                装備２弾数入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備２命中入力値 with a bound of 99.
    ''' </summary>
    Private Sub 装備２命中TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備２命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備２命中入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備２命中入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' A change calls 航空機性能変更受付拒否 before updating the box and field.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備２命中TextBox.BackColor = Color.Red
                装備２命中TextBox.Text = 入力数字
                装備２命中入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備２航続距離入力値 with the 32767 bound.
    ''' </summary>
    Private Sub 装備２航続距離TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備２航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備２航続距離入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 32767
        NewInputForm.入力以前の数値 = 装備２航続距離入力値
        NewInputForm.泊地無限フラッグ = 0
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Cancel or an unchanged number leaves 装備２航続距離入力値 and its colour as they were.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備２航続距離TextBox.BackColor = Color.Red
                装備２航続距離TextBox.Text = 入力数字
                装備２航続距離入力値 = 入力数字
            End If
        End If
        NewInputForm.Dispose()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Edits 装備２ガソリン入力値. It is the last of the ガソリン handlers that pass 252 and the extra text.
    ''' </summary>
    Private Sub 装備２ガソリンTextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備２ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""

        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If

        Dim 以前の数値 As Integer = 装備２ガソリン入力値
        Dim NewInputForm As New 数値入力フォームver003
        NewInputForm.Opener = Me
        FormNumber = 3
        NewInputForm.FormNumber = CByte(FormNumber)
        NewInputForm.ＭＡＸ入力数字 = 99
        NewInputForm.入力以前の数値 = 装備２ガソリン入力値
        ' The same flag and text as the other ガソリン handlers, so all three ガソリン dialogs are
        ' configured identically.
        NewInputForm.泊地無限フラッグ = 252
        NewInputForm.他に伝えたい文字1 = "ガソリンの"
        If NewInputForm.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            ' Example: 装備２ガソリン入力値 = 20 and an OK with 入力数字 = 25 shows 25 in red and stores 25.
            If 入力数字 <> 以前の数値 Then
                航空機性能変更受付拒否()
                装備２ガソリンTextBox.BackColor = Color.Red
                装備２ガソリンTextBox.Text = 入力数字
                装備２ガソリン入力値 = 入力数字
            End If
        End If
        ' Disposed after the dialog closes, whichever result it returned.
        NewInputForm.Dispose()
        Exit Sub
    End Sub
End Class
