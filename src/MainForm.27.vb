' Edits the aircraft production lines of two sites, 名古屋 (0) and 前橋 (1), in SaveData, along with
' the site totals. Choosing a site reads every line into the line indexes, copies the chosen
' site's lines into its バッファ with an empty change area, and loads the site's totals from its base
' record. Click handlers open input dialogs, store accepted values in the バッファ or the totals, mark
' the change area and lock the site choice. 決定 writes the marked fields and the totals through
' 航空機生産データ変更, then rereads and redisplays. キャンセル rereads and redisplays without writing, so
' pending edits are dropped.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'メインフォームから入力左面に渡す文字列

    'データ処理関連

    '-------------------------------------------------------------------
    '文字列バイト変換
    '-------------------------------------------------------------------
    Private Function 文字列バイト変換(ByVal 文字 As String) As Byte()
        ' Shift-JIS gives two bytes for a full-width character and one for a half-width one, and
        ' the caller below counts on that byte length.
        Dim スタック As Byte()
        スタック = System.Text.Encoding.GetEncoding("Shift-JIS").GetBytes(文字)
        Return スタック

    End Function

    '----------------------------------------------------------
    Private Sub 航空機名文字エリア入力(ByVal index As Integer, ByVal 文字 As String, ByVal sign As Integer)
        ' Starts as 21 zero bytes; with any sign other than 0 it stays that way, so the 20-byte
        ' field is written blank.
        Dim バイト列(20) As Byte
        Dim i As Integer

        If sign = 0 Then
            バイト列 = 文字列バイト変換(文字)
            ' ReDim Preserve pads a short name with zero bytes up to 21 elements and cuts a longer
            ' one, so the loop always has 20 bytes to write. Example: a six-character full-width
            ' name gives 12 bytes, and bytes 12 to 19 go out as 0.
            ReDim Preserve バイト列(20)
        End If
        ' Exactly 20 one-byte writes, so the field runs from index to index+19; for a line that is
        ' +4 to +23, just before the aircraft byte at +25.
        For i = 0 To 19
            データ１バイトライト(index, バイト列(i))
            index = index + 1
        Next

    End Sub

    '-----------------------------------------------------------
    '-------------------------------------------------------------------
    '航空機生産データ変更
    '0名古屋　1前橋
    '20150104　データ増加対応
    '-------------------------------------------------------------------

    Private Sub 航空機生産データ変更(ByVal 工場 As Integer)
        ' For each of the 16 lines, only fields whose change code the line-box handler set are
        ' copied from the バッファ. The factory count, current capacity, stock and increase points are
        ' written on every call, and the maximum capacity only when it grows.
        Dim col0 As Integer
        Dim 要素数 As Integer
        Dim 航空機コード As Integer
        Dim 工場アドレス As Integer

        ' Both locals are replaced below by the site's own arrays, so the writes read the same
        ' buffers the line-box handler fills.
        Dim バッファインデックス(8, 15) As Integer
        Dim 変更エリア(6, 15) As Integer

        If 工場 = 0 Then
            'ループ用にデータセット
            バッファインデックス = 航空機生産名古屋工場ラインインデックスバッファ
            変更エリア = 航空機生産名古屋工場ライン変更エリア

            工場アドレス = 航空機生産名古屋工場オリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア

            '工場数変更
            データ１バイトライト(工場アドレス - 1, 航空機生産工場数)
        Else
            'ループ用にデータセット
            バッファインデックス = 航空機生産前橋工場ラインインデックスバッファ
            変更エリア = 航空機生産前橋工場ライン変更エリア

            工場アドレス = 航空機生産前橋工場オリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア

            '工場数変更
            データ１バイトライト(工場アドレス - 1, 航空機生産工場数)
        End If

        '工場数分

        For col0 = 0 To 15

            '要素数分
            For 要素数 = 0 To 4

                ' Each pass checks one change-area row (1, 3, 4, 5, 6) for the current line and
                ' writes only that field, so unmarked fields keep their bytes in SaveData.
                Select Case 要素数

                    Case 0
                        航空機コード = 変更エリア(1, col0)
                        ' The maker row is accepted with code 1 as well as 2; the line-box handler
                        ' marks it with 2.
                        If 航空機コード = 1 OrElse 航空機コード = 2 Then
                            データ２バイトライト(工場アドレス + 33, バッファインデックス(1, col0))
                        End If

                    Case 1
                        航空機コード = 変更エリア(3, col0)

                        ' With row 8 at 1 the aircraft in row 3 is stored with its name at +4 and
                        ' its number at +25; otherwise the name comes from row 2 and the number
                        ' goes to +30.
                        If 航空機コード = 2 Then
                            航空機コード = バッファインデックス(8, col0)
                            If 航空機コード = 1 Then
                                Dim 名称エリア = バッファインデックス(3, col0)
                                航空機名文字エリア入力(工場アドレス + 4, 航空機名(名称エリア), 0)
                                データ１バイトライト(工場アドレス + 25, バッファインデックス(3, col0))
                            Else
                                Dim 名称エリア = バッファインデックス(2, col0)
                                航空機名文字エリア入力(工場アドレス + 4, 航空機名(名称エリア), 0)
                                データ１バイトライト(工場アドレス + 30, バッファインデックス(2, col0))
                            End If
                        End If

                    Case 2
                        航空機コード = 変更エリア(4, col0)
                        If 航空機コード = 2 Then
                            データ２バイトライト(工場アドレス, バッファインデックス(4, col0))
                        End If

                    Case 3
                        航空機コード = 変更エリア(5, col0)
                        If 航空機コード = 2 Then
                            データ２バイトライト(工場アドレス + 26, バッファインデックス(5, col0))
                        End If

                    Case 4
                        航空機コード = 変更エリア(6, col0)
                        ' Code 2 writes the edited turns. Code 3 zeroes the turns at +31, stores
                        ' the row 2 aircraft with its name at +4 and number at +25, and sets +30
                        ' to 255.
                        If 航空機コード = 2 Then
                            データ２バイトライト(工場アドレス + 31, バッファインデックス(6, col0))
                        ElseIf 航空機コード = 3 Then
                            データ２バイトライト(工場アドレス + 31, 0)
                            Dim 名称エリア = バッファインデックス(2, col0)
                            航空機名文字エリア入力(工場アドレス + 4, 航空機名(名称エリア), 0)
                            データ１バイトライト(工場アドレス + 25, バッファインデックス(2, col0))
                            データ１バイトライト(工場アドレス + 30, 255)
                        End If

                End Select
            Next
            工場アドレス = 工場アドレス + 航空機生産工場ラインデータ1ブロック35バイト

        Next

        ' The totals live in the site's base record, found through the map index chosen by 太平洋マップ.
        ' 航空機工場生産表示 reads from the same entries, so both places must pick the same indices.
        If 太平洋マップ = 0 Then
            If 工場 = 0 Then
                工場アドレス = 根拠地名太平洋マップインデックス(0, 72)
            Else
                工場アドレス = 根拠地名太平洋マップインデックス(0, 113)
            End If
        Else
            If 工場 = 0 Then
                工場アドレス = 根拠地名西海岸マップインデックス(0, 34)
            Else
                工場アドレス = 根拠地名西海岸マップインデックス(0, 35)
            End If
        End If

        ' The stored maximum is only raised: current 600 over maximum 500 writes 600 at +480,
        ' while current 400 leaves 500 there.
        If 総生産力現在工場能力 > 総生産力最大工場能力 Then
            総生産力最大工場能力 = 総生産力現在工場能力
            データ２バイトライト(工場アドレス + 480, 総生産力最大工場能力)
        End If

        '生産力工場能力現在データライトバック
        データ２バイトライト(工場アドレス + 36, 総生産力現在工場能力)

        ' バイト分解 leaves its result in バイト１ to バイト４, and they are stored バイト４ first. 航空機工場生産表示 reads
        ' these four bytes back with 数値４バイトリード at +314, so the order here has to stay in step with
        ' that read.
        col0 = 1
        バイト分解(col0, 在庫鉄)
        SaveData(工場アドレス + 314) = バイト４
        SaveData(工場アドレス + 315) = バイト３
        SaveData(工場アドレス + 316) = バイト２
        SaveData(工場アドレス + 317) = バイト１

        ' Aluminium uses the same four-byte layout at +318, directly after the iron.
        col0 = 1
        バイト分解(col0, 在庫アルミ)
        SaveData(工場アドレス + 318) = バイト４
        SaveData(工場アドレス + 319) = バイト３
        SaveData(工場アドレス + 320) = バイト２
        SaveData(工場アドレス + 321) = バイト１

        '工場数での工場能力増加ポイント変更
        'データセットはバグ防止の為

        工場アドレス = 航空機工場能力増加ポイントオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア

        データ２バイトライト(工場アドレス, 航空機工場能力増加ポイント入力値)


    End Sub


    ''' <summary>
    ''' Nothing happens unless a site is chosen and the flag is 1, which 航空機生産受付拒否 sets on the first
    ''' accepted edit.
    ''' </summary>
    Private Sub 航空機生産決定Button_Click(sender As Object, e As EventArgs) Handles 航空機生産決定Button.Click
        Dim col As Integer
        Dim 航空機工場アドレス As Integer

        航空機生産TextBox17.Text = ""


        If 航空機生産表示数値変更フラッグ = 1 Then

        End If

        If 航空機生産地選択 <> -1 Then
            If 航空機生産表示数値変更フラッグ = 1 Then
                航空機生産画面消去()
                ' 航空機生産データ変更 must run before 航空機生産データセット and 航空機工場生産表示. The reread replaces the
                ' line index, and the display copies it over the バッファ and clears the change area,
                ' so the other order would drop the edits.
                If 航空機生産地選択 = 0 Then
                    '名古屋工場を変更登録
                    航空機生産データ変更(0)

                    '工場数を再表示

                    航空機生産TextBox0.Text = "海軍機"
                    航空機工場アドレス = 航空機生産名古屋工場ラインインデックス(0, 0)
                    ' The count is reread from the byte 航空機生産データ変更 just wrote and is set before
                    ' the display, which shows only that many lines.
                    col = 数値１バイトリード(航空機工場アドレス - 1)
                    航空機生産工場数 = col
                    航空機生産GroupBox1.Text = "航空機工場：名古屋　工場数： " & col

                    航空機生産データセット()

                    航空機工場生産表示(航空機生産地選択)

                Else
                    '前橋の変更
                    航空機生産データ変更(1)

                    航空機生産TextBox0.Text = "陸軍機"
                    '前橋データの読み込み
                    航空機工場アドレス = 航空機生産前橋工場ラインインデックス(0, 0)
                    col = 数値１バイトリード(航空機工場アドレス - 1)
                    航空機生産工場数 = col
                    航空機生産GroupBox1.Text = "航空機工場：前橋　　 工場数： " & col

                    航空機生産データセット()

                    航空機工場生産表示(航空機生産地選択)

                End If
                航空機生産受付拒否解除()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Nothing is written: rereading and redisplaying recopies the バッファ from SaveData, clears the
    ''' change area and reloads the totals, so values accepted in the dialogs are dropped.
    ''' </summary>
    Private Sub 航空機生産キャンセルButton_Click(sender As Object, e As EventArgs) Handles 航空機生産キャンセルButton.Click
        Dim col As Integer
        Dim 航空機工場アドレス As Integer

        航空機生産TextBox17.Text = ""


        If 航空機生産表示数値変更フラッグ = 1 Then

        End If

        If 航空機生産地選択 <> -1 Then
            If 航空機生産表示数値変更フラッグ = 1 Then
                航空機生産画面消去()

                航空機生産データセット()

                If 航空機生産地選択 = 0 Then
                    航空機生産TextBox0.Text = "海軍機"
                    航空機工場アドレス = 航空機生産名古屋工場ラインインデックス(0, 0)
                    col = 数値１バイトリード(航空機工場アドレス - 1)
                    航空機生産工場数 = col
                    航空機生産GroupBox1.Text = "航空機工場：名古屋　工場数： " & col


                    航空機工場生産表示(航空機生産地選択)
                Else
                    航空機生産TextBox0.Text = "陸軍機"
                    航空機工場アドレス = 航空機生産前橋工場ラインインデックス(0, 0)
                    col = 数値１バイトリード(航空機工場アドレス - 1)
                    航空機生産工場数 = col
                    航空機生産GroupBox1.Text = "航空機工場：前橋　　 工場数： " & col


                    航空機工場生産表示(航空機生産地選択)
                End If
                航空機生産受付拒否解除()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The new capacity lives only in 総生産力現在工場能力 until 決定 writes it at +36; the limit of 32767
    ''' keeps it within that 2-byte field.
    ''' </summary>
    Private Sub 航空機生産TextBox9_MouseClick(sender As Object, e As MouseEventArgs) Handles 航空機生産TextBox9.MouseClick
        '航空機現在生産力数値入力

        Dim 変更能力 As Integer
        Dim フォーム2 As 数値入力フォームver003

        航空機生産TextBox17.Text = ""

        If 航空機生産地選択 <> -1 Then

            変更能力 = 総生産力現在工場能力

            フォーム2 = New 数値入力フォームver003()
            フォーム2.Opener = Me
            FormNumber = 6
            フォーム2.FormNumber = FormNumber


            フォーム2.ＭＡＸ入力数字 = 32767
            フォーム2.入力以前の数値 = 総生産力現在工場能力

            フォーム2.泊地無限フラッグ = 6

            ' After OK the number is taken from 入力数字. An unchanged value neither marks the box nor
            ' locks the site choice.
            If フォーム2.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                '入力された数字とちがいまえすか？
                'ちがった場合の処理

                If 入力数字 <> 変更能力 Then
                    Call 航空機生産受付拒否()
                    航空機生産TextBox9.BackColor = Color.Red

                    航空機生産TextBox9.Text = 入力数字

                    総生産力現在工場能力 = 入力数字

                    Dim col As Integer
                    Dim col2 As Integer
                    col2 = 0
                    ' Spare capacity is the new total less row 4 summed over all 16 lines of the
                    ' site's line index, the capacities read from SaveData. Example: total 500,
                    ' with lines at 200 and 150 and the rest 0, shows 150.
                    For col = 0 To 15
                        If 航空機生産地選択 = 0 Then
                            col2 = col2 + 航空機生産名古屋工場ラインインデックス(4, col)
                        Else
                            col2 = col2 + 航空機生産前橋工場ラインインデックス(4, col)
                        End If
                    Next

                    航空機生産TextBox10.Text = 総生産力現在工場能力 - col2

                Else
                    'おんなじだたっら
                End If

            Else
                '変更なし  Cancel
            End If
            フォーム2.Dispose()
        Else
            航空機生産TextBox17.Text = "航空機生産地を選択してください"
        End If

    End Sub

    ''' <summary>
    ''' Iron stock follows the same flow; the value stays only in 在庫鉄 until 決定 writes it as four
    ''' bytes at +314.
    ''' </summary>
    Private Sub 航空機生産TextBox11_MouseClick(sender As Object, e As MouseEventArgs) Handles 航空機生産TextBox11.MouseClick
        '航空機在庫鉄数値入力

        Dim 変更鉄 As Integer
        Dim フォーム2 As 数値入力フォームver003

        航空機生産TextBox17.Text = ""

        If 航空機生産地選択 <> -1 Then

            変更鉄 = 在庫鉄

            フォーム2 = New 数値入力フォームver003()
            フォーム2.Opener = Me
            FormNumber = 6
            フォーム2.FormNumber = FormNumber


            フォーム2.ＭＡＸ入力数字 = 999999
            フォーム2.入力以前の数値 = 在庫鉄
            フォーム2.泊地無限フラッグ = 6

            If フォーム2.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                '入力された数字とちがいまえすか？
                'ちがった場合の処理

                If 入力数字 <> 変更鉄 Then
                    Call 航空機生産受付拒否()
                    航空機生産TextBox11.BackColor = Color.Red

                    航空機生産TextBox11.Text = 入力数字

                    在庫鉄 = 入力数字
                Else
                    'おんなじだたっら
                End If

            Else
                '変更なし  Cancel
            End If
            フォーム2.Dispose()
        Else
            航空機生産TextBox17.Text = "航空機生産地を選択してください"
        End If
    End Sub

    ''' <summary>
    ''' Aluminium stock follows the same flow, kept in 在庫アルミ until 決定 writes it as four bytes at
    ''' +318.
    ''' </summary>
    Private Sub 航空機生産TextBox12_MouseClick(sender As Object, e As MouseEventArgs) Handles 航空機生産TextBox12.MouseClick
        '航空機在庫アルミ数値入力

        Dim 変更アルミ As Integer
        Dim フォーム2 As 数値入力フォームver003

        航空機生産TextBox17.Text = ""

        If 航空機生産地選択 <> -1 Then

            変更アルミ = 在庫アルミ

            フォーム2 = New 数値入力フォームver003()
            フォーム2.Opener = Me
            FormNumber = 6
            フォーム2.FormNumber = FormNumber


            フォーム2.ＭＡＸ入力数字 = 999999
            フォーム2.入力以前の数値 = 在庫アルミ
            フォーム2.泊地無限フラッグ = 6

            If フォーム2.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                '入力された数字とちがいまえすか？
                'ちがった場合の処理

                If 入力数字 <> 変更アルミ Then
                    Call 航空機生産受付拒否()
                    航空機生産TextBox12.BackColor = Color.Red

                    航空機生産TextBox12.Text = 入力数字

                    在庫アルミ = 入力数字
                Else
                    'おんなじだたっら
                End If

            Else
                '変更なし  Cancel
            End If
            フォーム2.Dispose()
        Else
            航空機生産TextBox17.Text = "航空機生産地を選択してください"
        End If
    End Sub

    ''' <summary>
    ''' 65535 is the largest value of the 2-byte field written on 決定. That field's address does not
    ''' depend on 工場, so both sites show and edit one shared value.
    ''' </summary>
    Private Sub 航空機生産TextBox13_MouseClick(sender As Object, e As MouseEventArgs) Handles 航空機生産TextBox13.MouseClick
        '航空機工場能力増加ポイント数値入力

        Dim 変更ポイント As Integer
        Dim フォーム2 As 数値入力フォームver003

        航空機生産TextBox17.Text = ""

        If 航空機生産地選択 <> -1 Then

            変更ポイント = 航空機工場能力増加ポイント入力値

            フォーム2 = New 数値入力フォームver003()
            フォーム2.Opener = Me
            FormNumber = 6
            フォーム2.FormNumber = FormNumber


            フォーム2.ＭＡＸ入力数字 = 65535
            フォーム2.入力以前の数値 = 航空機工場能力増加ポイント入力値
            フォーム2.泊地無限フラッグ = 6

            If フォーム2.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                '入力された数字とちがいまえすか？
                'ちがった場合の処理

                If 入力数字 <> 変更ポイント Then
                    Call 航空機生産受付拒否()
                    航空機生産TextBox13.BackColor = Color.Red

                    航空機生産TextBox13.Text = 入力数字

                    航空機工場能力増加ポイント入力値 = 入力数字
                Else
                    'おんなじだたっら
                End If

            Else
                '変更なし  Cancel
            End If
            フォーム2.Dispose()
        Else
            航空機生産TextBox17.Text = "航空機生産地を選択してください"
        End If
    End Sub

    ''' <summary>
    ''' Resets the tab as the other tabs' loads do: unlocked and cleared, no site chosen, both sites' lines read.
    ''' </summary>
    Private Sub 航空機生産ver001_load()
        航空機生産受付拒否解除()
        航空機生産画面消去()
        航空機生産地選択 = -1
        航空機生産地選択RadioButton1.Checked = False
        航空機生産地選択RadioButton2.Checked = False
        航空機生産TextBox0.Text = ""
        航空機生産GroupBox1.Text = "航空機工場：　　　　　 工場数： "
        航空機生産データセット()
        航空機生産TextBox17.Text = "航空機生産地を選択してください"
    End Sub

    ''' <summary>
    ''' 航空機生産表示数値変更フラッグ is 1 exactly while the site choice is locked, and 航空機生産受付拒否解除 undoes both.
    ''' </summary>
    Private Sub 航空機生産受付拒否()
        航空機生産地選択RadioButton1.Enabled = False
        航空機生産地選択RadioButton2.Enabled = False
        航空機生産表示数値変更フラッグ = 1
    End Sub

    ''' <summary>
    ''' Called at the end of 決定, キャンセル and the tab reset, so in those paths the site choice unlocks
    ''' once edits are applied or dropped.
    ''' </summary>
    Private Sub 航空機生産受付拒否解除()
        航空機生産地選択RadioButton1.Enabled = True
        航空機生産地選択RadioButton2.Enabled = True
        航空機生産表示数値変更フラッグ = 0
    End Sub

    ''' <summary>
    ''' Clears the display only; the buffers and totals stay for 航空機生産データ変更.
    ''' </summary>
    Private Sub 航空機生産画面消去()
        ' Controls(key) returns Nothing for an unknown name, so each Line0..15 Box0..4 text box
        ' must sit directly in TabPage7 under exactly this name.
        For ライン = 0 To 15
            For 列 = 0 To 4
                TabPage7.Controls("航空機生産Line" & ライン & "Box" & 列).Text = ""
                TabPage7.Controls("航空機生産Line" & ライン & "Box" & 列).BackColor = Color.White
            Next
        Next
        ' The totals also lose the red marking set when they were edited.
        For Each 合計 As TextBox In New TextBox() {航空機生産TextBox9, 航空機生産TextBox10, 航空機生産TextBox11, 航空機生産TextBox12, 航空機生産TextBox13}
            合計.Text = ""
            合計.BackColor = Color.White
        Next
    End Sub

    ''' <summary>
    ''' Reads both sites' 16 lines with the widths 航空機生産データ変更 writes: row 0 address, 1 maker (+33), 2 next aircraft
    ''' (+30), 3 aircraft (+25), 4 capacity (+0), 5 planned (+26), 6 turns (+31).
    ''' </summary>
    Private Sub 航空機生産データセット()
        航空機生産ラインリード(航空機生産名古屋工場オリジナルアドレス, 航空機生産名古屋工場ラインインデックス)
        航空機生産ラインリード(航空機生産前橋工場オリジナルアドレス, 航空機生産前橋工場ラインインデックス)
    End Sub

    ''' <summary>
    ''' Arrays are references even when passed ByVal, so the rows fill the caller's array. Rows 2
    ''' and 3 are single bytes taken straight from SaveData, rows 1 and 4 to 6 use 2-byte reads, and
    ''' rows 7 and 8 are not set here. Each line starts one 航空機生産工場ラインデータ1ブロック35バイト block after the
    ''' previous, the same stride 航空機生産データ変更 steps by.
    ''' </summary>
    Private Sub 航空機生産ラインリード(ByVal オリジナルアドレス As Integer, ByVal ラインインデックス(,) As Integer)
        Dim アドレス As Integer = オリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア
        For ライン = 0 To 15
            ラインインデックス(0, ライン) = アドレス
            ラインインデックス(1, ライン) = 数値２バイトリード(アドレス + 33)
            ラインインデックス(2, ライン) = SaveData(アドレス + 30)
            ラインインデックス(3, ライン) = SaveData(アドレス + 25)
            ラインインデックス(4, ライン) = 数値２バイトリード(アドレス)
            ラインインデックス(5, ライン) = 数値２バイトリード(アドレス + 26)
            ラインインデックス(6, ライン) = 数値２バイトリード(アドレス + 31)
            アドレス = アドレス + 航空機生産工場ラインデータ1ブロック35バイト
        Next
    End Sub

    ''' <summary>
    ''' Shows a site (0 名古屋, 1 前橋): its lines go into its バッファ with a clear change area, and the totals that
    ''' 航空機生産データ変更 writes back are loaded from the site's base record.
    ''' </summary>
    Private Sub 航空機工場生産表示(ByVal 工場 As Integer)
        ' Starts with 名古屋; any 工場 other than 0 switches all three arrays to 前橋.
        Dim ラインインデックス(,) As Integer = 航空機生産名古屋工場ラインインデックス
        Dim バッファ(,) As Integer = 航空機生産名古屋工場ラインインデックスバッファ
        Dim 変更エリア(,) As Integer = 航空機生産名古屋工場ライン変更エリア
        Dim 工場アドレス As Integer
        If 工場 <> 0 Then
            ラインインデックス = 航空機生産前橋工場ラインインデックス
            バッファ = 航空機生産前橋工場ラインインデックスバッファ
            変更エリア = 航空機生産前橋工場ライン変更エリア
        End If
        ' Array.Copy treats both 2-D arrays as flat row-major sequences, so each (row, line) lands
        ' in the same place as long as both arrays have 16 columns.
        Array.Copy(ラインインデックス, バッファ, ラインインデックス.Length)
        ' With the change area cleared, 航空機生産データ変更 writes no line field until a line box marks
        ' one.
        Array.Clear(変更エリア, 0, 変更エリア.Length)

        ' The same base records as 航空機生産データ変更 writes.
        If 太平洋マップ = 0 Then
            工場アドレス = 根拠地名太平洋マップインデックス(0, If(工場 = 0, 72, 113))
        Else
            工場アドレス = 根拠地名西海岸マップインデックス(0, If(工場 = 0, 34, 35))
        End If
        総生産力現在工場能力 = 数値２バイトリード(工場アドレス + 36)
        総生産力最大工場能力 = 数値２バイトリード(工場アドレス + 480)
        在庫鉄 = 数値４バイトリード(工場アドレス + 314)
        在庫アルミ = 数値４バイトリード(工場アドレス + 318)
        工場アドレス = 航空機工場能力増加ポイントオリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア + データ増加変動第4エリア
        航空機工場能力増加ポイント入力値 = 数値２バイトリード(工場アドレス)
        航空機生産TextBox15.Text = Hex(工場アドレス)

        Dim 使用能力 As Integer = 0
        For ライン = 0 To 15
            使用能力 = 使用能力 + バッファ(4, ライン)
            If ライン < 航空機生産工場数 Then
                TabPage7.Controls("航空機生産Line" & ライン & "Box0").Text = 航空機メーカー名(バッファ(1, ライン))
                TabPage7.Controls("航空機生産Line" & ライン & "Box1").Text = 航空機名(バッファ(3, ライン))
                TabPage7.Controls("航空機生産Line" & ライン & "Box2").Text = バッファ(4, ライン)
                TabPage7.Controls("航空機生産Line" & ライン & "Box3").Text = バッファ(5, ライン)
                TabPage7.Controls("航空機生産Line" & ライン & "Box4").Text = バッファ(6, ライン)
            End If
        Next
        航空機生産TextBox9.Text = 総生産力現在工場能力
        航空機生産TextBox10.Text = 総生産力現在工場能力 - 使用能力
        航空機生産TextBox11.Text = 在庫鉄
        航空機生産TextBox12.Text = 在庫アルミ
        航空機生産TextBox13.Text = 航空機工場能力増加ポイント入力値
    End Sub

    ''' <summary>
    ''' Maker codes as 航空機性能変更設計表示 names them.
    ''' </summary>
    Private Function 航空機メーカー名(ByVal コード As Integer) As String
        ' Codes outside 0 to 7 give an empty name instead of an index error.
        Dim 名前() As String = {"三菱", "中島", "愛知", "川西", "九州", "川崎", "立川", "昭和"}
        If コード < 0 OrElse コード > 7 Then
            Return ""
        End If
        Return 名前(コード)
    End Function

    ''' <summary>
    ''' Choosing a site shows it as キャンセル's branches do; the button being unchecked does nothing.
    ''' </summary>
    Private Sub 航空機生産地選択RadioButton_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles 航空機生産地選択RadioButton1.CheckedChanged, 航空機生産地選択RadioButton2.CheckedChanged
        ' sender is used late-bound. Switching sites raises the event twice, first for the button
        ' being unchecked, which returns here, then for the one being checked.
        If sender.Checked = False Then
            Exit Sub
        End If
        航空機生産TextBox17.Text = ""
        航空機生産画面消去()
        If sender Is 航空機生産地選択RadioButton1 Then
            航空機生産地選択 = 0
            航空機生産TextBox0.Text = "海軍機"
            航空機生産工場数 = 数値１バイトリード(航空機生産名古屋工場ラインインデックス(0, 0) - 1)
            航空機生産GroupBox1.Text = "航空機工場：名古屋　工場数： " & 航空機生産工場数
        Else
            航空機生産地選択 = 1
            航空機生産TextBox0.Text = "陸軍機"
            航空機生産工場数 = 数値１バイトリード(航空機生産前橋工場ラインインデックス(0, 0) - 1)
            航空機生産GroupBox1.Text = "航空機工場：前橋　　 工場数： " & 航空機生産工場数
        End If
        航空機工場生産表示(航空機生産地選択)
    End Sub

    ''' <summary>
    ''' A line box opens its column's dialog; its Tag holds the line. On OK the value goes into the site's バッファ row
    ''' that 航空機生産データ変更 writes, and the row is marked with code 2.
    ''' </summary>
    Private Sub 航空機生産LineBox_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles _
        航空機生産Line0Box0.MouseClick, 航空機生産Line0Box1.MouseClick, 航空機生産Line0Box2.MouseClick, 航空機生産Line0Box3.MouseClick, 航空機生産Line0Box4.MouseClick, _
        航空機生産Line1Box0.MouseClick, 航空機生産Line1Box1.MouseClick, 航空機生産Line1Box2.MouseClick, 航空機生産Line1Box3.MouseClick, 航空機生産Line1Box4.MouseClick, _
        航空機生産Line2Box0.MouseClick, 航空機生産Line2Box1.MouseClick, 航空機生産Line2Box2.MouseClick, 航空機生産Line2Box3.MouseClick, 航空機生産Line2Box4.MouseClick, _
        航空機生産Line3Box0.MouseClick, 航空機生産Line3Box1.MouseClick, 航空機生産Line3Box2.MouseClick, 航空機生産Line3Box3.MouseClick, 航空機生産Line3Box4.MouseClick, _
        航空機生産Line4Box0.MouseClick, 航空機生産Line4Box1.MouseClick, 航空機生産Line4Box2.MouseClick, 航空機生産Line4Box3.MouseClick, 航空機生産Line4Box4.MouseClick, _
        航空機生産Line5Box0.MouseClick, 航空機生産Line5Box1.MouseClick, 航空機生産Line5Box2.MouseClick, 航空機生産Line5Box3.MouseClick, 航空機生産Line5Box4.MouseClick, _
        航空機生産Line6Box0.MouseClick, 航空機生産Line6Box1.MouseClick, 航空機生産Line6Box2.MouseClick, 航空機生産Line6Box3.MouseClick, 航空機生産Line6Box4.MouseClick, _
        航空機生産Line7Box0.MouseClick, 航空機生産Line7Box1.MouseClick, 航空機生産Line7Box2.MouseClick, 航空機生産Line7Box3.MouseClick, 航空機生産Line7Box4.MouseClick, _
        航空機生産Line8Box0.MouseClick, 航空機生産Line8Box1.MouseClick, 航空機生産Line8Box2.MouseClick, 航空機生産Line8Box3.MouseClick, 航空機生産Line8Box4.MouseClick, _
        航空機生産Line9Box0.MouseClick, 航空機生産Line9Box1.MouseClick, 航空機生産Line9Box2.MouseClick, 航空機生産Line9Box3.MouseClick, 航空機生産Line9Box4.MouseClick, _
        航空機生産Line10Box0.MouseClick, 航空機生産Line10Box1.MouseClick, 航空機生産Line10Box2.MouseClick, 航空機生産Line10Box3.MouseClick, 航空機生産Line10Box4.MouseClick, _
        航空機生産Line11Box0.MouseClick, 航空機生産Line11Box1.MouseClick, 航空機生産Line11Box2.MouseClick, 航空機生産Line11Box3.MouseClick, 航空機生産Line11Box4.MouseClick, _
        航空機生産Line12Box0.MouseClick, 航空機生産Line12Box1.MouseClick, 航空機生産Line12Box2.MouseClick, 航空機生産Line12Box3.MouseClick, 航空機生産Line12Box4.MouseClick, _
        航空機生産Line13Box0.MouseClick, 航空機生産Line13Box1.MouseClick, 航空機生産Line13Box2.MouseClick, 航空機生産Line13Box3.MouseClick, 航空機生産Line13Box4.MouseClick, _
        航空機生産Line14Box0.MouseClick, 航空機生産Line14Box1.MouseClick, 航空機生産Line14Box2.MouseClick, 航空機生産Line14Box3.MouseClick, 航空機生産Line14Box4.MouseClick, _
        航空機生産Line15Box0.MouseClick, 航空機生産Line15Box1.MouseClick, 航空機生産Line15Box2.MouseClick, 航空機生産Line15Box3.MouseClick, 航空機生産Line15Box4.MouseClick
        航空機生産TextBox17.Text = ""
        ' Without a chosen site there is no バッファ to edit, so the click only prompts.
        If 航空機生産地選択 = -1 Then
            航空機生産TextBox17.Text = "航空機生産地を選択してください"
            Exit Sub
        End If
        ' CInt throws if a box's Tag is empty or not a number.
        Dim ライン As Integer = CInt(sender.Tag)
        ' The column is the last character of the control name. For 航空機生産Line12Box3 with Tag 12,
        ' the column is 3, which the mapping below turns into row 5.
        Dim 列 As Integer = CInt(Microsoft.VisualBasic.Right(sender.Name, 1))
        ' Columns: maker, aircraft, capacity, planned, turns.
        Dim 行 As Integer = (New Integer() {1, 3, 4, 5, 6})(列)
        Dim バッファ(,) As Integer = 航空機生産名古屋工場ラインインデックスバッファ
        Dim 変更エリア(,) As Integer = 航空機生産名古屋工場ライン変更エリア
        If 航空機生産地選択 <> 0 Then
            バッファ = 航空機生産前橋工場ラインインデックスバッファ
            変更エリア = 航空機生産前橋工場ライン変更エリア
        End If
        Dim 結果 As DialogResult
        Select Case 列
            Case 0
                ' Each dialog gets the current バッファ value as its previous value. Afterwards the
                ' handler reads 入力数字 as the result, and for the maker it also reads 入力文字.
                Dim フォーム0 As New 航空機生産工場選択フォームver004()
                フォーム0.Opener = Me
                フォーム0.他に伝えたい数値1 = 航空機生産地選択
                フォーム0.入力以前の数値 = バッファ(1, ライン)
                結果 = フォーム0.ShowDialog(Me)
                フォーム0.Dispose()
            Case 1
                Dim フォーム1 As New 航空機選択フォームver004()
                フォーム1.Opener = Me
                フォーム1.選択 = 航空機生産地選択
                フォーム1.入力以前の数値 = バッファ(3, ライン)
                結果 = フォーム1.ShowDialog(Me)
                フォーム1.Dispose()
            Case Else
                Dim フォーム2 As New 数値入力フォームver003()
                フォーム2.Opener = Me
                FormNumber = 6
                フォーム2.FormNumber = FormNumber
                ' Each of these is written with a 2-byte write.
                フォーム2.ＭＡＸ入力数字 = 32767
                フォーム2.入力以前の数値 = バッファ(行, ライン)
                フォーム2.泊地無限フラッグ = 6
                結果 = フォーム2.ShowDialog(Me)
                フォーム2.Dispose()
        End Select
        ' A value equal to the buffer counts as no change, so nothing is marked and the site
        ' choice stays unlocked. Code 2 is accepted by every branch of 航空機生産データ変更.
        If 結果 = Windows.Forms.DialogResult.OK AndAlso 入力数字 <> バッファ(行, ライン) Then
            Call 航空機生産受付拒否()
            バッファ(行, ライン) = 入力数字
            変更エリア(行, ライン) = 2
            Select Case 列
                Case 0
                    sender.Text = 入力文字
                Case 1
                    ' Row 8 = 1 makes 航空機生産データ変更 store the aircraft at +25 with its name.
                    バッファ(8, ライン) = 1
                    sender.Text = 航空機名(入力数字)
                Case Else
                    sender.Text = 入力数字
            End Select
            ' Red marks a pending edit until 航空機生産画面消去 resets the box.
            sender.BackColor = Color.Red
        End If
    End Sub

    ''' <summary>
    ''' Returns -1 for a code above 80 and 0 for any other code, since nothing after the first check
    ''' changes 結果.
    ''' </summary>
    Private Function 航空機開発終了確認(ByVal 航空機コード As Integer) As Integer
        Dim 海軍機アドレス As Integer
        Dim 陸軍機アドレス As Integer
        Dim col As Integer
        Dim 結果 As Integer = 0

        海軍機アドレス = 航空機開発終了フラッグデータエリア海軍機オリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア
        陸軍機アドレス = 航空機開発終了フラッグデータエリア陸軍機オリジナルアドレス + データ増加変動第1エリア + データ増加変動第2エリア + データ増加変動第3エリア

        If 航空機コード > 80 Then
            結果 = -1
        Else
            If 航空機コード < 48 Then
                For col = 0 To 11
                Next
            End If
            If 結果 = 0 Then
                For col = 0 To 5
                Next
            End If
        End If

        Return 結果
    End Function

End Class
