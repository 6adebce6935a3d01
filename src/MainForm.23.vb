' Drives the aircraft-maintenance part of the form, working on 航空機整備バッファライン(field, line): field 0
' holds a line's aircraft id (255 marks an unused line), field 1 its operational count, fields 2
' to 7 are cleared together as a block, field 9 is cleared with them, and field 10 is set to 1 on
' a committed edit and to 0 on a cancelled one. Each handler reads the selected line from CursorY
' and opens a modal numeric-input or discard dialog. On OK it writes the buffer and repaints the
' line through the TextBox１ライン helpers; on cancel it restores values and colours saved just before
' the dialog. The colour-state arrays are written alongside every repaint, so later cancels
' restore the right colour. Line-level handlers end by setting CursorX and CursorY to 0 and
' clearing 選択航空機ライン入力フラッグ, so a line must be selected again before the next line edit.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "基地航空隊関連のデータ・列挙"

    ''' <summary>
    ''' Is written with Color.Red whenever a maintenance slot value is committed. It is declared As
    ''' Object, so it holds the Color boxed.
    ''' </summary>
    Public TextBoxバックカラー1 As Object

#End Region


#Region "航空機整備" '---------------------------------------------------------------------

    ''' <summary>
    ''' Edits maintenance slot 3 of the selected line, which is stored in buffer field 5. If that
    ''' slot lowers the value, the units taken out are returned to the operational count in field 1.
    ''' </summary>
    Private Sub 航空機整備ライン整備3TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備3TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""
        Dim 整備番号 = 3
        ' A maximum of 0 or less means nothing can be entered, and the handler only shows the
        ' "line full" message.
        Dim 入力用ＭＡＸ値 = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(CursorY, 整備番号)

        If 入力用ＭＡＸ値 > 0 Then

            選択フェイズライン入力フラッグ = 1

            ' Keeps the value from before the edit. The commit branch compares the new value with
            ' it to find the decrease.
            Dim 整備機数 As Integer
            整備機数 = Me.航空機整備バッファライン(5, CursorY)
            ' The dialog gets Me as Opener, the current value as its starting value and the
            ' computed maximum. 入力数字 is not assigned in this file. After OK it is read as the
            ' entered value.
            Dim dialog = New 数値入力フォームver003
            dialog.Opener = Me
            Me.FormNumber = 4
            dialog.FormNumber = CByte(Me.FormNumber)

            dialog.ＭＡＸ入力数字 = 入力用ＭＡＸ値
            dialog.入力以前の数値 = 航空機整備バッファライン(5, CursorY)
            dialog.泊地無限フラッグ = 4

            If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then


                ' Re-entering the same number changes no data. Only the slot colour is restored.
                If 入力数字 <> 整備機数 Then

                    If 整備機数 > 入力数字 Then

                        ' Only a decrease is moved back. For example, slot 5 reduced to 2 gives 差分
                        ' = 3, which is added to field 1 and redisplayed in the operational column
                        ' (column 0).
                        Dim 差分 As Integer
                        差分 = 整備機数 - 入力数字
                        航空機整備バッファライン(1, CursorY) = 航空機整備バッファライン(1, CursorY) + 差分 '変換
                        TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)
                    End If

                    航空機整備ライン整備3TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備3TextBox.Text = CStr(入力数字)
                    航空機整備バッファライン(5, CursorY) = 入力数字
                    ' Column 1 of the line is refreshed with the recomputed maintenance total,
                    ' taken after field 5 has been updated.
                    TextBox１ライン数値表示(CursorY, 航空機整備ライン要整備機数合計計算(CursorY), 1)
                    航空機整備バッファライン(10, CursorY) = 1

                    選択フェイズBoxラインカラーbox(3) = 3
                    選択フェイズライン入力フラッグ = 0

                Else

                    ' The slot goes back to white only when its recorded state is 2. Any other
                    ' state stays red.
                    If 選択フェイズBoxラインカラーbox(3) = 2 Then

                        航空機整備ライン整備3TextBox.BackColor = Color.White

                    Else

                        航空機整備ライン整備3TextBox.BackColor = Color.Red

                    End If

                    選択フェイズライン入力フラッグ = 0

                End If

            Else

                ' Cancel takes the same colour-restore rule as an unchanged value.
                If Me.選択フェイズBoxラインカラーbox(3) = 2 Then

                    航空機整備ライン整備3TextBox.BackColor = Color.White

                Else

                    航空機整備ライン整備3TextBox.BackColor = Color.Red

                End If

                選択フェイズライン入力フラッグ = 0

            End If
            ' A form shown with ShowDialog is not disposed on close, so it is disposed here on
            ' both the OK and cancel paths.
            dialog.Dispose()

        Else

            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"

        End If

    End Sub


    ''' <summary>
    ''' Same flow as the slot 3 handler, but for slot 4, stored in buffer field 6, with colour state
    ''' 選択フェイズBoxラインカラーbox(4).
    ''' </summary>
    Private Sub 航空機整備ライン整備4TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備4TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""
        Dim 整備番号 = 4
        ' Passes 4 so the maximum is worked out for this slot.
        Dim 入力用ＭＡＸ値 = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(CursorY, 整備番号)

        If 入力用ＭＡＸ値 > 0 Then

            選択フェイズライン入力フラッグ = 1

            Dim 整備機数 As Integer
            整備機数 = Me.航空機整備バッファライン(6, CursorY)
            Dim dialog = New 数値入力フォームver003
            dialog.Opener = Me
            Me.FormNumber = 4
            dialog.FormNumber = CByte(Me.FormNumber)

            dialog.ＭＡＸ入力数字 = 入力用ＭＡＸ値
            dialog.入力以前の数値 = 航空機整備バッファライン(6, CursorY)
            dialog.泊地無限フラッグ = 4

            If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                If 入力数字 <> 整備機数 Then

                    ' For example, slot 4 going from 6 to 1 returns 5 units to field 1. An
                    ' increase leaves field 1 untouched in this handler.
                    If 整備機数 > 入力数字 Then

                        Dim 差分 As Integer
                        差分 = 整備機数 - 入力数字
                        航空機整備バッファライン(1, CursorY) = 航空機整備バッファライン(1, CursorY) + 差分 '変換
                        TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)

                    End If

                    航空機整備ライン整備4TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備4TextBox.Text = CStr(入力数字)
                    航空機整備バッファライン(6, CursorY) = 入力数字
                    ' The line's maintenance column is redrawn from the total after field 6 has
                    ' been stored.
                    TextBox１ライン数値表示(CursorY, 航空機整備ライン要整備機数合計計算(CursorY), 1)
                    航空機整備バッファライン(10, CursorY) = 1

                    選択フェイズBoxラインカラーbox(4) = 3
                    選択フェイズライン入力フラッグ = 0

                Else

                    ' The slot is white only for recorded state 2. Otherwise it is red, on both
                    ' the unchanged and the cancel paths.
                    If 選択フェイズBoxラインカラーbox(4) = 2 Then

                        航空機整備ライン整備4TextBox.BackColor = Color.White

                    Else

                        航空機整備ライン整備4TextBox.BackColor = Color.Red

                    End If

                    選択フェイズライン入力フラッグ = 0

                End If

            Else

                If Me.選択フェイズBoxラインカラーbox(4) = 2 Then

                    航空機整備ライン整備4TextBox.BackColor = Color.White

                Else

                    航空機整備ライン整備4TextBox.BackColor = Color.Red

                End If
                選択フェイズライン入力フラッグ = 0

            End If
            ' Disposes the modal dialog after either result.
            dialog.Dispose()

        Else

            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"

        End If

    End Sub


    ''' <summary>
    ''' Same flow as the slot 3 handler, but for slot 5, stored in buffer field 7, with colour state
    ''' 選択フェイズBoxラインカラーbox(5).
    ''' </summary>
    Private Sub 航空機整備ライン整備5TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備5TextBox.MouseClick

        航空機整備メッセージTextBox.Text = ""
        Dim 整備番号 = 5
        Dim 入力用ＭＡＸ値 = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(CursorY, 整備番号)

        If 入力用ＭＡＸ値 > 0 Then

            選択フェイズライン入力フラッグ = 1

            Dim 整備機数 As Integer
            整備機数 = Me.航空機整備バッファライン(7, CursorY)
            Dim dialog = New 数値入力フォームver003
            dialog.Opener = Me
            Me.FormNumber = 4
            dialog.FormNumber = CByte(Me.FormNumber)
            dialog.ＭＡＸ入力数字 = 入力用ＭＡＸ値
            dialog.入力以前の数値 = 航空機整備バッファライン(7, CursorY)
            dialog.泊地無限フラッグ = 4

            If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                If 入力数字 <> 整備機数 Then

                    ' For example, 4 reduced to 0 adds 4 back to field 1 before the slot itself is
                    ' overwritten.
                    If 整備機数 > 入力数字 Then

                        Dim 差分 As Integer
                        差分 = 整備機数 - 入力数字
                        航空機整備バッファライン(1, CursorY) = 航空機整備バッファライン(1, CursorY) + 差分 '変換
                        TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)

                    End If

                    航空機整備ライン整備5TextBox.BackColor = Color.Red
                    TextBoxバックカラー1 = Color.Red
                    航空機整備ライン整備5TextBox.Text = CStr(入力数字)
                    航空機整備バッファライン(7, CursorY) = 入力数字
                    ' Recomputes the maintenance total after field 7 has changed and shows it in
                    ' column 1.
                    TextBox１ライン数値表示(CursorY, 航空機整備ライン要整備機数合計計算(CursorY), 1)
                    航空機整備バッファライン(10, CursorY) = 1

                    選択フェイズBoxラインカラーbox(5) = 3
                    選択フェイズライン入力フラッグ = 0

                Else

                    If 選択フェイズBoxラインカラーbox(5) = 2 Then

                        航空機整備ライン整備5TextBox.BackColor = Color.White

                    Else

                        航空機整備ライン整備5TextBox.BackColor = Color.Red

                    End If
                    選択フェイズライン入力フラッグ = 0

                End If

            Else

                If 選択フェイズBoxラインカラーbox(5) = 2 Then

                    航空機整備ライン整備5TextBox.BackColor = Color.White

                Else

                    航空機整備ライン整備5TextBox.BackColor = Color.Red

                End If
                選択フェイズライン入力フラッグ = 0

            End If
            ' Disposes the dialog whether it was accepted or cancelled.
            dialog.Dispose()

        Else

            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"

        End If

    End Sub

    ''' <summary>
    ''' Edits the operational count (field 1) of the selected line. The line's three colour states
    ''' and its count are saved first, so a cancel can put them back exactly.
    ''' </summary>
    Private Sub 稼動機数数値入力()

        ' An unused line (id 255) only gets the "未稼動ライン" message.
        If 航空機整備バッファライン(0, CursorY) <> 255 Then

            仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, CursorY)
            仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, CursorY)
            仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, CursorY)

            仮保存稼動機数 = 航空機整備バッファライン(1, CursorY)
            TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)

            Dim 整備番号 = 6
            ' Uses 整備番号 6 to get the maximum for the operational count. When it is 0 or less, the
            ' method returns without a dialog or a message.
            Dim 入力用ＭＡＸ値 = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(CursorY, 整備番号)

            If 入力用ＭＡＸ値 > 0 Then

                Dim 整備機数 As Integer
                整備機数 = Me.航空機整備バッファライン(1, CursorY)
                Dim dialog = New 数値入力フォームver003
                dialog.Opener = Me
                Me.FormNumber = 4
                dialog.FormNumber = CByte(Me.FormNumber)
                dialog.ＭＡＸ入力数字 = 入力用ＭＡＸ値
                dialog.入力以前の数値 = 航空機整備バッファライン(1, CursorY)
                ' 251 is the flag value this file passes to the dialog for operational-count
                ' input. The slot handlers pass 4.
                dialog.泊地無限フラッグ = 251

                If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                    航空機整備受付拒否()
                    ' On OK the new count is shown and stored, and all three columns get colour
                    ' state 3 both in the state array and on screen.
                    TextBox１ライン数値表示(CursorY, 入力数字, 0)
                    航空機整備バッファライン(1, CursorY) = 入力数字
                    選択TextBoxラインカラーbox(0, CursorY) = 3
                    選択TextBoxラインカラーbox(1, CursorY) = 3
                    選択TextBoxラインカラーbox(2, CursorY) = 3

                    TextBox１ラインバックカラー表示(0, CursorY, 3)
                    TextBox１ラインバックカラー表示(1, CursorY, 3)
                    TextBox１ラインバックカラー表示(2, CursorY, 3)

                    航空機整備バッファライン(10, CursorY) = 1

                    CursorX = 0
                    CursorY = 0
                    選択航空機ライン入力フラッグ = 0
                    根拠地航空機整備表示数値変更フラッグ = 1


                Else

                    選択TextBoxラインカラーbox(0, CursorY) = 仮保存航空機ラインカラー
                    航空機整備バッファライン(1, CursorY) = 仮保存稼動機数
                    選択TextBoxラインカラーbox(1, CursorY) = 仮保存稼動機数ラインカラー
                    選択TextBoxラインカラーbox(2, CursorY) = 仮保存要整備機数ラインカラー

                    ' Cancel writes back the saved count and repaints each column with its saved
                    ' colour state.
                    TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)

                    ' The saved states are repainted so that the screen matches the restored
                    ' array.
                    TextBox１ラインバックカラー表示(0, CursorY, 仮保存航空機ラインカラー)
                    TextBox１ラインバックカラー表示(1, CursorY, 仮保存稼動機数ラインカラー)
                    TextBox１ラインバックカラー表示(2, CursorY, 仮保存要整備機数ラインカラー)
                    航空機整備バッファライン(10, CursorY) = 0
                    ' Cancel also clears the selection, so the next edit needs a fresh line pick.
                    CursorX = 0
                    CursorY = 0
                    選択航空機ライン入力フラッグ = 0

                End If
                dialog.Dispose()

            End If

        Else

            航空機整備メッセージTextBox.Text = "未稼動ライン"
        End If


    End Sub

    ''' <summary>
    ''' Switches the selected active line into maintenance mode. It snapshots the line's buffer and
    ''' colours, locks every input except the maintenance line, and shows the line's slot values.
    ''' </summary>
    Private Sub 航空機整備要整備機処理()

        If 航空機整備バッファライン(0, CursorY) <> 255 Then

            ' Copies fields 0 to 10 into 仮保存整備ライン before anything else is changed.
            Call 仮保存整備ラインデータ(CursorY)
            仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, CursorY)
            仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, CursorY)
            仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, CursorY)

            整備ライン以外入力不可()
            航空機整備ラインGroupBox.BackColor = Color.LightSkyBlue
            航空機整備ラインGroupBox.Text = "整備ライン " & CStr(CursorY + 1)
            航空機各整備ラインバックカラー表示(0)
            ' The phase colour states are reset and the input flag is cleared before the values
            ' are redrawn.
            Call 選択フェイズBoxラインカラー初期化()
            選択フェイズライン入力フラッグ = 0
            ' The group box title uses a 1-based line number: CursorY 0 is shown as "整備ライン 1".
            Call 航空機各整備ライン数値表示()

        Else

            航空機整備メッセージTextBox.Text = "未稼働ライン"

        End If


    End Sub

    ''' <summary>
    ''' Copies all 11 buffer fields (0 to 10 inclusive, because the loop stops once 行 exceeds 10) of
    ''' one line into the one-dimensional 仮保存整備ライン.
    ''' </summary>
    Private Sub 仮保存整備ラインデータ(ByVal カーソルの位置_ｙ As Integer)
        Dim 行 As Integer
        行 = 0
        Do Until 行 > 10
            仮保存整備ライン(行) = 航空機整備バッファライン(行, カーソルの位置_ｙ)
            行 = 行 + 1
        Loop

    End Sub

    ''' <summary>
    ''' Does the reverse copy: writes the 11 saved fields back into the given line, overwriting
    ''' fields 0 to 10.
    ''' </summary>
    Private Sub 仮保存整備ラインデータリバース(ByVal カーソルの位置_ｙ As Integer)
        Dim 行 As Integer
        行 = 0
        Do Until 行 > 10
            航空機整備バッファライン(行, カーソルの位置_ｙ) = 仮保存整備ライン(行)
            行 = 行 + 1
        Loop

    End Sub

    ''' <summary>
    ''' Assigns the aircraft chosen in the combo box to the selected line, after checking in turn
    ''' that a base is chosen, an aircraft is chosen and a line is selected.
    ''' </summary>
    Private Sub 航空機整備セットButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備配置Button.Click

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 航空機整備航空機名ComboBox.SelectedIndex <> -1 Then

                If 選択航空機ライン入力フラッグ <> 0 Then

                    ' Saves the combo index. The aircraft id used below is 航空機名インデックスバッファ(2,
                    ' index).
                    Me.航空機整備航空機名インデックスナンバー表示 = 航空機整備航空機名ComboBox.SelectedIndex

                    Dim 航空機名 As String
                    Dim 航空機同一フラッグ As Integer
                    航空機同一フラッグ = 0
                    Dim カウント As Integer
                    カウント = 0
                    Do Until カウント > 15
                        If 航空機整備バッファライン(0, カウント) <> 255 Then
                            If 航空機整備バッファライン(0, カウント) = 航空機名インデックスバッファ(2, Me.航空機整備航空機名インデックスナンバー表示) Then
                                航空機同一フラッグ = 1
                                Exit Do
                            End If
                        End If
                        カウント = カウント + 1
                    Loop

                    If 航空機同一フラッグ = 0 Then

                        ' An empty line needs a starting operational count, so the dialog opens. A
                        ' line that already holds an aircraft just swaps the id and keeps its
                        ' counts.
                        If 航空機整備バッファライン(0, CursorY) = 255 Then

                            ' On this path the saved id is always 255, because the branch was
                            ' entered only for an empty line. A cancel therefore turns the line
                            ' back into an unused one.
                            SavedAircraftId = 航空機整備バッファライン(0, CursorY)
                            航空機名 = 航空機整備航空機名取得(CInt(航空機名インデックスバッファ(2, Me.航空機整備航空機名インデックスナンバー表示)))
                            航空機名TextBox１ライン表示(CursorY, 航空機名)
                            航空機整備バッファライン(0, CursorY) = CInt(航空機名インデックスバッファ(2, Me.航空機整備航空機名インデックスナンバー表示))
                            航空機整備バッファライン(10, CursorY) = 1
                            仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, CursorY)
                            仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, CursorY)
                            仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, CursorY)
                            ' Only the name column has its colour state set to 3 before the
                            ' dialog. The other two columns are painted but keep their saved
                            ' states until OK.
                            TextBox１ラインバックカラー表示(0, CursorY, 3)
                            選択TextBoxラインカラーbox(0, CursorY) = 3
                            仮保存稼動機数 = 航空機整備バッファライン(1, CursorY)
                            TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)
                            TextBox１ラインバックカラー表示(1, CursorY, 3)
                            仮保存要整備機数 = 航空機整備バッファライン(9, CursorY)
                            TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(9, CursorY), 1)
                            TextBox１ラインバックカラー表示(2, CursorY, 3)

                            ' Unlike 稼動機数数値入力, the maximum here is AircraftLineMaxInputCount
                            ' rather than a per-line calculation.
                            Dim 整備機数 As Integer
                            整備機数 = 航空機整備バッファライン(1, CursorY)
                            Dim dialog = New 数値入力フォームver003
                            dialog.Opener = Me
                            Me.FormNumber = 4
                            dialog.FormNumber = CByte(Me.FormNumber)
                            dialog.ＭＡＸ入力数字 = AircraftLineMaxInputCount
                            dialog.入力以前の数値 = 航空機整備バッファライン(1, CursorY)
                            dialog.泊地無限フラッグ = 251

                            ' OK stores the entered count and marks all three columns state 3.
                            ' Cancel restores id 255, the counts, the colour states and blank text
                            ' boxes.
                            If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                                航空機整備受付拒否()
                                TextBox１ライン数値表示(CursorY, 入力数字, 0)
                                航空機整備バッファライン(1, CursorY) = 入力数字
                                選択TextBoxラインカラーbox(0, CursorY) = 3
                                選択TextBoxラインカラーbox(1, CursorY) = 3
                                選択TextBoxラインカラーbox(2, CursorY) = 3
                                航空機整備バッファライン(10, CursorY) = 1

                                CursorX = 0
                                CursorY = 0
                                選択航空機ライン入力フラッグ = 0
                                根拠地航空機整備表示数値変更フラッグ = 1

                            Else

                                航空機整備バッファライン(0, CursorY) = SavedAircraftId
                                選択TextBoxラインカラーbox(0, CursorY) = 仮保存航空機ラインカラー
                                航空機整備バッファライン(1, CursorY) = 仮保存稼動機数
                                選択TextBoxラインカラーbox(1, CursorY) = 仮保存稼動機数ラインカラー
                                航空機整備バッファライン(9, CursorY) = 仮保存要整備機数
                                選択TextBoxラインカラーbox(2, CursorY) = 仮保存要整備機数ラインカラー
                                航空機名 = ""
                                航空機名TextBox１ライン表示(CursorY, 航空機名)
                                稼動機数TextBox１ライン数値クリア(CursorY)
                                要整備機数TextBox１ライン数値クリア(CursorY)
                                ' Repaints the saved colours after the cancel has cleared the
                                ' line's text.
                                TextBox１ラインバックカラー表示(0, CursorY, 仮保存航空機ラインカラー)
                                TextBox１ラインバックカラー表示(1, CursorY, 仮保存稼動機数ラインカラー)
                                TextBox１ラインバックカラー表示(2, CursorY, 仮保存要整備機数ラインカラー)
                                航空機整備バッファライン(10, CursorY) = 0
                                CursorX = 0
                                CursorY = 0
                                選択航空機ライン入力フラッグ = 0

                            End If
                            ' Dispose runs after both results, before the cursor-reset state is
                            ' used again.
                            dialog.Dispose()

                        Else

                            航空機整備受付拒否()
                            航空機名 = 航空機整備航空機名取得(CInt(航空機名インデックスバッファ(2, Me.航空機整備航空機名インデックスナンバー表示)))
                            航空機名TextBox１ライン表示(CursorY, 航空機名)
                            航空機整備バッファライン(0, CursorY) = CInt(航空機名インデックスバッファ(2, Me.航空機整備航空機名インデックスナンバー表示))
                            ' Replacement path: fields 1 and 9 are kept and only redisplayed under
                            ' the new aircraft name.
                            TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)
                            TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(9, CursorY), 1)
                            TextBox１ラインバックカラー表示(0, CursorY, 3)
                            TextBox１ラインバックカラー表示(1, CursorY, 3)
                            TextBox１ラインバックカラー表示(2, CursorY, 3)
                            選択TextBoxラインカラーbox(0, CursorY) = 3
                            選択TextBoxラインカラーbox(1, CursorY) = 3
                            選択TextBoxラインカラーbox(2, CursorY) = 3
                            航空機整備バッファライン(10, CursorY) = 1

                            ' Resets the selection after the swap so the line has to be picked
                            ' again.
                            CursorX = 0
                            CursorY = 0
                            選択航空機ライン入力フラッグ = 0

                        End If

                    Else

                        航空機名 = 航空機整備航空機名取得(CInt(航空機名インデックスバッファ(2, Me.航空機整備航空機名インデックスナンバー表示)))
                        航空機整備メッセージTextBox.Text = "同じ航空機がライン上にあります（　" & 航空機名 & "　）"

                    End If

                Else

                    航空機整備メッセージTextBox.Text = "ラインを選んでいません"

                End If

            Else

                航空機整備メッセージTextBox.Text = "航空機を選んでいません"

            End If
        Else

            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"

        End If


    End Sub

    ''' <summary>
    ''' Discards the aircraft on the selected active line after a confirmation dialog.
    ''' </summary>
    Private Sub 航空機整備リセットButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機整備廃棄Button.Click

        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then

            If 選択航空機ライン入力フラッグ <> 0 Then

                If 航空機整備バッファライン(0, CursorY) <> 255 Then

                    SavedAircraftId = 航空機整備バッファライン(0, CursorY)
                    仮保存航空機ラインカラー = 選択TextBoxラインカラーbox(0, CursorY)
                    仮保存稼動機数ラインカラー = 選択TextBoxラインカラーbox(1, CursorY)
                    仮保存要整備機数ラインカラー = 選択TextBoxラインカラーbox(2, CursorY)

                    仮保存稼動機数 = 航空機整備バッファライン(1, CursorY)
                    仮保存要整備機数 = 航空機整備バッファライン(9, CursorY)
                    ' While the confirmation dialog is open, the line is painted with colour 5 and
                    ' its label with 3. The saved colour states let a cancel put them back.
                    TextBox１ラインバックカラー表示(0, CursorY, 5)
                    TextBox１ラインバックカラー表示(1, CursorY, 5)
                    TextBox１ラインバックカラー表示(2, CursorY, 5)
                    ラベルラインバックカラー表示(CursorY, 3)

                    Dim dialog = New 整備航空機廃棄フォームver003
                    dialog.Opener = Me
                    Me.FormNumber = 4
                    dialog.FormNumber = CByte(Me.FormNumber)
                    ' The dialog gets the 1-based line number, and 番号 0 selects the
                    ' aircraft-discard use. The maintenance discard below passes 1.
                    dialog.航空機整備ライン = CursorY + 1
                    dialog.番号 = 0

                    If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then

                        航空機整備受付拒否()
                        航空機整備バッファライン(0, CursorY) = 255
                        航空機整備バッファライン(1, CursorY) = 0
                        航空機整備バッファライン(9, CursorY) = 0
                        ' Zeroes fields 2 to 7. 行 runs 0 to 5 while データバッファ番号 runs 2 to 7. Field 8
                        ' is not touched, and field 10 is set to 1 further down.
                        Dim データバッファ番号, 行 As Integer
                        データバッファ番号 = 2
                        行 = 0
                        Do Until 行 > 5
                            航空機整備バッファライン(データバッファ番号, CursorY) = 0
                            データバッファ番号 = データバッファ番号 + 1
                            行 = 行 + 1
                        Loop

                        Dim 航空機名 As String
                        航空機名 = ""
                        航空機名TextBox１ライン表示(CursorY, 航空機名)
                        稼動機数TextBox１ライン数値クリア(CursorY)
                        要整備機数TextBox１ライン数値クリア(CursorY)
                        ' A discarded line is painted with colour state 1 in all three columns and
                        ' its label.
                        TextBox１ラインバックカラー表示(0, CursorY, 1)
                        TextBox１ラインバックカラー表示(1, CursorY, 1)
                        TextBox１ラインバックカラー表示(2, CursorY, 1)
                        選択TextBoxラインカラーbox(0, CursorY) = 1
                        選択TextBoxラインカラーbox(1, CursorY) = 1
                        選択TextBoxラインカラーbox(2, CursorY) = 1
                        ラベルラインバックカラー表示(CursorY, 1)
                        航空機整備バッファライン(10, CursorY) = 1
                        ' As on the other committing paths, the cursor and selection flag are
                        ' reset, and the base display change flag is raised.
                        CursorX = 0
                        CursorY = 0
                        選択航空機ライン入力フラッグ = 0
                        根拠地航空機整備表示数値変更フラッグ = 1

                    Else

                        選択TextBoxラインカラーbox(0, CursorY) = 仮保存航空機ラインカラー
                        選択TextBoxラインカラーbox(1, CursorY) = 仮保存稼動機数ラインカラー
                        選択TextBoxラインカラーbox(2, CursorY) = 仮保存要整備機数ラインカラー
                        ' Cancel changes no buffer data. It only repaints the saved states and
                        ' resets the label to 1.
                        TextBox１ラインバックカラー表示(0, CursorY, 仮保存航空機ラインカラー)
                        TextBox１ラインバックカラー表示(1, CursorY, 仮保存稼動機数ラインカラー)
                        TextBox１ラインバックカラー表示(2, CursorY, 仮保存要整備機数ラインカラー)
                        ラベルラインバックカラー表示(CursorY, 1)
                        航空機整備バッファライン(10, CursorY) = 0
                        ' Cancel still clears the selection.
                        CursorX = 0
                        CursorY = 0
                        選択航空機ライン入力フラッグ = 0

                    End If
                    ' Disposes the confirmation dialog after either result.
                    dialog.Dispose()

                Else

                    航空機整備メッセージTextBox.Text = "未稼働ラインです"

                End If

            Else

                航空機整備メッセージTextBox.Text = "ラインを選んでいません"

            End If
        Else

            航空機整備メッセージTextBox.Text = "根拠地を選んでいませんよ"

        End If

    End Sub

    ''' <summary>
    ''' Completes maintenance on the selected line. The current maintenance total is added to the
    ''' operational count, then fields 2 to 7 and 9 are zeroed.
    ''' </summary>
    Private Sub 整備ラインセットButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 整備ライン整備完了Button.MouseClick

        航空機整備メッセージTextBox.Text = ""
        ' A total of 0 or less shows a message and changes nothing.
        If 航空機整備ライン要整備機数合計計算(CursorY) > 0 Then
            ' 合計 is read before the fields are zeroed. For example, field 1 at 10 with a total of
            ' 4 becomes 14.
            Dim 合計 As Integer
            航空機各整備ラインバックカラー表示(2)
            合計 = 航空機整備ライン要整備機数合計計算(CursorY)
            航空機整備バッファライン(1, CursorY) = 航空機整備バッファライン(1, CursorY) + 合計
            TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)
            航空機整備バッファライン(2, CursorY) = 0
            航空機整備バッファライン(3, CursorY) = 0
            航空機整備バッファライン(4, CursorY) = 0
            航空機整備バッファライン(5, CursorY) = 0
            航空機整備バッファライン(6, CursorY) = 0
            航空機整備バッファライン(7, CursorY) = 0
            航空機整備バッファライン(9, CursorY) = 0

            ' The slot display and column 1 are refreshed to show the cleared values.
            Call 航空機各整備ライン数値表示()
            TextBox１ライン数値表示(CursorY, 0, 1)
            選択TextBoxラインカラーbox(0, CursorY) = 3
            選択TextBoxラインカラーbox(1, CursorY) = 3
            選択TextBoxラインカラーbox(2, CursorY) = 3
            ' The line's three columns take colour state 3 in both the array and on screen, and
            ' field 10 marks the line as changed.
            TextBox１ラインバックカラー表示(0, CursorY, 3)
            TextBox１ラインバックカラー表示(1, CursorY, 3)
            TextBox１ラインバックカラー表示(2, CursorY, 3)
            航空機整備バッファライン(10, CursorY) = 1
        Else

            航空機整備メッセージTextBox.Text = "要整備航空機はありません"


        End If

    End Sub

    ''' <summary>
    ''' Drops every aircraft waiting for maintenance on the selected line after confirmation. Unlike
    ''' completion, the total is not added to field 1, so those aircraft are lost.
    ''' </summary>
    Private Sub 整備ラインリセットButton_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 整備ライン廃棄Button.MouseClick

        航空機整備メッセージTextBox.Text = ""

        ' Without any aircraft in maintenance, only the "nothing to discard" message is shown.
        If 航空機整備ライン要整備機数合計計算(CursorY) > 0 Then
            Dim dialog = New 整備航空機廃棄フォームver003
            dialog.Opener = Me
            Me.FormNumber = 4
            dialog.FormNumber = CByte(Me.FormNumber)
            dialog.航空機整備ライン = CursorY + 1
            ' 番号 1 selects the maintenance-discard use of the same dialog.
            dialog.番号 = 1

            If dialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                航空機各整備ラインバックカラー表示(2)
                航空機整備バッファライン(2, CursorY) = 0
                航空機整備バッファライン(3, CursorY) = 0
                航空機整備バッファライン(4, CursorY) = 0
                航空機整備バッファライン(5, CursorY) = 0
                航空機整備バッファライン(6, CursorY) = 0
                航空機整備バッファライン(7, CursorY) = 0
                航空機整備バッファライン(9, CursorY) = 0

                ' After clearing, the slots are redrawn and column 1 is forced to 0.
                Call 航空機各整備ライン数値表示()
                TextBox１ライン数値表示(CursorY, 0, 1)
                選択TextBoxラインカラーbox(0, CursorY) = 3
                選択TextBoxラインカラーbox(1, CursorY) = 3
                選択TextBoxラインカラーbox(2, CursorY) = 3
                ' The colour states for the three columns are stored as 3 and painted to match.
                TextBox１ラインバックカラー表示(0, CursorY, 3)
                TextBox１ラインバックカラー表示(1, CursorY, 3)
                TextBox１ラインバックカラー表示(2, CursorY, 3)
                航空機整備バッファライン(10, CursorY) = 1

            End If
            ' Dispose sits outside the OK branch, so a cancelled dialog is released too.
            dialog.Dispose()
        Else

            航空機整備メッセージTextBox.Text = "破棄する航空機はありません"

        End If

    End Sub

#End Region

End Class
