' Handles click edits on an aircraft-performance editor: each stat textbox opens a modal numeric
' input dialog, and an accepted number is written both to the textbox and to a matching 入力値 field
' on this form. Every path first clears the message box and refuses to go on while no aircraft is
' selected in 航空機性能変更航空機名称ComboBox. The Label handlers feed the two ワイルド設定 routines. While the
' WildSettingOnMenuItem toggle is checked, these take a percentage and scale it onto the caps used
' by the single-field editors, filling a whole row group or a whole stat column at once. Any
' accepted change calls 航空機性能変更受付拒否 before the affected textboxes are turned red and updated.
Imports System.Runtime.InteropServices.Marshal

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Edits equipment 2 high-altitude with a cap of 9. The same pattern repeats below for each
    ''' patrol stat and for the required completion value, differing only in field, textbox and cap,
    ''' so a change to the shared flow has to be made in every copy.
    ''' </summary>
    Private Sub 装備２高々度性能TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 装備２高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        ' SelectedIndex -1 means nothing is selected; the dialog is never opened then, so no
        ' stored value can change without an aircraft.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        ' 値保持 snapshots the stored value before the dialog opens, so an OK carrying the same
        ' number can be recognised and ignored.
        Dim 値保持 As Integer
        ' The Using block disposes the dialog on every exit, including the early Exit Sub inside
        ' it.
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 装備２高々度性能入力値
            数値入力フォーム.Opener = Me
            ' FormNumber is set on this form and then copied to the dialog, so both hold the value
            ' 3 that every handler in this file uses.
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 9
            数値入力フォーム.入力以前の数値 = 装備２高々度性能入力値
            数値入力フォーム.泊地無限フラッグ = 0

            ' Only an OK result is acted on; cancelling leaves the stored value, colour and text
            ' untouched. The number read afterwards is this form's 入力数字, not a property of the
            ' dialog, which was handed this form as Opener.
            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' An unchanged value returns before 航空機性能変更受付拒否 runs and before the red marking,
                ' so re-entering the same number leaves the field looking unedited.
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                装備２高々度性能TextBox.BackColor = Color.Red
                装備２高々度性能TextBox.Text = 入力数字
                装備２高々度性能入力値 = 入力数字
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Patrol bomb value, capped at 99 through ＭＡＸ入力数字; otherwise the same flow as the handler
    ''' above.
    ''' </summary>
    Private Sub 哨戒爆弾TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 哨戒爆弾TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        Dim 値保持 As Integer
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 哨戒爆弾入力値
            数値入力フォーム.Opener = Me
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 99
            数値入力フォーム.入力以前の数値 = 哨戒爆弾入力値
            数値入力フォーム.泊地無限フラッグ = 0

            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                ' The comparison is against the snapshot taken before the dialog opened: stored 12
                ' and entered 12 returns at once, while entered 13 goes on to mark and store 13.
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                哨戒爆弾TextBox.BackColor = Color.Red
                哨戒爆弾TextBox.Text = 入力数字
                哨戒爆弾入力値 = 入力数字
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Patrol ammo count, capped at 99.
    ''' </summary>
    Private Sub 哨戒弾数TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 哨戒弾数TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        Dim 値保持 As Integer
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 哨戒弾数入力値
            数値入力フォーム.Opener = Me
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 99
            数値入力フォーム.入力以前の数値 = 哨戒弾数入力値
            数値入力フォーム.泊地無限フラッグ = 0

            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                哨戒弾数TextBox.BackColor = Color.Red
                哨戒弾数TextBox.Text = 入力数字
                哨戒弾数入力値 = 入力数字
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Patrol hit value, capped at 99.
    ''' </summary>
    Private Sub 哨戒命中TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 哨戒命中TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        Dim 値保持 As Integer
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 哨戒命中入力値
            数値入力フォーム.Opener = Me
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 99
            数値入力フォーム.入力以前の数値 = 哨戒命中入力値
            数値入力フォーム.泊地無限フラッグ = 0

            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                哨戒命中TextBox.BackColor = Color.Red
                哨戒命中TextBox.Text = 入力数字
                哨戒命中入力値 = 入力数字
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Patrol range has the largest cap among the per-row stats, 32767, which is also the
    ''' multiplier the wild settings use for range.
    ''' </summary>
    Private Sub 哨戒航続距離TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 哨戒航続距離TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        Dim 値保持 As Integer
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 哨戒航続距離入力値
            数値入力フォーム.Opener = Me
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 32767
            数値入力フォーム.入力以前の数値 = 哨戒航続距離入力値
            数値入力フォーム.泊地無限フラッグ = 0

            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                哨戒航続距離TextBox.BackColor = Color.Red
                哨戒航続距離TextBox.Text = 入力数字
                哨戒航続距離入力値 = 入力数字
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Patrol gasoline differs from the other handlers only in what it passes to the dialog:
    ''' 泊地無限フラッグ is 252 instead of 0, and the extra text 他に伝えたい文字1 is supplied. The accept path is
    ''' unchanged.
    ''' </summary>
    Private Sub 哨戒ガソリンTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 哨戒ガソリンTextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        Dim 値保持 As Integer
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 哨戒ガソリン入力値
            数値入力フォーム.Opener = Me
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 99
            数値入力フォーム.入力以前の数値 = 哨戒ガソリン入力値
            数値入力フォーム.泊地無限フラッグ = 252
            数値入力フォーム.他に伝えたい文字1 = "ガソリンの"
            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                哨戒ガソリンTextBox.BackColor = Color.Red
                哨戒ガソリンTextBox.Text = 入力数字
                哨戒ガソリン入力値 = 入力数字
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Patrol high-altitude value, capped at 9 like the equipment 2 version at the top.
    ''' </summary>
    Private Sub 哨戒高々度性能TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 哨戒高々度性能TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        Dim 値保持 As Integer
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 哨戒高々度性能入力値
            数値入力フォーム.Opener = Me
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 9
            数値入力フォーム.入力以前の数値 = 哨戒高々度性能入力値
            数値入力フォーム.泊地無限フラッグ = 0

            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                哨戒高々度性能TextBox.BackColor = Color.Red
                哨戒高々度性能TextBox.Text = 入力数字
                哨戒高々度性能入力値 = 入力数字
            End If
        End Using

    End Sub

    ''' <summary>
    ''' The required completion value is the only field here with a cap of 65535, and neither wild
    ''' setting routine writes it.
    ''' </summary>
    Private Sub 航空機性能変更必要完成度TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機性能変更必要完成度TextBox.MouseClick
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        Dim 値保持 As Integer
        Using 数値入力フォーム As New 数値入力フォームver003
            値保持 = 航空機性能変更必要完成度入力値
            数値入力フォーム.Opener = Me
            FormNumber = 3
            数値入力フォーム.FormNumber = FormNumber
            数値入力フォーム.ＭＡＸ入力数字 = 65535
            数値入力フォーム.入力以前の数値 = 航空機性能変更必要完成度入力値
            数値入力フォーム.泊地無限フラッグ = 0

            If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If 入力数字 = 値保持 Then Exit Sub
                航空機性能変更受付拒否()
                航空機性能変更必要完成度TextBox.BackColor = Color.Red
                航空機性能変更必要完成度TextBox.Text = 入力数字
                航空機性能変更必要完成度入力値 = 入力数字
            End If
        End Using

    End Sub
#Region"ワイルド設定"
    ''' <summary>
    ''' Each row label passes its row index to ワイルド設定縦: 0 移動, 1 偵察, 2 装備１, 3 装備２, 4 哨戒, matching the
    ''' Case order there.
    ''' </summary>
    Private Sub 航空機性能変更移動Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更移動Label.Click
        ワイルド設定縦(0)
    End Sub

    Private Sub 航空機性能変更偵察Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更偵察Label.Click
        ワイルド設定縦(1)
    End Sub

    Private Sub 航空機性能変更装備１Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更装備１Label.Click
        ワイルド設定縦(2)
    End Sub

    Private Sub 航空機性能変更装備２Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更装備２Label.Click
        ワイルド設定縦(3)
    End Sub

    Private Sub 航空機性能変更哨戒Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更哨戒Label.Click
        ワイルド設定縦(4)
    End Sub
    ''' <summary>
    ''' Column labels pass a stat index to ワイルド設定横: 0 爆弾, 1 弾数, 2 命中, 3 航続距離, 4 ガソリン, 5 高々度性能,
    ''' matching the Case order there.
    ''' </summary>
    Private Sub 航空機性能変更爆弾Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更爆弾Label.Click
        ワイルド設定横(0)
    End Sub

    Private Sub 航空機性能変更弾数Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更弾数Label.Click
        ワイルド設定横(1)
    End Sub

    Private Sub 航空機性能変更命中Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更命中Label.Click
        ワイルド設定横(2)
    End Sub

    Private Sub 航空機性能変更航続距離Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更航続距離Label.Click
        ワイルド設定横(3)
    End Sub

    Private Sub 航空機性能変更ガソリンLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更ガソリンLabel.Click
        ワイルド設定横(4)
    End Sub

    Private Sub 航空機性能変更高々度性能Label_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更高々度性能Label.Click
        ワイルド設定横(5)
    End Sub
    ''' <summary>
    ''' Fills all six stats of one row group from a single percentage entered in the dialog.
    ''' </summary>
    Private Sub ワイルド設定縦(ByVal Line As Integer)
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        ' The message box is cleared and the aircraft check is made before this test. Any state
        ' but Checked, including Indeterminate, then ends the click silently, so the labels do
        ' nothing until the menu toggle is on.
        If WildSettingOnMenuItem.CheckState <> CheckState.Checked Then
            Exit Sub
        End If
        ' Each stat is scaled as cap / 100 * percent. The division is floating-point, and
        ' assigning the result to Integer rounds it to the nearest value. For example, 100 gives
        ' 99, 99, 99, 32767, 99, 9, the caps of the single-field editors. An input of 10 gives 10
        ' for the 99-cap stats (9.9 rounded) and 1 for high-altitude (0.9 rounded).
        Dim 値保持, 爆弾, 弾数, 命中, 航続距離, ガソリン, 高々度性能 As Integer
        ' This dialog is created without Using and is disposed explicitly after the If block.
        Dim 数値入力フォーム As New 数値入力フォームver003
        値保持 = 0
        数値入力フォーム.Opener = Me
        ' The dialog is set up to ask for a percentage, with cap 100, starting value 0 and flag 3,
        ' rather than to edit any stored stat value.
        FormNumber = 3
        数値入力フォーム.FormNumber = FormNumber
        数値入力フォーム.ＭＡＸ入力数字 = 100
        数値入力フォーム.入力以前の数値 = 0
        数値入力フォーム.泊地無限フラッグ = 3

        ' There is no unchanged-value check here, so any OK, even 0, calls 航空機性能変更受付拒否 and
        ' overwrites the whole row.
        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            航空機性能変更受付拒否()
            爆弾 = 99 / 100 * 入力数字
            弾数 = 99 / 100 * 入力数字
            命中 = 99 / 100 * 入力数字
            航続距離 = 32767 / 100 * 入力数字
            ガソリン = 99 / 100 * 入力数字
            高々度性能 = 9 / 100 * 入力数字
            ' All six values are computed before the Select; Line only chooses which group
            ' receives them. A Line outside 0 to 4 matches no Case, so nothing is written although
            ' 航空機性能変更受付拒否 has already run.
            Select Case Line
                ' Row 0 移動: all six textboxes are turned red first, then each stored value is set
                ' together with its textbox text so the two stay equal.
                Case 0
                    移動爆弾TextBox.BackColor = Color.Red
                    移動弾数TextBox.BackColor = Color.Red
                    移動命中TextBox.BackColor = Color.Red
                    移動航続距離TextBox.BackColor = Color.Red
                    移動ガソリンTextBox.BackColor = Color.Red
                    移動高々度性能TextBox.BackColor = Color.Red

                    移動爆弾入力値 = 爆弾
                    移動爆弾TextBox.Text = 爆弾
                    移動弾数入力値 = 弾数
                    移動弾数TextBox.Text = 弾数
                    移動命中入力値 = 命中
                    移動命中TextBox.Text = 命中
                    移動航続距離入力値 = 航続距離
                    移動航続距離TextBox.Text = 航続距離
                    移動ガソリン入力値 = ガソリン
                    移動ガソリンTextBox.Text = ガソリン
                    移動高々度性能入力値 = 高々度性能
                    移動高々度性能TextBox.Text = 高々度性能
                ' Row 1 偵察, with the same pairing of 入力値 and textbox text.
                Case 1
                    偵察爆弾TextBox.BackColor = Color.Red
                    偵察弾数TextBox.BackColor = Color.Red
                    偵察命中TextBox.BackColor = Color.Red
                    偵察航続距離TextBox.BackColor = Color.Red
                    偵察ガソリンTextBox.BackColor = Color.Red
                    偵察高々度性能TextBox.BackColor = Color.Red

                    偵察爆弾入力値 = 爆弾
                    偵察爆弾TextBox.Text = 爆弾
                    偵察弾数入力値 = 弾数
                    偵察弾数TextBox.Text = 弾数
                    偵察命中入力値 = 命中
                    偵察命中TextBox.Text = 命中
                    偵察航続距離入力値 = 航続距離
                    偵察航続距離TextBox.Text = 航続距離
                    偵察ガソリン入力値 = ガソリン
                    偵察ガソリンTextBox.Text = ガソリン
                    偵察高々度性能入力値 = 高々度性能
                    偵察高々度性能TextBox.Text = 高々度性能
                ' Row 2 装備１, same pattern.
                Case 2
                    装備１爆弾TextBox.BackColor = Color.Red
                    装備１弾数TextBox.BackColor = Color.Red
                    装備１命中TextBox.BackColor = Color.Red
                    装備１航続距離TextBox.BackColor = Color.Red
                    装備１ガソリンTextBox.BackColor = Color.Red
                    装備１高々度性能TextBox.BackColor = Color.Red

                    装備１爆弾入力値 = 爆弾
                    装備１爆弾TextBox.Text = 爆弾
                    装備１弾数入力値 = 弾数
                    装備１弾数TextBox.Text = 弾数
                    装備１命中入力値 = 命中
                    装備１命中TextBox.Text = 命中
                    装備１航続距離入力値 = 航続距離
                    装備１航続距離TextBox.Text = 航続距離
                    装備１ガソリン入力値 = ガソリン
                    装備１ガソリンTextBox.Text = ガソリン
                    装備１高々度性能入力値 = 高々度性能
                    装備１高々度性能TextBox.Text = 高々度性能
                ' Row 3 装備２, which includes the high-altitude field edited individually at the
                ' top.
                Case 3
                    装備２爆弾TextBox.BackColor = Color.Red
                    装備２弾数TextBox.BackColor = Color.Red
                    装備２命中TextBox.BackColor = Color.Red
                    装備２航続距離TextBox.BackColor = Color.Red
                    装備２ガソリンTextBox.BackColor = Color.Red
                    装備２高々度性能TextBox.BackColor = Color.Red

                    装備２爆弾入力値 = 爆弾
                    装備２爆弾TextBox.Text = 爆弾
                    装備２弾数入力値 = 弾数
                    装備２弾数TextBox.Text = 弾数
                    装備２命中入力値 = 命中
                    装備２命中TextBox.Text = 命中
                    装備２航続距離入力値 = 航続距離
                    装備２航続距離TextBox.Text = 航続距離
                    装備２ガソリン入力値 = ガソリン
                    装備２ガソリンTextBox.Text = ガソリン
                    装備２高々度性能入力値 = 高々度性能
                    装備２高々度性能TextBox.Text = 高々度性能
                ' Row 4 哨戒 writes the same fields that the individual patrol handlers above edit,
                ' but without their unchanged-value check.
                Case 4
                    哨戒爆弾TextBox.BackColor = Color.Red
                    哨戒弾数TextBox.BackColor = Color.Red
                    哨戒命中TextBox.BackColor = Color.Red
                    哨戒航続距離TextBox.BackColor = Color.Red
                    哨戒ガソリンTextBox.BackColor = Color.Red
                    哨戒高々度性能TextBox.BackColor = Color.Red

                    哨戒爆弾入力値 = 爆弾
                    哨戒爆弾TextBox.Text = 爆弾
                    哨戒弾数入力値 = 弾数
                    哨戒弾数TextBox.Text = 弾数
                    哨戒命中入力値 = 命中
                    哨戒命中TextBox.Text = 命中
                    哨戒航続距離入力値 = 航続距離
                    哨戒航続距離TextBox.Text = 航続距離
                    哨戒ガソリン入力値 = ガソリン
                    哨戒ガソリンTextBox.Text = ガソリン
                    哨戒高々度性能入力値 = 高々度性能
                    哨戒高々度性能TextBox.Text = 高々度性能

            End Select
        End If
        数値入力フォーム.Dispose()

    End Sub
    ''' <summary>
    ''' Fills one stat across all five row groups from a single percentage. Only the chosen stat is
    ''' scaled, inside its own Case.
    ''' </summary>
    Private Sub ワイルド設定横(ByVal Line As Integer)
        航空機性能変更メッセージTextBox.Text = ""
        If 航空機性能変更航空機名称ComboBox.SelectedIndex = -1 Then
            航空機性能変更メッセージTextBox.Text = "航空機を選んでいませんよ"
            Exit Sub
        End If
        ' Same gating as the row version: the wild-setting toggle must be Checked.
        If WildSettingOnMenuItem.CheckState <> CheckState.Checked Then
            Exit Sub
        End If
        Dim 値保持 As Integer
        Dim 数値入力フォーム As New 数値入力フォームver003
        値保持 = 0
        数値入力フォーム.Opener = Me
        ' The dialog is set up exactly as in ワイルド設定縦: cap 100, starting value 0, flag 3.
        FormNumber = 3
        数値入力フォーム.FormNumber = FormNumber
        数値入力フォーム.ＭＡＸ入力数字 = 100
        数値入力フォーム.入力以前の数値 = 0
        数値入力フォーム.泊地無限フラッグ = 3

        ' As in the row version, any OK is accepted without comparing against the old values.
        If 数値入力フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            航空機性能変更受付拒否()
            ' Declared inside the If, so each Case computes only its own stat; for example, Case 1
            ' with 20 gives 0.99 * 20 = 19.8, stored as 20.
            Dim 爆弾, 弾数, 命中, 航続距離, ガソリン, 高々度性能 As Integer
            ' There is no Case Else, so an index above 5 updates nothing after 航空機性能変更受付拒否 has
            ' run.
            Select Case Line
                ' Column 0 爆弾 across 移動, 偵察, 装備１, 装備２ and 哨戒: colours are set first, then each 入力値
                ' is set together with its textbox.
                Case 0
                    移動爆弾TextBox.BackColor = Color.Red
                    偵察爆弾TextBox.BackColor = Color.Red
                    装備１爆弾TextBox.BackColor = Color.Red
                    装備２爆弾TextBox.BackColor = Color.Red
                    哨戒爆弾TextBox.BackColor = Color.Red
                    爆弾 = 99 / 100 * 入力数字
                    移動爆弾入力値 = 爆弾
                    移動爆弾TextBox.Text = 爆弾
                    偵察爆弾入力値 = 爆弾
                    偵察爆弾TextBox.Text = 爆弾
                    装備１爆弾入力値 = 爆弾
                    装備１爆弾TextBox.Text = 爆弾
                    装備２爆弾入力値 = 爆弾
                    装備２爆弾TextBox.Text = 爆弾
                    哨戒爆弾入力値 = 爆弾
                    哨戒爆弾TextBox.Text = 爆弾
                Case 1
                    移動弾数TextBox.BackColor = Color.Red
                    偵察弾数TextBox.BackColor = Color.Red
                    装備１弾数TextBox.BackColor = Color.Red
                    装備２弾数TextBox.BackColor = Color.Red
                    哨戒弾数TextBox.BackColor = Color.Red
                    弾数 = 99 / 100 * 入力数字
                    移動弾数入力値 = 弾数
                    移動弾数TextBox.Text = 弾数
                    偵察弾数入力値 = 弾数
                    偵察弾数TextBox.Text = 弾数
                    装備１弾数入力値 = 弾数
                    装備１弾数TextBox.Text = 弾数
                    装備２弾数入力値 = 弾数
                    装備２弾数TextBox.Text = 弾数
                    哨戒弾数入力値 = 弾数
                    哨戒弾数TextBox.Text = 弾数
                Case 2
                    移動命中TextBox.BackColor = Color.Red
                    偵察命中TextBox.BackColor = Color.Red
                    装備１命中TextBox.BackColor = Color.Red
                    装備２命中TextBox.BackColor = Color.Red
                    哨戒命中TextBox.BackColor = Color.Red
                    命中 = 99 / 100 * 入力数字
                    移動命中入力値 = 命中
                    移動命中TextBox.Text = 命中
                    偵察命中入力値 = 命中
                    偵察命中TextBox.Text = 命中
                    装備１命中入力値 = 命中
                    装備１命中TextBox.Text = 命中
                    装備２命中入力値 = 命中
                    装備２命中TextBox.Text = 命中
                    哨戒命中入力値 = 命中
                    哨戒命中TextBox.Text = 命中
                ' The range column uses 32767 as its cap; for example, 10 percent gives 3276.7,
                ' stored as 3277.
                Case 3
                    移動航続距離TextBox.BackColor = Color.Red
                    偵察航続距離TextBox.BackColor = Color.Red
                    装備１航続距離TextBox.BackColor = Color.Red
                    装備２航続距離TextBox.BackColor = Color.Red
                    哨戒航続距離TextBox.BackColor = Color.Red
                    航続距離 = 32767 / 100 * 入力数字
                    移動航続距離入力値 = 航続距離
                    移動航続距離TextBox.Text = 航続距離
                    偵察航続距離入力値 = 航続距離
                    偵察航続距離TextBox.Text = 航続距離
                    装備１航続距離入力値 = 航続距離
                    装備１航続距離TextBox.Text = 航続距離
                    装備２航続距離入力値 = 航続距離
                    装備２航続距離TextBox.Text = 航続距離
                    哨戒航続距離入力値 = 航続距離
                    哨戒航続距離TextBox.Text = 航続距離
                ' The gasoline column is scaled to 99 like the other small stats and does not pass
                ' the 252 flag that the individual patrol gasoline handler uses.
                Case 4
                    移動ガソリンTextBox.BackColor = Color.Red
                    偵察ガソリンTextBox.BackColor = Color.Red
                    装備１ガソリンTextBox.BackColor = Color.Red
                    装備２ガソリンTextBox.BackColor = Color.Red
                    哨戒ガソリンTextBox.BackColor = Color.Red
                    ガソリン = 99 / 100 * 入力数字
                    移動ガソリン入力値 = ガソリン
                    移動ガソリンTextBox.Text = ガソリン
                    偵察ガソリン入力値 = ガソリン
                    偵察ガソリンTextBox.Text = ガソリン
                    装備１ガソリン入力値 = ガソリン
                    装備１ガソリンTextBox.Text = ガソリン
                    装備２ガソリン入力値 = ガソリン
                    装備２ガソリンTextBox.Text = ガソリン
                    哨戒ガソリン入力値 = ガソリン
                    哨戒ガソリンTextBox.Text = ガソリン
                ' The high-altitude column scales by 9, so results fall between 0 and 9; for
                ' example, 30 percent gives 2.7, stored as 3.
                Case 5
                    移動高々度性能TextBox.BackColor = Color.Red
                    偵察高々度性能TextBox.BackColor = Color.Red
                    装備１高々度性能TextBox.BackColor = Color.Red
                    装備２高々度性能TextBox.BackColor = Color.Red
                    哨戒高々度性能TextBox.BackColor = Color.Red
                    高々度性能 = 9 / 100 * 入力数字
                    移動高々度性能入力値 = 高々度性能
                    移動高々度性能TextBox.Text = 高々度性能
                    偵察高々度性能入力値 = 高々度性能
                    偵察高々度性能TextBox.Text = 高々度性能
                    装備１高々度性能入力値 = 高々度性能
                    装備１高々度性能TextBox.Text = 高々度性能
                    装備２高々度性能入力値 = 高々度性能
                    装備２高々度性能TextBox.Text = 高々度性能
                    哨戒高々度性能入力値 = 高々度性能
                    哨戒高々度性能TextBox.Text = 高々度性能
            End Select
        End If
        数値入力フォーム.Dispose()

    End Sub

#End Region


    ''' <summary>
    ''' Toggles the wild-setting mode that both ワイルド設定 routines test, switching the menu text
    ''' together with CheckState.
    ''' </summary>
    Private Sub ワイルド設定ｏｎToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WildSettingOnMenuItem.Click
        ' Only Unchecked turns the mode on; Checked and Indeterminate both fall to the Else branch
        ' and become Unchecked.
        If WildSettingOnMenuItem.CheckState = CheckState.Unchecked Then
            WildSettingOnMenuItem.Text = "ワイルド設定：ｏｎ"
            WildSettingOnMenuItem.CheckState = CheckState.Checked
        Else
            WildSettingOnMenuItem.Text = "ワイルド設定：ｏｆｆ"
            WildSettingOnMenuItem.CheckState = CheckState.Unchecked
        End If

    End Sub
End Class
