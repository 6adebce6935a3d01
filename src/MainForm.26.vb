' Edits ship-class performance values held in the SaveData byte array. Choosing a class in the
' combo box reads its record into the 入力値 fields and text boxes. Clicking a box opens a numeric
' dialog capped at the field's width, and a new value is merged into its field, often as a bit
' field inside a shared byte or word. Apply writes the fields back at the address stored by
' 艦艇性能変更クラスアドレスセット, and discard reads them again. Submarines (type select 2) use their own record
' layout, and build speed and the same-class switch sit at addresses built from an original
' address plus four shift areas.
Option Explicit On

Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Partial Public Class MainForm
    Inherits Form


    ''' <summary>
    ''' Edits 対潜. For a submarine it is bits 9-12 of the packed word (0-15). For other types it is
    ''' bits 2-3 of byte +5 (0-3), which also holds 対空防. Carriers (type 0) are refused with a
    ''' message.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox10_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 艦艇性能変更TextBox10.MouseClick
        艦艇性能変更TextBox16.Text = ""

        Dim a, b As Integer
        If 艦艇性能変更タイプセレクト = 2 Then
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                ' The submarine field can be edited only while its menu item is checked; otherwise
                ' a message is shown and nothing changes.
                If 対潜設定offToolStripMenuItem.CheckState = CheckState.Unchecked Then
                    艦艇性能変更TextBox16.Text = "潜水艦の対潜設定はできません"
                    Exit Sub
                End If
                ' Example: a word of &H0A48 masked with &H1E00 gives &H0A00, and shifting right by
                ' 9 gives 5.
                a = (艦艇性能変更魚雷対潜入力値 And &H1E00) >> 9
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                ' &HF is the largest value four bits can hold, so the shifted entry stays inside
                ' bits 9-12.
                f5.ＭＡＸ入力数字 = &HF
                f5.入力以前の数値 = a
                f5.泊地無限フラッグ = 0
                ' The entry is read from 入力数字 after OK. It is shifted to bit 9, bits 9-12 are
                ' cleared with &HE1FF, and the entry is ORed in. Example: word &H0A48 with entry 3
                ' becomes &H0648, and the torpedo and aircraft bits are untouched.
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    ' An unchanged entry leaves without turning the box red or calling 艦艇性能変更受付拒否,
                    ' but still disposes the dialog.
                    If 入力数字 = a Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox10.BackColor = Color.Red
                    艦艇性能変更TextBox10.Text = 入力数字
                    入力数字 = 入力数字 << 9
                    艦艇性能変更魚雷対潜入力値 = 艦艇性能変更魚雷対潜入力値 And &HE1FF
                    艦艇性能変更魚雷対潜入力値 = 艦艇性能変更魚雷対潜入力値 Or 入力数字
                End If
                ' Reached after Cancel as well as after a changed OK, so the dialog is disposed on
                ' every path.
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        Else
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                ' A carrier only gets the message; no dialog is opened.
                If 艦艇性能変更タイプセレクト = 0 Then
                    艦艇性能変更TextBox16.Text = "空母は対潜の数値入力をすることはできません"
                Else
                    ' Example: byte &H5D masked with &HC gives &HC, shifted right by 2 gives 3.
                    ' Writing entry 1 shifts it to 4, &H5D And &HF3 gives &H51, and ORing gives
                    ' &H55.
                    b = 艦艇性能変更対潜対空防入力値 And &HC
                    b = b >> 2
                    Dim f5 As New 数値入力フォームver003
                    f5.Opener = Me
                    FormNumber = 5
                    f5.FormNumber = FormNumber
                    ' 3 is the largest value two bits can hold.
                    f5.ＭＡＸ入力数字 = 3
                    f5.入力以前の数値 = b
                    f5.泊地無限フラッグ = 0
                    If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                        If 入力数字 = b Then
                            f5.Dispose()
                            Exit Sub
                        End If
                        艦艇性能変更受付拒否()
                        艦艇性能変更TextBox10.BackColor = Color.Red
                        艦艇性能変更TextBox10.Text = 入力数字
                        入力数字 = 入力数字 << 2
                        艦艇性能変更対潜対空防入力値 = 艦艇性能変更対潜対空防入力値 And &HF3
                        艦艇性能変更対潜対空防入力値 = 艦艇性能変更対潜対空防入力値 Or 入力数字
                    End If
                    f5.Dispose()
                End If
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits 魚雷. For a submarine it is bits 2-8 of the packed word; for other types it is the low
    ''' seven bits of byte +6. Both ranges are 0-127.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox11_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 艦艇性能変更TextBox11.MouseClick
        艦艇性能変更TextBox16.Text = ""
        Dim a, b As Integer
        If 艦艇性能変更タイプセレクト = 2 Then
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                If 魚雷設定offToolStripMenuItem.CheckState = CheckState.Unchecked Then
                    艦艇性能変更TextBox16.Text = "潜水艦の魚雷設定はできません"
                    Exit Sub
                End If
                ' Example: word &H0648 And &H1FC gives &H48, shifted right by 2 gives 18. Entering
                ' 20 shifts to &H50, &H0648 And &HFE03 gives &H0600, and the result is &H0650.
                a = (艦艇性能変更魚雷対潜入力値 And &H1FC) >> 2
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = &H7F
                f5.入力以前の数値 = a
                f5.泊地無限フラッグ = 0
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = a Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox11.BackColor = Color.Red
                    艦艇性能変更TextBox11.Text = 入力数字
                    入力数字 = 入力数字 << 2
                    艦艇性能変更魚雷対潜入力値 = 艦艇性能変更魚雷対潜入力値 And &HFE03
                    艦艇性能変更魚雷対潜入力値 = 艦艇性能変更魚雷対潜入力値 Or 入力数字
                End If
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        Else
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then

                ' Bit 7 of byte +6 belongs to the aircraft count, so only the low seven bits are
                ' shown and edited.
                b = 艦艇性能変更魚雷入力値 And &H7F
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = &H7F
                f5.入力以前の数値 = b
                f5.泊地無限フラッグ = 0
                ' &H80 keeps bit 7 when the entry is merged. Example: &H9A shows 26, and entering
                ' 40 gives &HA8. 艦艇性能変更魚雷データ変更 takes bit 7 from 航空機搭載機数1入力値 when it writes.
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = b Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox11.BackColor = Color.Red
                    艦艇性能変更TextBox11.Text = 入力数字
                    艦艇性能変更魚雷入力値 = 艦艇性能変更魚雷入力値 And &H80
                    艦艇性能変更魚雷入力値 = 艦艇性能変更魚雷入力値 Or 入力数字
                End If
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        End If
    End Sub

    ''' <summary>
    ''' 整備力 is a plain value up to &amp;H7FFF. Both type branches do the same thing; they differ
    ''' only in record offset, which the writers handle.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox12_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 艦艇性能変更TextBox12.MouseClick
        艦艇性能変更TextBox16.Text = ""
        Dim b As Integer
        If 艦艇性能変更タイプセレクト = 2 Then
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                b = 艦艇性能変更整備力入力値
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = &H7FFF
                f5.入力以前の数値 = b
                f5.泊地無限フラッグ = 0
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = b Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox12.BackColor = Color.Red
                    艦艇性能変更TextBox12.Text = 入力数字
                    艦艇性能変更整備力入力値 = 入力数字
                End If
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        Else
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                b = 艦艇性能変更整備力入力値
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = &H7FFF
                f5.入力以前の数値 = b
                f5.泊地無限フラッグ = 0
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = b Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox12.BackColor = Color.Red
                    艦艇性能変更TextBox12.Text = 入力数字
                    艦艇性能変更整備力入力値 = 入力数字
                End If
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        End If
    End Sub

    ''' <summary>
    ''' ガソリン is a plain value capped at 9999, handled the same for every type. The record offset
    ''' differs per layout (+4 for submarines, +E for others).
    ''' </summary>
    Private Sub 艦艇性能変更TextBox13_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 艦艇性能変更TextBox13.MouseClick
        艦艇性能変更TextBox16.Text = ""
        Dim b As Integer
        If 艦艇性能変更タイプセレクト = 2 Then
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                b = 艦艇性能変更ガソリン入力値
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = 9999
                f5.入力以前の数値 = b
                f5.泊地無限フラッグ = 0
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = b Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox13.BackColor = Color.Red
                    艦艇性能変更TextBox13.Text = 入力数字
                    艦艇性能変更ガソリン入力値 = 入力数字
                End If
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        Else
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                b = 艦艇性能変更ガソリン入力値
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = 9999
                f5.入力以前の数値 = b
                f5.泊地無限フラッグ = 0
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = b Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox13.BackColor = Color.Red
                    艦艇性能変更TextBox13.Text = 入力数字
                    艦艇性能変更ガソリン入力値 = 入力数字
                End If
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Edits the aircraft count. For a submarine it is bits 13-14 of the packed word (0-3). For
    ''' other types it is an 8-bit count split across two bytes: its low bit is bit 7 of byte +6,
    ''' and its upper seven bits are the low seven bits of byte +7.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox14_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 艦艇性能変更TextBox14.MouseClick
        艦艇性能変更TextBox16.Text = ""
        Dim a, b As Integer
        If 艦艇性能変更タイプセレクト = 2 Then
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                ' Gated by its menu item, like the submarine 対潜 and 魚雷 edits.
                If 航空機搭載機数設定offToolStripMenuItem.CheckState = CheckState.Unchecked Then
                    艦艇性能変更TextBox16.Text = "潜水艦の航空機搭載機数設定はできません"
                    Exit Sub
                End If
                ' Example: word &H4650 masked with &H6000 gives &H4000, shifted right by 13 gives
                ' 2. On write, &H9FFF clears bits 13-14 before the shifted entry is ORed in.
                a = (艦艇性能変更魚雷対潜入力値 And &H6000) >> 13
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = &H3
                f5.入力以前の数値 = a
                f5.泊地無限フラッグ = 0
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = a Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox14.BackColor = Color.Red
                    艦艇性能変更TextBox14.Text = 入力数字
                    入力数字 = 入力数字 << 13
                    艦艇性能変更魚雷対潜入力値 = 艦艇性能変更魚雷対潜入力値 And &H9FFF
                    艦艇性能変更魚雷対潜入力値 = 艦艇性能変更魚雷対潜入力値 Or 入力数字
                End If
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        Else
            If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
                b = 艦艇性能変更航空機搭載機数1入力値
                a = 艦艇性能変更航空機搭載機数2入力値
                ' Example: +7 = &H8B and +6 = &H9A give (&H0B * 2) + 1 = 23. Bit 7 of +7 is not
                ' part of the count.
                b = ((a And &H7F) * 2) + (b >> 7)
                Dim f5 As New 数値入力フォームver003
                f5.Opener = Me
                FormNumber = 5
                f5.FormNumber = FormNumber
                f5.ＭＡＸ入力数字 = &HFF
                f5.入力以前の数値 = b
                f5.泊地無限フラッグ = 0
                If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If 入力数字 = b Then
                        f5.Dispose()
                        Exit Sub
                    End If
                    艦艇性能変更受付拒否()
                    艦艇性能変更TextBox14.BackColor = Color.Red
                    ' The entry is split. Bit 0 goes to a, and the rest, shifted right once, goes
                    ' into the low seven bits of +7 (bit 7 kept). Example: 23 gives a = 1 and
                    ' &H0B, so +7 stays &H8B.
                    a = 入力数字
                    a = a And &H1
                    入力数字 = 入力数字 >> 1
                    艦艇性能変更航空機搭載機数2入力値 = 艦艇性能変更航空機搭載機数2入力値 And &H80
                    艦艇性能変更航空機搭載機数2入力値 = 艦艇性能変更航空機搭載機数2入力値 Or 入力数字
                    艦艇性能変更TextBox14.Text = (入力数字 << 1) + a
                    ' a is moved to bit 7 only after the text has been rebuilt from it, so the box
                    ' shows the entered count, not the shifted bit.
                    a = a << 7
                    艦艇性能変更航空機搭載機数1入力値 = 艦艇性能変更航空機搭載機数1入力値 And &H7F
                    艦艇性能変更航空機搭載機数1入力値 = 艦艇性能変更航空機搭載機数1入力値 Or a
                End If
                ' The dialog is disposed on both the OK and Cancel paths.
                f5.Dispose()
            Else
                艦艇性能変更TextBox16.Text = "クラス名を選んでいませんよ"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Build speed needs no selected class. It sets the change flag directly instead of calling
    ''' 艦艇性能変更受付拒否, so Apply and discard pick it up through their flag checks.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox19_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 艦艇性能変更TextBox19.MouseClick
        艦艇性能変更TextBox16.Text = ""

        Dim b As Integer
        b = 艦艇性能変更艦船建造速度入力値
        Dim f5 As New 数値入力フォームver003
        f5.Opener = Me
        FormNumber = 5
        f5.FormNumber = FormNumber
        f5.ＭＡＸ入力数字 = &HFFFF
        f5.入力以前の数値 = 艦艇性能変更艦船建造速度入力値
        ' Unlike the class fields, this dialog gets 250 in 泊地無限フラッグ and extra text in 他に伝えたい文字1.
        f5.泊地無限フラッグ = 250
        f5.他に伝えたい文字1 = "艦船建造速度の"
        If f5.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            If 入力数字 = b Then
                f5.Dispose()
                Exit Sub
            End If
            艦艇性能変更TextBox19.BackColor = Color.Red
            艦艇性能変更表示数値変更フラッグ = 1
            艦艇性能変更TextBox19.Text = 入力数字
            艦艇性能変更艦船建造速度入力値 = 入力数字
        End If
        f5.Dispose()
    End Sub

    ''' <summary>
    ''' Apply. Build speed and the same-class switch are written whenever the change flag is set,
    ''' even with no class selected, and the switch is then read again as its new initial state.
    ''' Class values are written only when a class is selected.
    ''' </summary>
    Private Sub 艦艇性能変更Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 艦艇性能変更Button0.Click
        航空機性能変更メッセージTextBox.Text = ""
        If 艦艇性能変更表示数値変更フラッグ = 1 Then
            艦船建造速度データ変更()
            同型艦クラス建造スイッチデータ変更()
            同型艦クラス建造スイッチ初期設定()
        End If
        ' Class values are written only when the flag is set and a class is selected.
        If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
            If 艦艇性能変更表示数値変更フラッグ = 1 Then
                艦艇性能変更画面バックカラークリア()
                ' Submarine records use their own offsets, so they need a separate writer set. The
                ' screen colours are cleared before writing, and 受付拒否解除 runs after.
                If 艦艇性能変更タイプセレクト = 2 Then
                    艦艇性能潜水艦データ変更()
                Else
                    艦艇性能データ変更()
                End If
                艦艇性能変更受付拒否解除()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Discard: reads build speed and the switch back from SaveData, then reloads the selected
    ''' class. This overwrites every unsaved 入力値 with the stored bytes.
    ''' </summary>
    Private Sub 艦艇性能変更Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 艦艇性能変更Button1.Click


        航空機性能変更メッセージTextBox.Text = ""
        ' Rereading the switch also resets its initial state and colour.
        If 艦艇性能変更表示数値変更フラッグ = 1 Then
            艦船建造速度表示()
            同型艦クラス建造スイッチ初期設定()
        End If
        If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
            If 艦艇性能変更表示数値変更フラッグ = 1 Then
                艦艇性能変更クラス表示()
                艦艇性能変更受付拒否解除()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Choosing a class shows it as discard does for the selected class.
    ''' </summary>
    Private Sub 艦艇性能変更ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles 艦艇性能変更ComboBox1.SelectedIndexChanged
        ' SelectedIndex is -1 when nothing is chosen, and the index buffers cannot be read then.
        If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
            艦艇性能変更クラス表示()
        End If
    End Sub

    ''' <summary>
    ''' Clears the screen and picks the reader that matches the type. Row 0 of 艦艇性能変更インデックスバッファ
    ''' gives the record address (through the address helper), and row 1 gives the index used for
    ''' the class name and silhouette. Example: a warship whose row-1 index is 7 loads
    ''' "\艦艇シルエット\戦闘艦\戦闘艦7.jpg" under 自身のパス.
    ''' </summary>
    Private Sub 艦艇性能変更クラス表示()
        艦艇性能変更画面クリア()
        Dim クラス名読み込みインデックス As Integer
        クラス名読み込みインデックス = 艦艇性能変更インデックスバッファ(1, 艦艇性能変更ComboBox1.SelectedIndex)

        ' Types 0, 1 and 3 share the same record reader, and type 2 uses the submarine reader. Any
        ' other value only clears the screen.
        Select Case 艦艇性能変更タイプセレクト
            Case 0
                艦艇性能変更画面表示()
                艦艇性能変更TextBox15.Text = 日本軍タイプ空母(1, 艦艇性能変更インデックスバッファ(1, 艦艇性能変更ComboBox1.SelectedIndex))
                ' The silhouette is loaded only when 艦艇シルエットデータ確認フラッグ is 1; otherwise the picture
                ' box is left as it was.
                If 艦艇シルエットデータ確認フラッグ = 1 Then
                    艦艇性能変更PictureBox.BackgroundImage = Image.FromFile(自身のパス + "\艦艇シルエット\空母\空母" & クラス名読み込みインデックス & ".jpg")
                End If
            Case 1
                艦艇性能変更画面表示()
                艦艇性能変更TextBox15.Text = 日本軍タイプ戦闘艦(1, 艦艇性能変更インデックスバッファ(1, 艦艇性能変更ComboBox1.SelectedIndex))

                If 艦艇シルエットデータ確認フラッグ = 1 Then
                    艦艇性能変更PictureBox.BackgroundImage = Image.FromFile(自身のパス + "\艦艇シルエット\戦闘艦\戦闘艦" & クラス名読み込みインデックス & ".jpg")
                End If
            Case 2
                艦艇性能変更潜水艦画面表示()
                艦艇性能変更TextBox15.Text = 日本軍タイプ潜水艦(1, 艦艇性能変更インデックスバッファ(1, 艦艇性能変更ComboBox1.SelectedIndex))

                If 艦艇シルエットデータ確認フラッグ = 1 Then
                    艦艇性能変更PictureBox.BackgroundImage = Image.FromFile(自身のパス + "\艦艇シルエット\潜水艦\潜水艦" & クラス名読み込みインデックス & ".jpg")
                End If
            Case 3
                艦艇性能変更画面表示()
                艦艇性能変更TextBox15.Text = 日本軍タイプ商船(1, 艦艇性能変更インデックスバッファ(1, 艦艇性能変更ComboBox1.SelectedIndex))

                If 艦艇シルエットデータ確認フラッグ = 1 Then
                    艦艇性能変更PictureBox.BackgroundImage = Image.FromFile(自身のパス + "\艦艇シルエット\商船\商船" & クラス名読み込みインデックス & ".jpg")
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Reads the chosen class's 31-byte record (carrier, warship, merchant) into the boxes and every 入力値 that
    ''' 艦艇性能データ変更 writes back. Packed bytes are kept whole and shown decoded.
    ''' </summary>
    Private Sub 艦艇性能変更画面表示()
        ' The address helper also stores the address in 艦艇性能変更クラス名動的インデックス, which every writer
        ' uses, so a class must be shown before Apply writes it. TextBox9 shows byte +5 without
        ' bits 2-3, and TextBox10 shows only those bits.
        Dim adr As Integer = 艦艇性能変更クラスアドレスセット()
        艦艇性能変更重油入力値 = 数値４バイトリード(adr + &H10)
        艦艇性能変更燃費入力値 = 数値２バイトリード(adr + &H14)
        艦艇性能変更航続距離入力値 = 数値２バイトリード(adr + &H16)
        艦艇性能変更移動入力値 = SaveData(adr + &H1B)
        艦艇性能変更速力入力値 = SaveData(adr + &H1A)
        艦艇性能変更規模入力値 = 数値２バイトリード(adr + &H18)
        艦艇性能変更対艦攻入力値 = SaveData(adr + &H2)
        艦艇性能変更対空攻入力値 = SaveData(adr + &H3)
        艦艇性能変更対艦防入力値 = SaveData(adr + &H4)
        艦艇性能変更対潜対空防入力値 = SaveData(adr + &H5)
        艦艇性能変更魚雷入力値 = SaveData(adr + &H6)
        艦艇性能変更航空機搭載機数1入力値 = SaveData(adr + &H6)
        艦艇性能変更航空機搭載機数2入力値 = SaveData(adr + &H7)
        艦艇性能変更整備力入力値 = 数値２バイトリード(adr + &H1C)
        艦艇性能変更ガソリン入力値 = 数値２バイトリード(adr + &HE)
        艦艇性能変更TextBox6.Text = 艦艇性能変更対艦攻入力値
        艦艇性能変更TextBox7.Text = 艦艇性能変更対艦防入力値
        艦艇性能変更TextBox8.Text = 艦艇性能変更対空攻入力値
        艦艇性能変更TextBox9.Text = 艦艇性能変更対潜対空防入力値 And &HF3
        艦艇性能変更TextBox10.Text = (艦艇性能変更対潜対空防入力値 And &HC) >> 2
        艦艇性能変更TextBox11.Text = 艦艇性能変更魚雷入力値 And &H7F
        艦艇性能変更TextBox14.Text = ((艦艇性能変更航空機搭載機数2入力値 And &H7F) * 2) + (艦艇性能変更航空機搭載機数1入力値 >> 7)
        艦艇性能変更共通値表示()
    End Sub

    ''' <summary>
    ''' Reads the chosen submarine class's 21-byte record; the word at +0 packs 魚雷 (bits 2-8), 対潜 (bits 9-12) and
    ''' 搭載機数 (bits 13-14).
    ''' </summary>
    Private Sub 艦艇性能変更潜水艦画面表示()
        ' Only the fields this layout holds are loaded. 対艦攻, 対空攻, 対艦防 and 対潜対空防 keep whatever the
        ' previous class left, and the submarine writers for them write nothing.
        Dim adr As Integer = 艦艇性能変更クラスアドレスセット()
        艦艇性能変更魚雷対潜入力値 = 数値２バイトリード(adr)
        艦艇性能変更ガソリン入力値 = 数値２バイトリード(adr + &H4)
        艦艇性能変更重油入力値 = 数値４バイトリード(adr + &H6)
        艦艇性能変更燃費入力値 = 数値２バイトリード(adr + &HA)
        艦艇性能変更航続距離入力値 = 数値２バイトリード(adr + &HC)
        艦艇性能変更規模入力値 = 数値２バイトリード(adr + &HE)
        艦艇性能変更速力入力値 = SaveData(adr + &H10)
        艦艇性能変更移動入力値 = SaveData(adr + &H11)
        艦艇性能変更整備力入力値 = 数値２バイトリード(adr + &H12)
        艦艇性能変更TextBox10.Text = (艦艇性能変更魚雷対潜入力値 And &H1E00) >> 9
        艦艇性能変更TextBox11.Text = (艦艇性能変更魚雷対潜入力値 And &H1FC) >> 2
        艦艇性能変更TextBox14.Text = (艦艇性能変更魚雷対潜入力値 And &H6000) >> 13
        艦艇性能変更共通値表示()
    End Sub

    ''' <summary>
    ''' The record address of the chosen class, kept for the writers in 艦艇性能変更クラス名動的インデックス.
    ''' </summary>
    Private Function 艦艇性能変更クラスアドレスセット() As Integer
        艦艇性能変更クラス名動的インデックス = 艦艇性能変更インデックスバッファ(0, 艦艇性能変更ComboBox1.SelectedIndex)
        艦艇性能変更TextBox17.Text = Hex(艦艇性能変更クラス名動的インデックス)
        艦艇性能変更TextBox18.Text = 艦艇性能変更インデックスバッファ(1, 艦艇性能変更ComboBox1.SelectedIndex)
        ' Returns the same address it just stored for the writers.
        Return 艦艇性能変更クラス名動的インデックス
    End Function

    ''' <summary>
    ''' These eight values are shown the same way for both layouts. Only where they were read from
    ''' differs.
    ''' </summary>
    Private Sub 艦艇性能変更共通値表示()
        艦艇性能変更TextBox0.Text = 艦艇性能変更重油入力値
        艦艇性能変更TextBox1.Text = 艦艇性能変更燃費入力値
        艦艇性能変更TextBox2.Text = 艦艇性能変更航続距離入力値
        艦艇性能変更TextBox3.Text = 艦艇性能変更移動入力値
        艦艇性能変更TextBox4.Text = 艦艇性能変更速力入力値
        艦艇性能変更TextBox5.Text = 艦艇性能変更規模入力値
        艦艇性能変更TextBox12.Text = 艦艇性能変更整備力入力値
        艦艇性能変更TextBox13.Text = 艦艇性能変更ガソリン入力値
    End Sub

    ''' <summary>
    ''' The build speed is a u16 at the address 艦船建造速度データ変更 writes.
    ''' </summary>
    Private Sub 艦船建造速度表示()
        ' The address is computed with the same sum as in 艦船建造速度データ変更, so display and write use
        ' the same location. The white background clears any earlier change mark.
        Dim w1 As Integer
        w1 = 艦船建造速度スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        艦艇性能変更TextBox20.Text = Hex(w1)
        艦艇性能変更艦船建造速度入力値 = 数値２バイトリード(w1)
        艦艇性能変更TextBox19.Text = 艦艇性能変更艦船建造速度入力値
        艦艇性能変更TextBox19.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Writes every field at the offsets 艦艇性能変更画面表示 reads from. Byte +6 is built from both the
    ''' torpedo field and the aircraft field, and +7 holds the upper seven bits of the aircraft
    ''' count.
    ''' </summary>
    Private Sub 艦艇性能データ変更()

        艦艇性能変更重油データ変更()
        艦艇性能変更燃費データ変更()
        艦艇性能変更航続距離データ変更()
        艦艇性能変更移動データ変更()
        艦艇性能変更速力データ変更()
        艦艇性能変更規模データ変更()
        艦艇性能変更対艦攻データ変更()
        艦艇性能変更対艦防データ変更()
        艦艇性能変更対空攻データ変更()
        艦艇性能変更対空防データ変更()
        艦艇性能変更魚雷データ変更()
        艦艇性能変更整備力データ変更()
        艦艇性能変更ガソリンデータ変更()
        艦艇性能変更航空機搭載機数変更()
    End Sub

    ''' <summary>
    ''' Four of these writers are empty, so attack and defence bytes are not written for submarines.
    ''' The 対潜 writer writes the whole packed word, which carries torpedo and aircraft bits as well.
    ''' </summary>
    Private Sub 艦艇性能潜水艦データ変更()

        艦艇性能変更潜水艦重油データ変更()
        艦艇性能変更潜水艦燃費データ変更()
        艦艇性能変更潜水艦航続距離データ変更()
        艦艇性能変更潜水艦移動データ変更()
        艦艇性能変更潜水艦速力データ変更()
        艦艇性能変更潜水艦規模データ変更()
        艦艇性能変更潜水艦対艦攻データ変更()
        艦艇性能変更潜水艦対艦防データ変更()
        艦艇性能変更潜水艦対空攻データ変更()
        艦艇性能変更潜水艦対空防データ変更()
        艦艇性能変更潜水艦対潜データ変更()
        艦艇性能変更潜水艦整備力データ変更()
        艦艇性能変更潜水艦ガソリンデータ変更()
    End Sub

    ''' <summary>
    ''' バイト分解 fills バイト１ to バイト４, which are stored from +10 to +13 in the order 数値４バイトリード reads back
    ''' at +10.
    ''' </summary>
    Private Sub 艦艇性能変更重油データ変更()
        バイト分解(1, 艦艇性能変更重油入力値)
        SaveData(艦艇性能変更クラス名動的インデックス + &H10) = バイト４
        SaveData(艦艇性能変更クラス名動的インデックス + &H11) = バイト３
        SaveData(艦艇性能変更クラス名動的インデックス + &H12) = バイト２
        SaveData(艦艇性能変更クラス名動的インデックス + &H13) = バイト１
    End Sub

    Private Sub 艦艇性能変更燃費データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &H14, 艦艇性能変更燃費入力値)
    End Sub

    Private Sub 艦艇性能変更航続距離データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &H16, 艦艇性能変更航続距離入力値)
    End Sub

    Private Sub 艦艇性能変更移動データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H1B, 艦艇性能変更移動入力値)
    End Sub

    Private Sub 艦艇性能変更速力データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H1A, 艦艇性能変更速力入力値)
    End Sub

    Private Sub 艦艇性能変更規模データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &H18, 艦艇性能変更規模入力値)

    End Sub

    Private Sub 艦艇性能変更対艦攻データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H2, 艦艇性能変更対艦攻入力値)
    End Sub

    Private Sub 艦艇性能変更対艦防データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H4, 艦艇性能変更対艦防入力値)
    End Sub

    Private Sub 艦艇性能変更対空攻データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H3, 艦艇性能変更対空攻入力値)
    End Sub

    ''' <summary>
    ''' Writes the whole +5 byte, so 対潜 bits 2-3 edited through TextBox10 are saved together with
    ''' 対空防.
    ''' </summary>
    Private Sub 艦艇性能変更対空防データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H5, 艦艇性能変更対潜対空防入力値)
    End Sub

    Private Sub 艦艇性能変更魚雷データ変更()
        ' Bit 7 of +6 is the low bit of the aircraft count, set in 航空機搭載機数1入力値.
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H6, (艦艇性能変更魚雷入力値 And &H7F) Or (艦艇性能変更航空機搭載機数1入力値 And &H80))
    End Sub

    Private Sub 艦艇性能変更整備力データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &H1C, 艦艇性能変更整備力入力値)

    End Sub

    Private Sub 艦艇性能変更ガソリンデータ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &HE, 艦艇性能変更ガソリン入力値)
    End Sub

    ''' <summary>
    ''' Bit 7 of +7 was kept by the click handler, so writing the whole byte preserves it.
    ''' </summary>
    Private Sub 艦艇性能変更航空機搭載機数変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H7, 艦艇性能変更航空機搭載機数2入力値)
    End Sub

    ''' <summary>
    ''' The same four-byte order as the other layout, at +6 to +9.
    ''' </summary>
    Private Sub 艦艇性能変更潜水艦重油データ変更()
        バイト分解(1, 艦艇性能変更重油入力値)
        SaveData(艦艇性能変更クラス名動的インデックス + &H6) = バイト４
        SaveData(艦艇性能変更クラス名動的インデックス + &H7) = バイト３
        SaveData(艦艇性能変更クラス名動的インデックス + &H8) = バイト２
        SaveData(艦艇性能変更クラス名動的インデックス + &H9) = バイト１
    End Sub

    Private Sub 艦艇性能変更潜水艦燃費データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &HA, 艦艇性能変更燃費入力値)
    End Sub

    Private Sub 艦艇性能変更潜水艦航続距離データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &HC, 艦艇性能変更航続距離入力値)
    End Sub

    Private Sub 艦艇性能変更潜水艦移動データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H11, 艦艇性能変更移動入力値)
    End Sub

    Private Sub 艦艇性能変更潜水艦速力データ変更()
        データ１バイトライト(艦艇性能変更クラス名動的インデックス + &H10, 艦艇性能変更速力入力値)
    End Sub

    ''' <summary>
    ''' In this layout 規模 is at +E, the offset that holds ガソリン in the other layout.
    ''' </summary>
    Private Sub 艦艇性能変更潜水艦規模データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &HE, 艦艇性能変更規模入力値)
    End Sub

    ''' <summary>
    ''' Writes nothing; the submarine reader loads no value for this field.
    ''' </summary>
    Private Sub 艦艇性能変更潜水艦対艦攻データ変更()
    End Sub

    Private Sub 艦艇性能変更潜水艦対艦防データ変更()
    End Sub

    Private Sub 艦艇性能変更潜水艦対空攻データ変更()
    End Sub

    Private Sub 艦艇性能変更潜水艦対空防データ変更()
    End Sub

    ''' <summary>
    ''' Writes the whole packed word at +0, including any torpedo and aircraft-count edits.
    ''' </summary>
    Private Sub 艦艇性能変更潜水艦対潜データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス, 艦艇性能変更魚雷対潜入力値)
    End Sub

    Private Sub 艦艇性能変更潜水艦整備力データ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &H12, 艦艇性能変更整備力入力値)
    End Sub

    Private Sub 艦艇性能変更潜水艦ガソリンデータ変更()
        データ２バイトライト(艦艇性能変更クラス名動的インデックス + &H4, 艦艇性能変更ガソリン入力値)
    End Sub

    ''' <summary>
    ''' The same address sum as 艦船建造速度表示. Whitening the box marks the value as saved.
    ''' </summary>
    Private Sub 艦船建造速度データ変更()
        Dim w1 As Integer
        w1 = 艦船建造速度スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        データ２バイトライト(w1, 艦艇性能変更艦船建造速度入力値)
        艦艇性能変更TextBox19.BackColor = Color.White
    End Sub

    ''' <summary>
    ''' Stores the check box as a single byte, 1 or 0, and clears the box's red mark.
    ''' </summary>
    Private Sub 同型艦クラス建造スイッチデータ変更()
        艦艇性能変更CheckBox1.BackColor = CType(フォームバックカラー, Color)
        Dim w1 As Integer
        Dim w2 As Byte
        w1 = 同型艦クラス建造スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        If (艦艇性能変更CheckBox1.Checked = False) Then
            w2 = 0
        Else
            w2 = 1
        End If
        データ１バイトライト(w1, w2)
    End Sub

    ''' <summary>
    ''' Compares the new state with 同型艦クラス建造スイッチ初期状態 to decide whether the box is marked as changed.
    ''' </summary>
    Private Sub 艦艇性能変更CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 艦艇性能変更CheckBox1.CheckedChanged
        If 艦艇性能変更CheckBox1.Checked = True Then
            同型艦クラス建造スイッチ = 1
        Else
            同型艦クラス建造スイッチ = 0
        End If

        ' Or 0 leaves the flag as it was, so unchecking back to the initial state does not clear a
        ' flag set by another edit.
        If 同型艦クラス建造スイッチ初期状態 <> 同型艦クラス建造スイッチ Then
            艦艇性能変更表示数値変更フラッグ = 1
            艦艇性能変更CheckBox1.BackColor = Color.Red
            TextBoxバックカラー1 = Color.Red
        Else
            艦艇性能変更表示数値変更フラッグ = 艦艇性能変更表示数値変更フラッグ Or 0
            艦艇性能変更CheckBox1.BackColor = CType(フォームバックカラー, Color)
            TextBoxバックカラー1 = フォームバックカラー
        End If
    End Sub

    ''' <summary>
    ''' Any nonzero byte counts as on. 初期状態 is set before Checked, so the CheckedChanged that this
    ''' assignment can raise finds the two equal and marks no change. The box is disabled while this
    ''' runs.
    ''' </summary>
    Private Sub 同型艦クラス建造スイッチ初期設定()
        Dim w1 As Integer
        Dim w2 As Byte
        艦艇性能変更CheckBox1.Enabled = False
        艦艇性能変更CheckBox1.BackColor = CType(フォームバックカラー, Color)
        w1 = 同型艦クラス建造スイッチオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        艦艇性能変更TextBox21.Text = Hex(w1)
        w2 = SaveData(w1)

        If w2 = 0 Then
            同型艦クラス建造スイッチ = 0
            同型艦クラス建造スイッチ初期状態 = 0
            艦艇性能変更CheckBox1.Checked = False
        Else
            同型艦クラス建造スイッチ = 1
            同型艦クラス建造スイッチ初期状態 = 1
            艦艇性能変更CheckBox1.Checked = True
        End If
        艦艇性能変更CheckBox1.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the box's current colour in TextBoxバックカラー1 before highlighting. The highlight is
    ''' applied only when a class is selected.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
       艦艇性能変更TextBox0.MouseEnter, 艦艇性能変更TextBox1.MouseEnter, 艦艇性能変更TextBox2.MouseEnter, 艦艇性能変更TextBox3.MouseEnter, _
       艦艇性能変更TextBox4.MouseEnter, 艦艇性能変更TextBox5.MouseEnter, 艦艇性能変更TextBox11.MouseEnter, 艦艇性能変更TextBox12.MouseEnter, _
       艦艇性能変更TextBox13.MouseEnter, 艦艇性能変更TextBox14.MouseEnter
        TextBoxバックカラー1 = sender.BackColor
        If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
            sender.BackColor = Color.GreenYellow
        End If
    End Sub

    ''' <summary>
    ''' For a submarine, TextBox6 shows a refusal message and turns red instead of green.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox6_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 艦艇性能変更TextBox6.MouseEnter
        TextBoxバックカラー1 = 艦艇性能変更TextBox6.BackColor
        If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
            If 艦艇性能変更タイプセレクト = 2 Then
                艦艇性能変更TextBox16.Text = "潜水艦は対艦攻の数値入力をすることはできません"
                艦艇性能変更TextBox6.BackColor = Color.Red
            Else
                艦艇性能変更TextBox6.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as TextBox6, for 対艦防 on TextBox7.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox7_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 艦艇性能変更TextBox7.MouseEnter
        TextBoxバックカラー1 = 艦艇性能変更TextBox7.BackColor
        If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
            If 艦艇性能変更タイプセレクト = 2 Then
                艦艇性能変更TextBox16.Text = "潜水艦は対艦防の数値入力をすることはできません"
                艦艇性能変更TextBox7.BackColor = Color.Red
            Else
                艦艇性能変更TextBox7.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as TextBox6, for 対空攻 on TextBox8.
    ''' </summary>
    Private Sub 艦艇性能変更TextBox8_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 艦艇性能変更TextBox8.MouseEnter
        TextBoxバックカラー1 = 艦艇性能変更TextBox8.BackColor
        If 艦艇性能変更ComboBox1.SelectedIndex <> -1 Then
            If 艦艇性能変更タイプセレクト = 2 Then
                艦艇性能変更TextBox16.Text = "潜水艦は対空攻の数値入力をすることはできません"
                艦艇性能変更TextBox8.BackColor = Color.Red
            Else
                艦艇性能変更TextBox8.BackColor = Color.GreenYellow
            End If
        End If
    End Sub

End Class
