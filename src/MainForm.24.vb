' Runs the aircraft maintenance panel: hover highlighting, cancelling or confirming an edited
' maintenance line, and saving a base's 16 lines. Edits are held in 航空機整備バッファライン. Confirming a
' line in line mode sets 根拠地航空機整備表示数値変更フラッグ and locks the base ComboBox. A later 決定 outside line
' mode sorts, copies the buffer into 航空機整備ライン and writes it out. CursorX/CursorY and the two
' selection flags are zeroed after each finished action, which re-enables hover highlighting. The
' class also resets the ship-performance editor, toggles three on/off menu items and checks that
' the ship silhouette image folders are complete.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Backs out of the current edit. In line mode it restores only the line at CursorY from the
    ''' saved copies, so it must run before CursorY is zeroed. Outside line mode it drops every
    ''' confirmed-but-unsaved line by clearing the pending-change flag. Without a selected base it
    ''' only re-enables the ComboBox and shows a message.
    ''' </summary>
    Private Sub 航空機整備キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備キャンセルButton.Click
        航空機整備メッセージTextBox.Text = ""

        '根拠地を選んでいた場合
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            '整備ラインモードの場合は、航空機での選択を取り消し、入力不能にしてから実行
            If 航空機整備ラインモードフラッグ = 1 Then

                '数値を入れる事ができないようにする
                Call 整備ライン入力不可()

                'CursorXとCursorYに該当する入力テキストをクリアする
                Call 航空機各整備ライン数値表示クリア()


                '航空機と整備の入力用GroupBoxの周囲色をデフォルトに戻す
                航空機整備ラインGroupBox.BackColor = フォームバックカラー
                航空機整備ラインGroupBox.Text = "整備ライン "

                ' The saved line data is restored first, and then column 1 is copied from 航空機整備ライン
                ' into the buffer, so that column of the buffer matches the restored data.
                Call 航空機各整備ラインバックカラー表示(1)

                '選択ライン番号のデータをエディタ上のデータとバッファの双方にコピー
                Call 仮保存整備ラインデータリバース(CursorY)

                航空機整備バッファライン(1, CursorY) = 航空機整備ライン(1, CursorY)

                選択TextBoxラインカラーbox(0, CursorY) = 仮保存航空機ラインカラー
                選択TextBoxラインカラーbox(1, CursorY) = 仮保存稼動機数ラインカラー
                選択TextBoxラインカラーbox(2, CursorY) = 仮保存要整備機数ラインカラー
                ' The three cells of the row go back to the colours saved before editing began;
                ' MouseLeave later uses 選択TextBoxラインカラーbox for the same purpose.
                TextBox１ラインバックカラー表示(0, CursorY, 仮保存航空機ラインカラー)

                TextBox１ラインバックカラー表示(1, CursorY, 仮保存稼動機数ラインカラー)

                TextBox１ラインバックカラー表示(2, CursorY, 仮保存要整備機数ラインカラー)

                ' The row is redrawn from buffer columns 1 and 9, and column 10 is then cleared so
                ' 決定 no longer treats this row as changed.
                TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)

                TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(9, CursorY), 1)

                航空機整備バッファライン(10, CursorY) = 0

                ' If an earlier line was already confirmed (flag 1), the base ComboBox stays
                ' locked so the pending changes cannot be lost by switching bases.
                If 根拠地航空機整備表示数値変更フラッグ = 0 Then
                    航空機整備根拠地名ComboBox.Enabled = True
                End If


                '数値を入れる事ができるようにする
                整備ライン表示数値変更フラッグ = 0

                ' Zeroing the cursor and both selection flags lets the MouseEnter handlers
                ' highlight rows again.
                CursorX = 0
                CursorY = 0
                選択航空機ライン入力フラッグ = 0
                選択フェイズライン入力フラッグ = 0
                航空機整備メッセージTextBox.Text = ""

            Else
                '戻り処理
                Call 航空機整備稼動航空機表示()

                CursorX = 0
                CursorY = 0

                選択航空機ライン入力フラッグ = 0
                選択フェイズライン入力フラッグ = 0
                航空機整備メッセージTextBox.Text = ""
                航空機整備根拠地名ComboBox.Enabled = True
                根拠地航空機整備表示数値変更フラッグ = 0

            End If
        Else
            航空機整備根拠地名ComboBox.Enabled = True
            航空機整備メッセージTextBox.Text = "根拠地を選んでいませんよ"
        End If


    End Sub

    ''' <summary>
    ''' Confirms changes in two stages. In line mode it accepts the edited line only if buffer
    ''' column 10 is 1. Outside line mode it writes the buffer once at least one line has been
    ''' accepted.
    ''' </summary>
    Private Sub 航空機整備決定Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備決定Button.Click
        航空機整備メッセージTextBox.Text = ""


        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            '根拠地を選んでいた場合
            '処理続行。

            '整備ラインモードの場合は、選択した整備ラインを確定
            If 航空機整備ラインモードフラッグ = 1 Then
                ' Column 10 of the buffer serves as the per-line changed marker; when it is 0 the
                ' click does nothing at all.
                If 航空機整備バッファライン(10, CursorY) = 1 Then
                    '変更があった場合のみ有効

                    '数値を入れる事ができないようにする
                    Call 整備ライン入力不可()

                    'CursorXとCursorYに該当する入力テキストをクリアする
                    Call 航空機各整備ライン数値表示クリア()


                    '航空機と整備の入力用GroupBoxの周囲色をデフォルトに戻す
                    航空機整備ラインGroupBox.BackColor = フォームバックカラー
                    航空機整備ラインGroupBox.Text = "整備ライン "

                    ' Confirmed cells get colour code 3 in both 選択TextBoxラインカラーbox and the
                    ' display, so MouseLeave keeps showing them in that colour.
                    Call 航空機各整備ラインバックカラー表示(1)


                    選択TextBoxラインカラーbox(0, CursorY) = 3
                    選択TextBoxラインカラーbox(1, CursorY) = 3
                    選択TextBoxラインカラーbox(2, CursorY) = 3

                    TextBox１ラインバックカラー表示(0, CursorY, 3)
                    TextBox１ラインバックカラー表示(1, CursorY, 3)
                    TextBox１ラインバックカラー表示(2, CursorY, 3)

                    ' Setting the pending flag to 1 and disabling the ComboBox ties the accepted
                    ' edits to the current base until they are saved or cancelled.
                    CursorX = 0
                    CursorY = 0
                    選択航空機ライン入力フラッグ = 0
                    選択フェイズライン入力フラッグ = 0
                    航空機整備メッセージTextBox.Text = ""
                    航空機整備根拠地名ComboBox.Enabled = False
                    根拠地航空機整備表示数値変更フラッグ = 1
                End If


            Else
                ' Multiple lines can be accepted before this save step runs. A 決定 with nothing
                ' pending does nothing here.
                If 根拠地航空機整備表示数値変更フラッグ = 1 Then
                    ' 並べ替え runs before the copy and write, so any reordering it makes to the
                    ' shared arrays is what gets stored.
                    Call 並べ替え()
                    Call 根拠地航空機整備データ変更()

                    CursorX = 0
                    CursorY = 0
                    選択航空機ライン入力フラッグ = 0
                    選択フェイズライン入力フラッグ = 0
                    航空機整備根拠地名ComboBox.Enabled = True
                    根拠地航空機整備表示数値変更フラッグ = 0
                    ' After saving, the data is reloaded and the aircraft display redrawn, so the
                    ' screen shows what was stored.
                    Call 整備航空機データセット()
                    Call 航空機整備稼動航空機表示()

                End If
            End If
        Else
            '根拠地が選ばれてない場合に、メッセージを記述。
            航空機整備メッセージTextBox.Text = "根拠地を選んでいませんよ"
        End If

    End Sub

    ''' <summary>
    ''' Copies buffer columns 0 to 7 of all 16 lines into 航空機整備ライン; columns 9 and 10 are not copied.
    ''' It then writes each line as one single-byte value followed by seven two-byte values, 15
    ''' bytes per line and 240 bytes per base.
    ''' </summary>
    Private Sub 根拠地航空機整備データ変更()

        Dim t As Integer
        Dim i As Integer
        Dim n As Integer
        Dim o As Integer

        '航空機整備バッファラインを整備ラインに代入
        For t = 0 To 15
            ' Only eight columns are committed; this loop leaves 航空機整備ライン unchanged outside
            ' columns 0 to 7.
            For i = 0 To 7
                航空機整備ライン(i, t) = 航空機整備バッファライン(i, t)
            Next i
        Next t

        '根拠地航空機整備データをバイナリファイルに書き込む
        n = 根拠地インデックス + 46
        For t = 0 To 15
            o = 航空機整備ライン(0, t)
            Call データ１バイトライト(n, o)
            n = n + 1
            ' Columns 1 to 7 each advance the offset by 2, matching the two-byte write; column 0
            ' advances it by 1.
            For i = 1 To 7
                o = 航空機整備ライン(i, t)
                Call データ２バイトライト(n, o)
                n = n + 2
            Next i
        Next t


    End Sub

    ''' <summary>
    ''' Highlights an aircraft-name cell on hover only when a base is selected and no line is
    ''' currently chosen, so a chosen line keeps its colour.
    ''' </summary>
    Private Sub 航空機整備航空機名TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名15TextBox.MouseEnter, 航空機整備航空機名14TextBox.MouseEnter, 航空機整備航空機名13TextBox.MouseEnter, 航空機整備航空機名12TextBox.MouseEnter, 航空機整備航空機名11TextBox.MouseEnter, 航空機整備航空機名10TextBox.MouseEnter, 航空機整備航空機名9TextBox.MouseEnter, 航空機整備航空機名8TextBox.MouseEnter, 航空機整備航空機名7TextBox.MouseEnter, 航空機整備航空機名6TextBox.MouseEnter, 航空機整備航空機名5TextBox.MouseEnter, 航空機整備航空機名4TextBox.MouseEnter, 航空機整備航空機名3TextBox.MouseEnter, 航空機整備航空機名2TextBox.MouseEnter, 航空機整備航空機名1TextBox.MouseEnter, 航空機整備航空機名0TextBox.MouseEnter

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then

                '選択航空機ラインがリセットされている場合は、選択されたライン番号は背景色を変化させる。

                sender.BackColor = Color.GreenYellow

            End If
        End If

    End Sub

    ''' <summary>
    ''' Also skips rows whose buffer column 0 is 255, so those rows never light up. sender.Tag must
    ''' hold the row number from 0 to 15.
    ''' </summary>
    Private Sub 航空機整備稼動機数TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数15TextBox.MouseEnter, 航空機整備稼動機数14TextBox.MouseEnter, 航空機整備稼動機数13TextBox.MouseEnter, 航空機整備稼動機数12TextBox.MouseEnter, 航空機整備稼動機数11TextBox.MouseEnter, 航空機整備稼動機数10TextBox.MouseEnter, 航空機整備稼動機数9TextBox.MouseEnter, 航空機整備稼動機数8TextBox.MouseEnter, 航空機整備稼動機数7TextBox.MouseEnter, 航空機整備稼動機数6TextBox.MouseEnter, 航空機整備稼動機数5TextBox.MouseEnter, 航空機整備稼動機数4TextBox.MouseEnter, 航空機整備稼動機数3TextBox.MouseEnter, 航空機整備稼動機数2TextBox.MouseEnter, 航空機整備稼動機数1TextBox.MouseEnter, 航空機整備稼動機数0TextBox.MouseEnter

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                ' Tag is used directly as the row index into the buffer; a control whose Tag is
                ' not 0 to 15 would fail here.
                If 航空機整備バッファライン(0, sender.Tag) <> 255 Then
                    sender.BackColor = Color.GreenYellow
                End If

            End If
        End If
    End Sub

    Private Sub 航空機整備要整備機数TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数15TextBox.MouseEnter, 航空機整備要整備機数14TextBox.MouseEnter, 航空機整備要整備機数13TextBox.MouseEnter, 航空機整備要整備機数12TextBox.MouseEnter, 航空機整備要整備機数11TextBox.MouseEnter, 航空機整備要整備機数10TextBox.MouseEnter, 航空機整備要整備機数9TextBox.MouseEnter, 航空機整備要整備機数8TextBox.MouseEnter, 航空機整備要整備機数7TextBox.MouseEnter, 航空機整備要整備機数6TextBox.MouseEnter, 航空機整備要整備機数5TextBox.MouseEnter, 航空機整備要整備機数4TextBox.MouseEnter, 航空機整備要整備機数3TextBox.MouseEnter, 航空機整備要整備機数2TextBox.MouseEnter, 航空機整備要整備機数1TextBox.MouseEnter, 航空機整備要整備機数0TextBox.MouseEnter

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            If 選択航空機ライン入力フラッグ = 0 Then
                If 航空機整備バッファライン(0, sender.Tag) <> 255 Then
                    sender.BackColor = Color.GreenYellow
                End If

            End If
        End If
    End Sub

    ''' <summary>
    ''' Undoes the hover colour by repainting from the stored colour for column 0 of the row in Tag,
    ''' not from a remembered colour. This keeps colour code 3 on confirmed lines. Unlike
    ''' MouseEnter, it does not check whether a base is selected.
    ''' </summary>
    Private Sub 航空機整備航空機名TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備航空機名15TextBox.MouseLeave, 航空機整備航空機名14TextBox.MouseLeave, 航空機整備航空機名13TextBox.MouseLeave, 航空機整備航空機名12TextBox.MouseLeave, 航空機整備航空機名11TextBox.MouseLeave, 航空機整備航空機名10TextBox.MouseLeave, 航空機整備航空機名9TextBox.MouseLeave, 航空機整備航空機名8TextBox.MouseLeave, 航空機整備航空機名7TextBox.MouseLeave, 航空機整備航空機名6TextBox.MouseLeave, 航空機整備航空機名5TextBox.MouseLeave, 航空機整備航空機名4TextBox.MouseLeave, 航空機整備航空機名3TextBox.MouseLeave, 航空機整備航空機名2TextBox.MouseLeave, 航空機整備航空機名1TextBox.MouseLeave, 航空機整備航空機名0TextBox.MouseLeave

        Dim 左コントロールタグ As Integer

        If 選択航空機ライン入力フラッグ = 0 Then
            左コントロールタグ = sender.tag

            ' The first argument selects the cell column: 0 for the aircraft name, 1 for the 稼動機数
            ' cell and 2 for the 要整備機数 cell, matching the handlers below.
            Call TextBox１ラインバックカラー表示(0, 左コントロールタグ, 選択TextBoxラインカラーbox(0, 左コントロールタグ))

        End If
    End Sub

    Private Sub 航空機整備稼動機数TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備稼動機数15TextBox.MouseLeave, 航空機整備稼動機数14TextBox.MouseLeave, 航空機整備稼動機数13TextBox.MouseLeave, 航空機整備稼動機数12TextBox.MouseLeave, 航空機整備稼動機数11TextBox.MouseLeave, 航空機整備稼動機数10TextBox.MouseLeave, 航空機整備稼動機数9TextBox.MouseLeave, 航空機整備稼動機数8TextBox.MouseLeave, 航空機整備稼動機数7TextBox.MouseLeave, 航空機整備稼動機数6TextBox.MouseLeave, 航空機整備稼動機数5TextBox.MouseLeave, 航空機整備稼動機数4TextBox.MouseLeave, 航空機整備稼動機数3TextBox.MouseLeave, 航空機整備稼動機数2TextBox.MouseLeave, 航空機整備稼動機数1TextBox.MouseLeave, 航空機整備稼動機数0TextBox.MouseLeave

        Dim 左コントロールタグ As Integer

        If 選択航空機ライン入力フラッグ = 0 Then
            左コントロールタグ = sender.tag

            Call TextBox１ラインバックカラー表示(1, 左コントロールタグ, 選択TextBoxラインカラーbox(1, 左コントロールタグ))

        End If
    End Sub

    Private Sub 航空機整備要整備機数TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備要整備機数15TextBox.MouseLeave, 航空機整備要整備機数14TextBox.MouseLeave, 航空機整備要整備機数13TextBox.MouseLeave, 航空機整備要整備機数12TextBox.MouseLeave, 航空機整備要整備機数11TextBox.MouseLeave, 航空機整備要整備機数10TextBox.MouseLeave, 航空機整備要整備機数9TextBox.MouseLeave, 航空機整備要整備機数8TextBox.MouseLeave, 航空機整備要整備機数7TextBox.MouseLeave, 航空機整備要整備機数6TextBox.MouseLeave, 航空機整備要整備機数5TextBox.MouseLeave, 航空機整備要整備機数4TextBox.MouseLeave, 航空機整備要整備機数3TextBox.MouseLeave, 航空機整備要整備機数2TextBox.MouseLeave, 航空機整備要整備機数1TextBox.MouseLeave, 航空機整備要整備機数0TextBox.MouseLeave

        Dim 左コントロールタグ As Integer

        If 選択航空機ライン入力フラッグ = 0 Then
            左コントロールタグ = sender.tag

            Call TextBox１ラインバックカラー表示(2, 左コントロールタグ, 選択TextBoxラインカラーbox(2, 左コントロールタグ))

        End If
    End Sub

    ''' <summary>
    ''' The six maintenance cells share the single field TextBoxバックカラー1. Each MouseEnter overwrites
    ''' it, and the matching MouseLeave restores from it, so the pairing relies on entering and
    ''' leaving one box at a time.
    ''' </summary>
    Private Sub 航空機整備ライン整備TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備5TextBox.MouseEnter, 航空機整備ライン整備4TextBox.MouseEnter, 航空機整備ライン整備3TextBox.MouseEnter, 航空機整備ライン整備2TextBox.MouseEnter, 航空機整備ライン整備1TextBox.MouseEnter, 航空機整備ライン整備0TextBox.MouseEnter

        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 選択フェイズライン入力フラッグ = 0 Then

                TextBoxバックカラー1 = sender.BackColor
                sender.BackColor = Color.GreenYellow

            End If
        End If

    End Sub

    ''' <summary>
    ''' Restores whatever colour the last MouseEnter stored; no base-selection check is made here.
    ''' </summary>
    Private Sub 航空機整備ライン整備TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備ライン整備5TextBox.MouseLeave, 航空機整備ライン整備4TextBox.MouseLeave, 航空機整備ライン整備3TextBox.MouseLeave, 航空機整備ライン整備2TextBox.MouseLeave, 航空機整備ライン整備1TextBox.MouseLeave, 航空機整備ライン整備0TextBox.MouseLeave

        If 選択フェイズライン入力フラッグ = 0 Then
            sender.BackColor = TextBoxバックカラー1

        End If
    End Sub

    ''' <summary>
    ''' Puts the ship-performance editor back into a neutral state. Controls are unlocked, the
    ''' checkbox and all four radio buttons are cleared, the type selection is set to -1 and the
    ''' three menu toggles are unchecked, after which the class data and ranks are reloaded.
    ''' </summary>
    Private Sub 艦艇性能変更ver001_Load()

        Call 艦艇性能変更受付拒否解除()
        Me.艦艇性能変更CheckBox0.Checked = False
        Me.艦艇性能変更ComboBox2.DropDownStyle = ComboBoxStyle.Simple
        Call 艦艇性能変更画面クリア()
        ' -1 is set together with all four radio buttons unchecked, so no type is selected after
        ' loading.
        Me.艦艇性能変更タイプセレクト = -1
        Me.艦艇性能変更RadioButton0.Checked = False
        Me.艦艇性能変更RadioButton1.Checked = False
        Me.艦艇性能変更RadioButton2.Checked = False
        Me.艦艇性能変更RadioButton3.Checked = False
        Call 同型艦クラス建造スイッチ初期設定()
        Call 艦船建造速度表示()

        対潜設定offToolStripMenuItem.CheckState = CheckState.Unchecked
        魚雷設定offToolStripMenuItem.CheckState = CheckState.Unchecked
        航空機搭載機数設定offToolStripMenuItem.CheckState = CheckState.Unchecked

        ' Both combo lists are emptied and their text reset before 艦艇クラス_Load runs, so that call
        ' starts from empty lists.
        Me.艦艇性能変更ComboBox1.Items.Clear()
        Me.艦艇性能変更ComboBox1.ResetText()

        Me.艦艇性能変更ComboBox2.Items.Clear()
        Me.艦艇性能変更ComboBox2.ResetText()

        Call 艦艇クラス_Load()
        Call ランク名セット(0)

    End Sub


    ''' <summary>
    ''' Disables the same seven controls that 艦艇性能変更受付拒否解除 enables, and records the locked state by
    ''' setting 艦艇性能変更表示数値変更フラッグ to 1.
    ''' </summary>
    Private Sub 艦艇性能変更受付拒否()
        艦艇性能変更ComboBox1.Enabled = False
        艦艇性能変更CheckBox0.Enabled = False
        艦艇性能変更ComboBox2.Enabled = False
        艦艇性能変更RadioButton0.Enabled = False
        艦艇性能変更RadioButton1.Enabled = False
        艦艇性能変更RadioButton2.Enabled = False
        艦艇性能変更RadioButton3.Enabled = False
        艦艇性能変更表示数値変更フラッグ = 1
    End Sub

    ''' <summary>
    ''' Re-enables the seven controls and clears the flag to 0; the Load routine calls this first.
    ''' </summary>
    Private Sub 艦艇性能変更受付拒否解除()
        艦艇性能変更ComboBox1.Enabled = True
        艦艇性能変更CheckBox0.Enabled = True
        艦艇性能変更ComboBox2.Enabled = True
        艦艇性能変更RadioButton0.Enabled = True
        艦艇性能変更RadioButton1.Enabled = True
        艦艇性能変更RadioButton2.Enabled = True
        艦艇性能変更RadioButton3.Enabled = True
        艦艇性能変更表示数値変更フラッグ = 0
    End Sub

    ''' <summary>
    ''' Each of the three menu handlers flips between Unchecked and Checked and rewrites the caption
    ''' to match the new state.
    ''' </summary>
    Private Sub 対潜設定offToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 対潜設定offToolStripMenuItem.Click
        If 対潜設定offToolStripMenuItem.CheckState = CheckState.Unchecked Then

            対潜設定offToolStripMenuItem.Text = "対潜設定：ｏｎ"
            対潜設定offToolStripMenuItem.CheckState = CheckState.Checked
        Else
            対潜設定offToolStripMenuItem.Text = "対潜設定：ｏｆｆ"
            対潜設定offToolStripMenuItem.CheckState = CheckState.Unchecked
        End If


    End Sub

    Private Sub 魚雷設定offToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 魚雷設定offToolStripMenuItem.Click
        If 魚雷設定offToolStripMenuItem.CheckState = CheckState.Unchecked Then
            魚雷設定offToolStripMenuItem.Text = "魚雷設定：ｏｎ"
            魚雷設定offToolStripMenuItem.CheckState = CheckState.Checked
        Else
            魚雷設定offToolStripMenuItem.Text = "魚雷設定：ｏｆｆ"
            魚雷設定offToolStripMenuItem.CheckState = CheckState.Unchecked
        End If


    End Sub

    Private Sub 航空機搭載機数設定offToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機搭載機数設定offToolStripMenuItem.Click
        If 航空機搭載機数設定offToolStripMenuItem.CheckState = CheckState.Unchecked Then
            航空機搭載機数設定offToolStripMenuItem.Text = "航空機搭載機数設定：ｏｎ"
            航空機搭載機数設定offToolStripMenuItem.CheckState = CheckState.Checked
        Else
            航空機搭載機数設定offToolStripMenuItem.Text = "航空機搭載機数設定：ｏｆｆ"
            航空機搭載機数設定offToolStripMenuItem.CheckState = CheckState.Unchecked
        End If

    End Sub

    ''' <summary>
    ''' Checks the four silhouette folders, 空母, 戦闘艦, 潜水艦 and 商船. It sets 艦艇シルエットデータ確認フラッグ to 1 only
    ''' if every folder exists, every numbered jpg is present, and the file counts are exactly 25,
    ''' 60, 11 and 4. Any other outcome sets the flag to 0.
    ''' </summary>
    Private Sub 艦艇シルエットデータ確認()

        Dim myDir As String
        Dim myFile As String
        Dim myDir2 As String
        Dim myFile2 As String

        Dim 船台カウンター As Integer
        Dim 船台カウンター３ As Integer
        Dim 船台カウンター４ As Integer
        Dim 船台カウンター５ As Integer
        Dim i As Integer

        Dim カードパス As Integer


        ' Dir with FileAttribute.Directory returns the folder's own name when the path exists, and
        ' the comparisons below rely on that.
        myDir = Dir(自身のパス + "\艦艇シルエット\空母", FileAttribute.Directory)
        myFile = Dir(自身のパス + "\艦艇シルエット\戦闘艦", FileAttribute.Directory)
        myDir2 = Dir(自身のパス + "\艦艇シルエット\潜水艦", FileAttribute.Directory)
        myFile2 = Dir(自身のパス + "\艦艇シルエット\商船", FileAttribute.Directory)

        If myDir = "空母" Then
            If myFile = "戦闘艦" Then
                If myDir2 = "潜水艦" Then
                    If myFile2 = "商船" Then

                        カードパス = 0

                        'ファイル一覧取得
                        Dim 一覧 As New System.Collections.ArrayList

                        ' Each GetFiles searches only its own type's folder, not its subfolders. It
                        ' returns every file whose name starts with the type, whatever its extension.
                        For Each s As System.IO.FileInfo In New IO.DirectoryInfo(自身のパス + "\艦艇シルエット\空母").GetFiles("空母*", System.IO.SearchOption.TopDirectoryOnly)
                            一覧.Add(System.IO.Path.GetFileName(s.FullName))
                        Next

                        船台カウンター = 一覧.Count

                        ' Looks for 空母0.jpg to 空母24.jpg. The first missing file sets bit 1 of
                        ' カードパス and ends the loop early; later folders can only OR in the same
                        ' bit.
                        For i = 0 To 24
                            ' CInt of a Boolean True is -1 in Visual Basic, so the empty Then
                            ' branch is the found case and the Else branch handles a missing file.
                            If CInt(一覧.Contains("空母" + CStr(i) + ".jpg")) = -1 Then
                            Else

                                カードパス = カードパス Or 1

                                Exit For
                            End If
                        Next


                        一覧.Clear()

                        For Each s As System.IO.FileInfo In New IO.DirectoryInfo(自身のパス + "\艦艇シルエット\戦闘艦").GetFiles("戦闘艦*", System.IO.SearchOption.TopDirectoryOnly)
                            一覧.Add(System.IO.Path.GetFileName(s.FullName))
                        Next

                        船台カウンター３ = 一覧.Count


                        For i = 0 To 59
                            If CInt(一覧.Contains("戦闘艦" + CStr(i) + ".jpg")) = -1 Then
                            Else
                                カードパス = カードパス Or 1

                                Exit For
                            End If
                        Next

                        一覧.Clear()

                        For Each s As System.IO.FileInfo In New IO.DirectoryInfo(自身のパス + "\艦艇シルエット\潜水艦").GetFiles("潜水艦*", System.IO.SearchOption.TopDirectoryOnly)
                            一覧.Add(System.IO.Path.GetFileName(s.FullName))
                        Next


                        船台カウンター４ = 一覧.Count


                        For i = 0 To 10
                            If CInt(一覧.Contains("潜水艦" + CStr(i) + ".jpg")) = -1 Then
                            Else


                                カードパス = カードパス Or 1

                                Exit For
                            End If
                        Next

                        一覧.Clear()

                        For Each s As System.IO.FileInfo In New IO.DirectoryInfo(自身のパス + "\艦艇シルエット\商船").GetFiles("商船*", System.IO.SearchOption.TopDirectoryOnly)
                            一覧.Add(System.IO.Path.GetFileName(s.FullName))
                        Next


                        船台カウンター５ = 一覧.Count


                        For i = 0 To 3
                            If CInt(一覧.Contains("商船" + CStr(i) + ".jpg")) = -1 Then
                            Else


                                カードパス = カードパス Or 1

                                Exit For
                            End If
                        Next

                        一覧.Clear()

                        ' Both conditions are needed. The name check confirms that every expected
                        ' file is present, and the count check rejects extras. For example,
                        ' 空母0.jpg to 空母24.jpg plus 空母.txt gives a count of 26 and the flag becomes
                        ' 0.
                        If カードパス = 0 Then
                            If 船台カウンター = 25 Then
                                If 船台カウンター３ = 60 Then
                                    If 船台カウンター４ = 11 Then
                                        If 船台カウンター５ = 4 Then
                                            艦艇シルエットデータ確認フラッグ = 1
                                        Else
                                            艦艇シルエットデータ確認フラッグ = 0
                                        End If
                                    Else
                                        艦艇シルエットデータ確認フラッグ = 0
                                    End If

                                Else
                                    艦艇シルエットデータ確認フラッグ = 0
                                End If

                            Else
                                艦艇シルエットデータ確認フラッグ = 0
                            End If
                        Else
                            艦艇シルエットデータ確認フラッグ = 0
                        End If

                    Else
                        艦艇シルエットデータ確認フラッグ = 0
                    End If
                Else
                    艦艇シルエットデータ確認フラッグ = 0
                End If
            Else
                艦艇シルエットデータ確認フラッグ = 0
            End If
        Else
            艦艇シルエットデータ確認フラッグ = 0

        End If

    End Sub

End Class
