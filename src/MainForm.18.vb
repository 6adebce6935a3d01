' Lets the user edit one aircraft's performance record: 航空機性能データ変更 writes each edited value
' through データ２バイトライト or データ１バイトライト at a fixed offset from 航空機名動的インデックス, and 必要完成度データ変更 adds the
' one field at &H1C. The OK and Cancel buttons act only while an aircraft is selected in the name
' combo box, and both key off the shared flag 航空機性能変更表示数値変更フラッグ: OK commits when it is 1, and
' Cancel sets it to 0 and clears the screen. On the paths that act, both re-enable the name, type
' and army selectors and filters. The MouseEnter and MouseLeave handlers work in pairs around the
' single shared field TextBoxバックカラー1. Entering a control stores its colour there and paints it
' GreenYellow, and leaving puts the stored colour back, which relies on each Enter being followed
' by its own Leave before the next Enter.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes the edited record field by field at fixed offsets from 航空機名動的インデックス, then calls
    ''' 必要完成度データ変更 for &amp;H1C. Offsets &amp;H1 and &amp;H2 each pack two values into one byte as
    ''' the first times 16 plus the second: 攻爆 3 and 攻戦 5 give 3*16+5 = &amp;H35, and the two halves
    ''' stay separable only while both are 0 to 15. From &amp;H26 to &amp;H57 come five ten-byte
    ''' blocks (移動, 偵察, 装備１, 装備２, 哨戒), each holding four two-byte values and then two single bytes,
    ''' so block k starts at &amp;H26 + 10*k; 装備２, with k = 3, starts at &amp;H44.
    ''' </summary>
    Private Sub 航空機性能データ変更()
        データ２バイトライト(航空機名動的インデックス + &H17, 航空機性能変更速度入力値)
        データ１バイトライト(航空機名動的インデックス + &H19, 航空機性能変更鉄入力値)
        データ１バイトライト(航空機名動的インデックス + &H1A, 航空機性能変更アルミ入力値)
        データ１バイトライト(航空機名動的インデックス + &H1B, 航空機性能変更生産入力値)
        データ２バイトライト(航空機名動的インデックス + &H1E, 航空機性能変更整備入力値)
        データ１バイトライト(航空機名動的インデックス + &H1, 航空機性能変更攻爆入力値 * 16 + 航空機性能変更攻戦入力値)
        データ１バイトライト(航空機名動的インデックス + &H2, 航空機性能変更防爆入力値 * 16 + 航空機性能変更防戦入力値)
        データ２バイトライト(航空機名動的インデックス + &H26, 移動爆弾入力値)
        データ２バイトライト(航空機名動的インデックス + &H28, 移動弾数入力値)
        データ２バイトライト(航空機名動的インデックス + &H2A, 移動命中入力値)
        データ２バイトライト(航空機名動的インデックス + &H2C, 移動航続距離入力値)
        データ１バイトライト(航空機名動的インデックス + &H2E, 移動ガソリン入力値)
        データ１バイトライト(航空機名動的インデックス + &H2F, 移動高々度性能入力値)
        データ２バイトライト(航空機名動的インデックス + &H30, 偵察爆弾入力値)
        データ２バイトライト(航空機名動的インデックス + &H32, 偵察弾数入力値)
        データ２バイトライト(航空機名動的インデックス + &H34, 偵察命中入力値)
        データ２バイトライト(航空機名動的インデックス + &H36, 偵察航続距離入力値)
        データ１バイトライト(航空機名動的インデックス + &H38, 偵察ガソリン入力値)
        データ１バイトライト(航空機名動的インデックス + &H39, 偵察高々度性能入力値)
        データ２バイトライト(航空機名動的インデックス + &H3A, 装備１爆弾入力値)
        データ２バイトライト(航空機名動的インデックス + &H3C, 装備１弾数入力値)
        データ２バイトライト(航空機名動的インデックス + &H3E, 装備１命中入力値)
        データ２バイトライト(航空機名動的インデックス + &H40, 装備１航続距離入力値)
        データ１バイトライト(航空機名動的インデックス + &H42, 装備１ガソリン入力値)
        データ１バイトライト(航空機名動的インデックス + &H43, 装備１高々度性能入力値)
        データ２バイトライト(航空機名動的インデックス + &H44, 装備２爆弾入力値)
        データ２バイトライト(航空機名動的インデックス + &H46, 装備２弾数入力値)
        データ２バイトライト(航空機名動的インデックス + &H48, 装備２命中入力値)
        データ２バイトライト(航空機名動的インデックス + &H4A, 装備２航続距離入力値)
        データ１バイトライト(航空機名動的インデックス + &H4C, 装備２ガソリン入力値)
        データ１バイトライト(航空機名動的インデックス + &H4D, 装備２高々度性能入力値)
        データ２バイトライト(航空機名動的インデックス + &H4E, 哨戒爆弾入力値)
        データ２バイトライト(航空機名動的インデックス + &H50, 哨戒弾数入力値)
        データ２バイトライト(航空機名動的インデックス + &H52, 哨戒命中入力値)
        データ２バイトライト(航空機名動的インデックス + &H54, 哨戒航続距離入力値)
        データ１バイトライト(航空機名動的インデックス + &H56, 哨戒ガソリン入力値)
        データ１バイトライト(航空機名動的インデックス + &H57, 哨戒高々度性能入力値)
        必要完成度データ変更()
    End Sub

    ''' <summary>
    ''' Writes 航空機性能変更必要完成度入力値 as two bytes at &amp;H1C, the slot between the one-byte 生産 field at
    ''' &amp;H1B and the two-byte 整備 field at &amp;H1E. Once 航空機性能データ変更 has run, the leading fields
    ''' from &amp;H17 to &amp;H1F are therefore filled without overlap.
    ''' </summary>
    Private Sub 必要完成度データ変更()
        データ２バイトライト(航空機名動的インデックス + &H1C, 航空機性能変更必要完成度入力値)
    End Sub

    ''' <summary>
    ''' Abandons an edit. The message box is cleared on every path, and every path ends with the
    ''' name combo box, both filter check boxes and the type and army combo boxes enabled again, so
    ''' another aircraft can be picked. This handler writes nothing to the record.
    ''' </summary>
    Private Sub 航空機性能変更キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更キャンセルButton.Click
        航空機性能変更メッセージTextBox.Text = ""
        ' SelectedIndex is -1 when nothing is chosen; there is then no record to redraw, so only
        ' the selectors are re-enabled.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            ' With the flag at 1, the screen is cleared, the flags are reset and 航空機性能変更画面表示 is
            ' called again, so the fields are redrawn instead of being left empty. With any other
            ' value the screen is only cleared. Both branches set the flag back to 0 before
            ' anything else.
            If 航空機性能変更表示数値変更フラッグ = 1 Then
                航空機性能変更表示数値変更フラッグ = 0
                航空機性能変更画面クリア()
                航空機性能変更フラッグ_クリア()
                航空機性能変更画面表示()
                ' The picture is loaded only when 航空機シルエットデータ確認フラッグ is 1. The file name comes from
                ' row 2 of 航空機名インデックスバッファ at the selected combo index, so an entry of 12 gives
                ' 自身のパス\航空機シルエット\航空機12.jpg. Image.FromFile throws if that file does not exist, and
                ' it keeps the file open while the image is in use.
                If 航空機シルエットデータ確認フラッグ = 1 Then
                    航空機性能変更PictureBox.BackgroundImage = Image.FromFile(自身のパス + "\航空機シルエット\航空機" & 航空機名インデックスバッファ(2, 航空機性能変更航空機名称ComboBox.SelectedIndex) & ".jpg")
                End If
                航空機性能変更航空機名称ComboBox.Enabled = True
                航空機性能変更機種フィルターCheckBox.Enabled = True
                航空機性能変更軍フィルターCheckBox.Enabled = True
                航空機性能変更機種ComboBox.Enabled = True
                航空機性能変更軍ComboBox.Enabled = True
            Else
                航空機性能変更表示数値変更フラッグ = 0
                航空機性能変更画面クリア()
                航空機性能変更フラッグ_クリア()
                航空機性能変更航空機名称ComboBox.Enabled = True
                航空機性能変更機種フィルターCheckBox.Enabled = True
                航空機性能変更軍フィルターCheckBox.Enabled = True
                航空機性能変更機種ComboBox.Enabled = True
                航空機性能変更軍ComboBox.Enabled = True
            End If
        Else
            航空機性能変更航空機名称ComboBox.Enabled = True
            航空機性能変更機種フィルターCheckBox.Enabled = True
            航空機性能変更軍フィルターCheckBox.Enabled = True
            航空機性能変更機種ComboBox.Enabled = True
            航空機性能変更軍ComboBox.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Commits an edit. Nothing is written unless an aircraft is selected and 航空機性能変更表示数値変更フラッグ is
    ''' 1; otherwise only the message box is cleared.
    ''' </summary>
    Private Sub 航空機性能変更ＯＫButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機性能変更ＯＫButton.Click
        航空機性能変更メッセージTextBox.Text = ""
        ' Same -1 guard as the cancel handler, but here no selection means the selectors keep
        ' whatever enabled state they already have.
        If 航空機性能変更航空機名称ComboBox.SelectedIndex <> -1 Then
            ' The record is written before 航空機性能変更画面表示 runs, and the flag is set to 0 only after
            ' that call. The cancel handler, by contrast, zeroes the flag before redrawing.
            If 航空機性能変更表示数値変更フラッグ = 1 Then
                航空機性能データ変更()
                航空機性能変更航空機名称ComboBox.Enabled = True
                航空機性能変更機種フィルターCheckBox.Enabled = True
                航空機性能変更軍フィルターCheckBox.Enabled = True
                航空機性能変更機種ComboBox.Enabled = True
                航空機性能変更軍ComboBox.Enabled = True
                航空機性能変更フラッグ_クリア()
                航空機性能変更画面表示()
                航空機性能変更表示数値変更フラッグ = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' Highlights the speed box while the pointer is over it. The current colour is saved before
    ''' GreenYellow is applied; in the other order the saved value would be GreenYellow, and the
    ''' matching MouseLeave could never bring back the real colour.
    ''' </summary>
    Private Sub 航空機性能変更速度TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更速度TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更速度TextBox.BackColor
        航空機性能変更速度TextBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' Every TextBox MouseEnter handler here uses the same save-then-highlight steps. Because
    ''' TextBoxバックカラー1 is one field for all of them, a colour saved here is overwritten as soon as
    ''' another control is entered.
    ''' </summary>
    Private Sub 航空機性能変更鉄TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更鉄TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更鉄TextBox.BackColor
        航空機性能変更鉄TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更アルミTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更アルミTextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更アルミTextBox.BackColor
        航空機性能変更アルミTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更生産TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更生産TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更生産TextBox.BackColor
        航空機性能変更生産TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更整備TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更整備TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更整備TextBox.BackColor
        航空機性能変更整備TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更攻戦TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更攻戦TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更攻戦TextBox.BackColor
        航空機性能変更攻戦TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更攻爆TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更攻爆TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更攻爆TextBox.BackColor
        航空機性能変更攻爆TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更防戦TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更防戦TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更防戦TextBox.BackColor
        航空機性能変更防戦TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更防爆TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更防爆TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更防爆TextBox.BackColor
        航空機性能変更防爆TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 航空機性能変更必要完成度TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更必要完成度TextBox.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更必要完成度TextBox.BackColor
        航空機性能変更必要完成度TextBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' The 移動 boxes share their names with the values written in the first block, &amp;H26 to
    ''' &amp;H2F. The handlers below repeat the same six-field pattern for the other blocks.
    ''' </summary>
    Private Sub 移動爆弾TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動爆弾TextBox.MouseEnter
        TextBoxバックカラー1 = 移動爆弾TextBox.BackColor
        移動爆弾TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 移動弾数TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動弾数TextBox.MouseEnter
        TextBoxバックカラー1 = 移動弾数TextBox.BackColor
        移動弾数TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 移動命中TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動命中TextBox.MouseEnter
        TextBoxバックカラー1 = 移動命中TextBox.BackColor
        移動命中TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 移動航続距離TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動航続距離TextBox.MouseEnter
        TextBoxバックカラー1 = 移動航続距離TextBox.BackColor
        移動航続距離TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 移動ガソリンTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動ガソリンTextBox.MouseEnter
        TextBoxバックカラー1 = 移動ガソリンTextBox.BackColor
        移動ガソリンTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 移動高々度性能TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動高々度性能TextBox.MouseEnter
        TextBoxバックカラー1 = 移動高々度性能TextBox.BackColor
        移動高々度性能TextBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' 偵察 names match the second block, written from &amp;H30 to &amp;H39.
    ''' </summary>
    Private Sub 偵察爆弾TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察爆弾TextBox.MouseEnter
        TextBoxバックカラー1 = 偵察爆弾TextBox.BackColor
        偵察爆弾TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 偵察弾数TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察弾数TextBox.MouseEnter
        TextBoxバックカラー1 = 偵察弾数TextBox.BackColor
        偵察弾数TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 偵察命中TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察命中TextBox.MouseEnter
        TextBoxバックカラー1 = 偵察命中TextBox.BackColor
        偵察命中TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 偵察航続距離TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察航続距離TextBox.MouseEnter
        TextBoxバックカラー1 = 偵察航続距離TextBox.BackColor
        偵察航続距離TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 偵察ガソリンTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察ガソリンTextBox.MouseEnter
        TextBoxバックカラー1 = 偵察ガソリンTextBox.BackColor
        偵察ガソリンTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 偵察高々度性能TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察高々度性能TextBox.MouseEnter
        TextBoxバックカラー1 = 偵察高々度性能TextBox.BackColor
        偵察高々度性能TextBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' 装備１ names match the third block, written from &amp;H3A to &amp;H43.
    ''' </summary>
    Private Sub 装備１爆弾TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１爆弾TextBox.MouseEnter
        TextBoxバックカラー1 = 装備１爆弾TextBox.BackColor
        装備１爆弾TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備１弾数TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１弾数TextBox.MouseEnter
        TextBoxバックカラー1 = 装備１弾数TextBox.BackColor
        装備１弾数TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備１命中TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１命中TextBox.MouseEnter
        TextBoxバックカラー1 = 装備１命中TextBox.BackColor
        装備１命中TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備１航続距離TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１航続距離TextBox.MouseEnter
        TextBoxバックカラー1 = 装備１航続距離TextBox.BackColor
        装備１航続距離TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備１ガソリンTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１ガソリンTextBox.MouseEnter
        TextBoxバックカラー1 = 装備１ガソリンTextBox.BackColor
        装備１ガソリンTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備１高々度性能TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１高々度性能TextBox.MouseEnter
        TextBoxバックカラー1 = 装備１高々度性能TextBox.BackColor
        装備１高々度性能TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備２爆弾TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備２爆弾TextBox.MouseEnter
        TextBoxバックカラー1 = 装備２爆弾TextBox.BackColor
        装備２爆弾TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備２弾数TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備２弾数TextBox.MouseEnter
        TextBoxバックカラー1 = 装備２弾数TextBox.BackColor
        装備２弾数TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備２命中TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備２命中TextBox.MouseEnter
        TextBoxバックカラー1 = 装備２命中TextBox.BackColor
        装備２命中TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備２航続距離TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備２航続距離TextBox.MouseEnter
        TextBoxバックカラー1 = 装備２航続距離TextBox.BackColor
        装備２航続距離TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備２ガソリンTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備２ガソリンTextBox.MouseEnter
        TextBoxバックカラー1 = 装備２ガソリンTextBox.BackColor
        装備２ガソリンTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 装備２高々度性能TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備２高々度性能TextBox.MouseEnter
        TextBoxバックカラー1 = 装備２高々度性能TextBox.BackColor
        装備２高々度性能TextBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' 哨戒 names match the last block, &amp;H4E to &amp;H57, which ends the range written by
    ''' 航空機性能データ変更.
    ''' </summary>
    Private Sub 哨戒爆弾TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 哨戒爆弾TextBox.MouseEnter
        TextBoxバックカラー1 = 哨戒爆弾TextBox.BackColor
        哨戒爆弾TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 哨戒弾数TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 哨戒弾数TextBox.MouseEnter
        TextBoxバックカラー1 = 哨戒弾数TextBox.BackColor
        哨戒弾数TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 哨戒命中TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 哨戒命中TextBox.MouseEnter
        TextBoxバックカラー1 = 哨戒命中TextBox.BackColor
        哨戒命中TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 哨戒航続距離TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 哨戒航続距離TextBox.MouseEnter
        TextBoxバックカラー1 = 哨戒航続距離TextBox.BackColor
        哨戒航続距離TextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 哨戒ガソリンTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 哨戒ガソリンTextBox.MouseEnter
        TextBoxバックカラー1 = 哨戒ガソリンTextBox.BackColor
        哨戒ガソリンTextBox.BackColor = Color.GreenYellow
    End Sub

    Private Sub 哨戒高々度性能TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 哨戒高々度性能TextBox.MouseEnter
        TextBoxバックカラー1 = 哨戒高々度性能TextBox.BackColor
        哨戒高々度性能TextBox.BackColor = Color.GreenYellow
    End Sub

    ''' <summary>
    ''' The section and column Labels also save their colour into TextBoxバックカラー1 on entry, but they
    ''' are highlighted only when WildSettingOnMenuItem is checked. The save happens either way, so
    ''' hovering a label still replaces any colour a TextBox had stored.
    ''' </summary>
    Private Sub 航空機性能変更移動Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更移動Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更移動Label.BackColor
        ' CheckState is compared with Checked only, so an Indeterminate menu item counts as off
        ' and no highlight is applied.
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更移動Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更偵察Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更偵察Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更偵察Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更偵察Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更装備１Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更装備１Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更装備１Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更装備１Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更装備２Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更装備２Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更装備２Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更装備２Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更哨戒Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更哨戒Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更哨戒Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更哨戒Label.BackColor = Color.GreenYellow
        End If
    End Sub

    ''' <summary>
    ''' 爆弾 through 高々度性能 carry the names of the six fields repeated in each block, just as 移動 to 哨戒
    ''' carry the names of the five blocks. All eleven labels use the identical guarded pattern.
    ''' </summary>
    Private Sub 航空機性能変更爆弾Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更爆弾Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更爆弾Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更爆弾Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更弾数Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更弾数Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更弾数Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更弾数Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更命中Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更命中Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更命中Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更命中Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更航続距離Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更航続距離Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更航続距離Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更航続距離Label.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更ガソリンLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更ガソリンLabel.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更ガソリンLabel.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更ガソリンLabel.BackColor = Color.GreenYellow
        End If
    End Sub

    Private Sub 航空機性能変更高々度性能Label_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更高々度性能Label.MouseEnter
        TextBoxバックカラー1 = 航空機性能変更高々度性能Label.BackColor
        If WildSettingOnMenuItem.CheckState = CheckState.Checked Then
            航空機性能変更高々度性能Label.BackColor = Color.GreenYellow
        End If
    End Sub

    ''' <summary>
    ''' Puts back the colour saved by the matching MouseEnter. It reads the shared field, so the
    ''' result is correct only if no other control's MouseEnter ran in between.
    ''' </summary>
    Private Sub 航空機性能変更速度TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更速度TextBox.MouseLeave
        航空機性能変更速度TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更鉄TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更鉄TextBox.MouseLeave
        航空機性能変更鉄TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更アルミTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更アルミTextBox.MouseLeave
        航空機性能変更アルミTextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更生産TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更生産TextBox.MouseLeave
        航空機性能変更生産TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更整備TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更整備TextBox.MouseLeave
        航空機性能変更整備TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更攻戦TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更攻戦TextBox.MouseLeave
        航空機性能変更攻戦TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更攻爆TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更攻爆TextBox.MouseLeave
        航空機性能変更攻爆TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更防戦TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更防戦TextBox.MouseLeave
        航空機性能変更防戦TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 航空機性能変更防爆TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 航空機性能変更防爆TextBox.MouseLeave
        航空機性能変更防爆TextBox.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Each MouseLeave only assigns the saved colour and never checks the control's current one. If
    ''' other code changed this box's BackColor while the pointer was over it, that change is undone
    ''' here.
    ''' </summary>
    Private Sub 移動爆弾TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動爆弾TextBox.MouseLeave
        移動爆弾TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 移動弾数TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動弾数TextBox.MouseLeave
        移動弾数TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 移動命中TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動命中TextBox.MouseLeave
        移動命中TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 移動航続距離TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動航続距離TextBox.MouseLeave
        移動航続距離TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 移動ガソリンTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動ガソリンTextBox.MouseLeave
        移動ガソリンTextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 移動高々度性能TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 移動高々度性能TextBox.MouseLeave
        移動高々度性能TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 偵察爆弾TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察爆弾TextBox.MouseLeave
        偵察爆弾TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 偵察弾数TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察弾数TextBox.MouseLeave
        偵察弾数TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 偵察命中TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察命中TextBox.MouseLeave
        偵察命中TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 偵察航続距離TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察航続距離TextBox.MouseLeave
        偵察航続距離TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 偵察ガソリンTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察ガソリンTextBox.MouseLeave
        偵察ガソリンTextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 偵察高々度性能TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 偵察高々度性能TextBox.MouseLeave
        偵察高々度性能TextBox.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' If a box was already GreenYellow when the pointer entered, GreenYellow is the colour saved,
    ''' so leaving keeps it GreenYellow.
    ''' </summary>
    Private Sub 装備１爆弾TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１爆弾TextBox.MouseLeave
        装備１爆弾TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 装備１弾数TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１弾数TextBox.MouseLeave
        装備１弾数TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 装備１命中TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１命中TextBox.MouseLeave
        装備１命中TextBox.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' Restores 装備１航続距離 from the same shared field. Like the other hover handlers, it changes only
    ''' appearance and leaves both the edit flag and the record untouched.
    ''' </summary>
    Private Sub 装備１航続距離TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 装備１航続距離TextBox.MouseLeave
        装備１航続距離TextBox.BackColor = TextBoxバックカラー1
    End Sub

End Class
