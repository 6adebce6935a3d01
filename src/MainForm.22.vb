' Handles clicks on the aircraft maintenance grid. Sixteen row cells in column 2 select a row for
' input, and three phase cells open a numeric-input dialog for the selected row. The row handlers
' check that a base is chosen and that the row's buffer entry is active and not full. They then
' move the highlight: the previous cell gets its stored colour back, the clicked cell turns
' GreenYellow, CursorX/CursorY are updated, and 航空機整備要整備機処理 runs. The phase handlers read CursorY,
' so they act on whichever row was selected last. They get an upper limit from
' 航空機整備ライン要整備機数ＭＡＸ入力数字計算 and, when OK returns a changed value, write it into 航空機整備バッファライン fields 2
' to 4 and refresh that row's displays.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects row 0 for input. The checks run in a fixed order, and the first one that fails
    ''' writes its message and stops: no base chosen, row not running, row full. Only when all three
    ''' pass does the highlight move and 航空機整備要整備機処理 run with CursorY set to 0.
    ''' </summary>
    Private Sub 航空機整備要整備機数0TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数0TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        ' SelectedIndex is -1 while the ComboBox has nothing selected, so no row can be picked
        ' before a base is chosen.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Field 0 of the row is the activity check: a value of 255 or more gives the
            ' not-running message, and anything below lets the click continue.
            If 航空機整備バッファライン(0, 0) < 255 Then
                ' Field 1 of the row is compared with >=, so a row already at the limit is refused
                ' (for example 8 when AircraftLineMaxInputCount is 8), while 7 would pass.
                If 航空機整備バッファライン(1, 0) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    ' Coordinates of this cell, column 2 and row 0, used only to test whether the
                    ' cursor is moving.
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 0
                    ' If the cursor already sits on this cell, the repaint is skipped, so a second
                    ' click on the same box keeps its highlight instead of getting the stored
                    ' colour back.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        ' The flag is set to 1 below whenever a row is selected; while it is still
                        ' 0 there is no earlier highlight to undo.
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            ' The old coordinates are read here, before CursorX and CursorY are
                            ' overwritten further down; reversing that order would repaint the new
                            ' cell instead of the old one.
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            ' Gives the previously selected cell back the colour stored for it in
                            ' 選択TextBoxラインカラーbox at the same X/Y.
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If

                    航空機整備要整備機数0TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' From here CursorX/CursorY point at this cell; the ライン整備 handlers below read
                    ' CursorY to decide which row their dialog edits.
                    CursorX = 2
                    CursorY = 0
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 1 version of the selection handler. The buffer indices, the target Y and CursorY all use
    ''' 1, and they must stay equal to each other or the checks would test one row while the cursor
    ''' lands on another.
    ''' </summary>
    Private Sub 航空機整備要整備機数1TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数1TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        ' With no base selected, only the message is written; the buffer, the cursor and the
        ' colours stay as they were.
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' If field 0 of row 1 holds 255, the click ends at the not-running message without
            ' touching the highlight.
            If 航空機整備バッファライン(0, 1) < 255 Then
                ' The full check comes before any repaint, so a refused click leaves the
                ' previously selected cell highlighted.
                If 航空機整備バッファライン(1, 1) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 1
                    ' Moving from cell (2,0) to this cell (2,1) differs in Y only, which is enough
                    ' to trigger the repaint of (2,0).
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数1TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' After this, CursorY is 1, so a following click on a ライン整備 box edits buffer
                    ' row 1.
                    CursorX = 2
                    CursorY = 1
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If
    End Sub

    ''' <summary>
    ''' Row 2 selection handler; every row-dependent index in it is 2.
    ''' </summary>
    Private Sub 航空機整備要整備機数2TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数2TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The activity check reads field 0 at column index 2 of the buffer, which is this
            ' row's entry.
            If 航空機整備バッファライン(0, 2) < 255 Then
                ' Row 2 is refused once its field 1 has reached AircraftLineMaxInputCount, even if
                ' other rows still have room.
                If 航空機整備バッファライン(1, 2) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 2
                    ' Example: with the cursor at (2,5), the X values match but the Y values 2 and
                    ' 5 differ, so cell (2,5) is restored before row 2 is highlighted.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数2TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' The cursor is set only after the GreenYellow colour is applied, and both
                    ' happen before 航空機整備要整備機処理 is called, so that call sees row 2 as current.
                    CursorX = 2
                    CursorY = 2
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If
    End Sub

    ''' <summary>
    ''' Row 3 selection handler; the buffer checks, the target Y and CursorY all use 3.
    ''' </summary>
    Private Sub 航空機整備要整備機数3TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数3TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The not-running branch applies only when the base check above has passed.
            If 航空機整備バッファライン(0, 3) < 255 Then
                ' At the limit, the message reports a full line and the cursor stays on the
                ' previous row.
                If 航空機整備バッファライン(1, 3) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 3
                    ' The repaint depends on both conditions: the cursor must be moving and the
                    ' flag must be set.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数3TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 3 becomes the row used by the ライン整備 dialogs.
                    CursorX = 2
                    CursorY = 3
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If
    End Sub

    ''' <summary>
    ''' Row 4 selection handler, using index 4 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数4TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数4TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Example: 254 in field 0 of row 4 passes this check; 255 does not.
            If 航空機整備バッファライン(0, 4) < 255 Then
                ' A row just below the limit, such as 9 with a limit of 10, can still be selected.
                If 航空機整備バッファライン(1, 4) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 4
                    ' The comparison uses the cursor values from before this click.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数4TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 4 is now the current row for later phase input.
                    CursorX = 2
                    CursorY = 4
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 5 selection handler, using index 5 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数5TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数5TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The activity check for row 5 reads buffer field 0 at index 5.
            If 航空機整備バッファライン(0, 5) < 255 Then
                ' The full check reads field 1 at index 5; the phase handlers add to the same
                ' field when a phase count is lowered.
                If 航空機整備バッファライン(1, 5) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 5
                    ' Clicking row 5 twice runs this test both times, but only the first click
                    ' repaints the old cell.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数5TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Cursor row 5 is used by any later ライン整備 click until another row is selected.
                    CursorX = 2
                    CursorY = 5
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 6 selection handler, using index 6 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数6TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数6TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Field 0 of row 6 must be below 255 for the row to count as running.
            If 航空機整備バッファライン(0, 6) < 255 Then
                ' Row 6 is blocked at or above AircraftLineMaxInputCount.
                If 航空機整備バッファライン(1, 6) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 6
                    ' A move from any other row of column 2 differs only in Y, which is enough to
                    ' restore the old cell.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数6TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 6 becomes current before 航空機整備要整備機処理 runs.
                    CursorX = 2
                    CursorY = 6
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 7 selection handler, using index 7 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数7TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数7TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Inactive row 7 shows the not-running message and skips selection.
            If 航空機整備バッファライン(0, 7) < 255 Then
                ' Example: if field 1 of row 7 is 12 and the limit is 12, the line-full message
                ' appears.
                If 航空機整備バッファライン(1, 7) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 7
                    ' Repaint is skipped when (2,7) is already the cursor position.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数7TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' CursorY 7 directs the next phase dialog to buffer row 7.
                    CursorX = 2
                    CursorY = 7
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 8 selection handler, using index 8 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数8TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数8TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Row 8's activity check uses the same threshold as every other row handler in this
            ' file: 255.
            If 航空機整備バッファライン(0, 8) < 255 Then
                ' A full row 8 keeps the previous highlight and cursor.
                If 航空機整備バッファライン(1, 8) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 8
                    ' The restore runs only for a real move of the cursor.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数8TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 8 is now the current row.
                    CursorX = 2
                    CursorY = 8
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 9 selection handler, using index 9 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数9TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数9TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Buffer field 0 at index 9 decides whether row 9 is running.
            If 航空機整備バッファライン(0, 9) < 255 Then
                ' The limit test uses >=, so equality already counts as full.
                If 航空機整備バッファライン(1, 9) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 9
                    ' Example: from (2,8) to (2,9), cell (2,8) gets its stored colour back first.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数9TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' CursorY 9 is what the phase handlers will edit next.
                    CursorX = 2
                    CursorY = 9
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 10 selection handler, using index 10 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数10TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数10TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Row 10 must have field 0 below 255.
            If 航空機整備バッファライン(0, 10) < 255 Then
                ' Row 10 must have field 1 below AircraftLineMaxInputCount.
                If 航空機整備バッファライン(1, 10) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 10
                    ' When this row is clicked again, the condition is false and the highlight is
                    ' left in place.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数10TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 10 becomes current.
                    CursorX = 2
                    CursorY = 10
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 11 selection handler, using index 11 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数11TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数11TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Inactive row 11 is reported and not selected.
            If 航空機整備バッファライン(0, 11) < 255 Then
                ' Full row 11 is reported and not selected.
                If 航空機整備バッファライン(1, 11) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 11
                    ' The old cell is found from CursorX/CursorY, not from the sender.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数11TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 11 becomes current.
                    CursorX = 2
                    CursorY = 11
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 12 selection handler, using index 12 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数12TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数12TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The activity check for row 12.
            If 航空機整備バッファライン(0, 12) < 255 Then
                ' The limit check for row 12; raising field 1 to the limit blocks further
                ' selection of this row.
                If 航空機整備バッファライン(1, 12) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 12
                    ' Example: from (2,3), the Y values 3 and 12 differ, so (2,3) is restored.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数12TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 12 becomes current.
                    CursorX = 2
                    CursorY = 12
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 13 selection handler, using index 13 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数13TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数13TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' Field 0 of row 13 at 255 or more ends the click with the not-running message.
            If 航空機整備バッファライン(0, 13) < 255 Then
                ' Field 1 of row 13 at the limit ends the click with the line-full message.
                If 航空機整備バッファライン(1, 13) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 13
                    ' No repaint when row 13 is already selected.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数13TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 13 becomes current.
                    CursorX = 2
                    CursorY = 13
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 14 selection handler, using index 14 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数14TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数14TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The activity check for row 14.
            If 航空機整備バッファライン(0, 14) < 255 Then
                ' The limit check for row 14.
                If 航空機整備バッファライン(1, 14) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 14
                    ' The restore is needed because only one cell in the column should show
                    ' GreenYellow at a time.
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数14TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 14 becomes current.
                    CursorX = 2
                    CursorY = 14
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Row 15 selection handler, the last of the sixteen, using index 15 throughout.
    ''' </summary>
    Private Sub 航空機整備要整備機数15TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備要整備機数15TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
            ' The activity check for row 15.
            If 航空機整備バッファライン(0, 15) < 255 Then
                ' The limit check for row 15.
                If 航空機整備バッファライン(1, 15) >= AircraftLineMaxInputCount Then
                    航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"
                Else
                    Dim セルのX座標替 As Integer = 2
                    Dim セルのY座標替 As Integer = 15
                    ' The same move test as the other rows, with target (2,15).
                    If セルのX座標替 <> CursorX OrElse セルのY座標替 <> CursorY Then
                        If 選択航空機ライン入力フラッグ <> 0 Then
                            Dim セルのX座標 As Integer = CursorX
                            Dim セルのY座標 As Integer = CursorY
                            TextBox１ラインバックカラー表示(セルのX座標, セルのY座標, 選択TextBoxラインカラーbox(セルのX座標, セルのY座標))
                        End If
                    End If
                    航空機整備要整備機数15TextBox.BackColor = System.Drawing.Color.GreenYellow
                    ' Row 15 becomes current for the phase dialogs.
                    CursorX = 2
                    CursorY = 15
                    選択航空機ライン入力フラッグ = 1
                    航空機整備要整備機処理()
                End If
            Else
                航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
            End If
        Else
            航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
        End If

    End Sub

    ''' <summary>
    ''' Phase column 0 input for the row in CursorY; the entered count is kept in buffer field 2.
    ''' When the computed maximum is 0 or less, no dialog opens and the line-full message is shown.
    ''' </summary>
    Private Sub 航空機整備ライン整備0TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備0TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        Dim 航空機整備１ラインＭＡＸ As Integer
        ' The phase column passed to the maximum calculation; the three phase handlers pass 0, 1
        ' and 2.
        Dim 選択回路数字 As Integer = 0
        航空機整備１ラインＭＡＸ = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(CursorY, 選択回路数字)
        ' A maximum of 0 or less means nothing more fits, so the dialog is never opened with an
        ' empty range.
        If 航空機整備１ラインＭＡＸ > 0 Then

            選択フェイズライン入力フラッグ = 1
            ' The value before editing is saved here because the comparison after OK needs it.
            Dim 入力以前の航空機数 As Integer = 航空機整備バッファライン(2, CursorY)
            Dim フォーム As New 数値入力フォームver003
            フォーム.Opener = Me
            ' The same FormNumber value is kept on this form and passed to the dialog.
            FormNumber = 4
            フォーム.FormNumber = FormNumber
            フォーム.ＭＡＸ入力数字 = 航空機整備１ラインＭＡＸ
            フォーム.入力以前の数値 = 航空機整備バッファライン(2, CursorY)
            フォーム.泊地無限フラッグ = 4
            ' ShowDialog does not dispose the dialog on close, so Dispose below runs on every path
            ' through this block, whether OK, unchanged or cancelled.
            If フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                'OKボタンがクリックされたとき
                If 入力数字 <> 入力以前の航空機数 Then
                    ' Only a decrease gives aircraft back: with 5 before and 3 entered, the
                    ' difference 2 is added to field 1 and shown in display column 0. An increase
                    ' from 3 to 5 leaves field 1 unchanged here.
                    If 入力以前の航空機数 > 入力数字 Then
                        Dim 入力した航空機数の差 As Integer = 入力以前の航空機数 - 入力数字
                        航空機整備バッファライン(1, CursorY) += 入力した航空機数の差
                        TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)
                    End If

                    航空機整備ライン整備0TextBox.BackColor = System.Drawing.Color.Red
                    ' TextBoxバックカラー1 is set to red along with the box itself.
                    TextBoxバックカラー1 = System.Drawing.Color.Red

                    航空機整備ライン整備0TextBox.Text = 入力数字
                    航空機整備バッファライン(2, CursorY) = 入力数字
                    ' The buffer is updated before the total is computed and shown in display
                    ' column 1, so a total built from the buffer includes the new entry.
                    TextBox１ライン数値表示(CursorY, 航空機整備ライン要整備機数合計計算(CursorY), 1)
                    航空機整備バッファライン(10, CursorY) = 1

                    選択フェイズBoxラインカラーbox(0) = 3

                    選択フェイズライン入力フラッグ = 0

                Else

                    ' For an unchanged OK, the colour goes back to white if state box 0 holds 2,
                    ' and to red otherwise; a successful change sets that state to 3, so later
                    ' unchanged entries leave it red.
                    If 選択フェイズBoxラインカラーbox(0) = 2 Then
                        航空機整備ライン整備0TextBox.BackColor = System.Drawing.Color.White
                    Else
                        航空機整備ライン整備0TextBox.BackColor = System.Drawing.Color.Red

                    End If

                    選択フェイズライン入力フラッグ = 0

                End If

            Else
                ' Cancel restores the colour the same way, and the buffer and the text stay as
                ' they were.
                If 選択フェイズBoxラインカラーbox(0) = 2 Then
                    航空機整備ライン整備0TextBox.BackColor = System.Drawing.Color.White
                Else
                    航空機整備ライン整備0TextBox.BackColor = System.Drawing.Color.Red

                End If

                選択フェイズライン入力フラッグ = 0

            End If
            フォーム.Dispose()

        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"

        End If

    End Sub


    ''' <summary>
    ''' Phase column 1 input; the steps match column 0, but the value is kept in buffer field 3 and
    ''' state box index 1 is used.
    ''' </summary>
    Private Sub 航空機整備ライン整備1TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備1TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        ' Column 1 goes to the maximum calculation, so the limit can differ from the other two
        ' phase cells on the same row.
        Dim 選択回路数字 As Integer = 1
        Dim 航空機整備１ラインＭＡＸ As Integer
        航空機整備１ラインＭＡＸ = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(CursorY, 選択回路数字)
        If 航空機整備１ラインＭＡＸ > 0 Then

            選択フェイズライン入力フラッグ = 1

            ' The previous value comes from field 3, the field this handler writes back.
            Dim 入力以前の航空機数 As Integer = 航空機整備バッファライン(3, CursorY)
            Dim フォーム As New 数値入力フォームver003
            フォーム.Opener = Me
            FormNumber = 4
            フォーム.FormNumber = FormNumber
            フォーム.ＭＡＸ入力数字 = 航空機整備１ラインＭＡＸ
            フォーム.入力以前の数値 = 航空機整備バッファライン(3, CursorY)

            フォーム.泊地無限フラッグ = 4
            ' Only an OK result with a different number changes the buffer.
            If フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                'OKボタンがクリックされたとき
                If 入力数字 <> 入力以前の航空機数 Then
                    ' Example: lowering 4 to 1 adds 3 to field 1 of the row; raising 1 to 4 adds
                    ' nothing there.
                    If 入力以前の航空機数 > 入力数字 Then
                        Dim 入力した航空機数の差 As Integer = 入力以前の航空機数 - 入力数字
                        航空機整備バッファライン(1, CursorY) += 入力した航空機数の差
                        ' Display column 0 is refreshed from field 1 right after it grows.
                        TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)
                    End If

                    航空機整備ライン整備1TextBox.BackColor = System.Drawing.Color.Red
                    ' TextBoxバックカラー1 is set to red here too.
                    TextBoxバックカラー1 = System.Drawing.Color.Red

                    航空機整備ライン整備1TextBox.Text = 入力数字
                    航空機整備バッファライン(3, CursorY) = 入力数字
                    ' The total for display column 1 is computed after field 3 holds the new
                    ' number.
                    TextBox１ライン数値表示(CursorY, 航空機整備ライン要整備機数合計計算(CursorY), 1)
                    航空機整備バッファライン(10, CursorY) = 1

                    選択フェイズBoxラインカラーbox(1) = 3

                    選択フェイズライン入力フラッグ = 0

                Else

                    ' For an unchanged OK, white is shown only while state box 1 is 2.
                    If 選択フェイズBoxラインカラーbox(1) = 2 Then
                        航空機整備ライン整備1TextBox.BackColor = System.Drawing.Color.White
                    Else
                        航空機整備ライン整備1TextBox.BackColor = System.Drawing.Color.Red

                    End If

                    選択フェイズライン入力フラッグ = 0

                End If

            Else
                ' Cancel uses the same white-or-red rule and clears the input flag.
                If 選択フェイズBoxラインカラーbox(1) = 2 Then
                    航空機整備ライン整備1TextBox.BackColor = System.Drawing.Color.White
                Else
                    航空機整備ライン整備1TextBox.BackColor = System.Drawing.Color.Red

                End If

                選択フェイズライン入力フラッグ = 0

            End If
            フォーム.Dispose()

        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"

        End If

    End Sub

    ''' <summary>
    ''' Phase column 2 input, kept in buffer field 4 with state box index 2.
    ''' </summary>
    Private Sub 航空機整備ライン整備2TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備ライン整備2TextBox.MouseClick
        航空機整備メッセージTextBox.Text = ""
        ' Column 2 goes to the maximum calculation for this cell.
        Dim 選択回路数字 As Integer = 2
        Dim 航空機整備１ラインＭＡＸ As Integer
        航空機整備１ラインＭＡＸ = 航空機整備ライン要整備機数ＭＡＸ入力数字計算(CursorY, 選択回路数字)
        ' When column 2 has no room on this row, the line-full message replaces the dialog.
        If 航空機整備１ラインＭＡＸ > 0 Then

            選択フェイズライン入力フラッグ = 1
            ' The previous value comes from field 4 before the dialog can change anything.
            Dim 入力以前の航空機数 As Integer = 航空機整備バッファライン(4, CursorY)
            ' A new dialog is created for each click and disposed before the handler returns.
            Dim フォーム As New 数値入力フォームver003
            フォーム.Opener = Me
            ' FormNumber is set here and copied to the dialog in the same way as the other phase
            ' handlers.
            FormNumber = 4
            フォーム.FormNumber = FormNumber
            フォーム.ＭＡＸ入力数字 = 航空機整備１ラインＭＡＸ
            フォーム.入力以前の数値 = 航空機整備バッファライン(4, CursorY)
            フォーム.泊地無限フラッグ = 4
            ' Entering the same number, for example 6 over 6, falls to the unchanged branch and
            ' writes nothing.
            If フォーム.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                'OKボタンがクリックされたとき
                If 入力数字 <> 入力以前の航空機数 Then
                    ' Example: 6 lowered to 2 returns 4 to field 1 of the row.
                    If 入力以前の航空機数 > 入力数字 Then
                        Dim 入力した航空機数の差 As Integer = 入力以前の航空機数 - 入力数字
                        航空機整備バッファライン(1, CursorY) += 入力した航空機数の差
                        ' Field 1 is shown again so display column 0 matches the raised value.
                        TextBox１ライン数値表示(CursorY, 航空機整備バッファライン(1, CursorY), 0)
                    End If

                    航空機整備ライン整備2TextBox.BackColor = System.Drawing.Color.Red
                    ' TextBoxバックカラー1 follows the red colour of the edited box.
                    TextBoxバックカラー1 = System.Drawing.Color.Red

                    航空機整備ライン整備2TextBox.Text = 入力数字
                    航空機整備バッファライン(4, CursorY) = 入力数字
                    ' The row total is recalculated after field 4 is written and shown in display
                    ' column 1.
                    TextBox１ライン数値表示(CursorY, 航空機整備ライン要整備機数合計計算(CursorY), 1)
                    航空機整備バッファライン(10, CursorY) = 1

                    選択フェイズBoxラインカラーbox(2) = 3

                    選択フェイズライン入力フラッグ = 0

                Else

                    ' State box 2 at value 2 restores white; any other value keeps red.
                    If 選択フェイズBoxラインカラーbox(2) = 2 Then
                        航空機整備ライン整備2TextBox.BackColor = System.Drawing.Color.White
                    Else
                        航空機整備ライン整備2TextBox.BackColor = System.Drawing.Color.Red

                    End If

                    選択フェイズライン入力フラッグ = 0

                End If

            Else
                ' On cancel, the colour rule repeats and the phase input flag goes back to 0
                ' before the dialog is disposed.
                If 選択フェイズBoxラインカラーbox(2) = 2 Then
                    航空機整備ライン整備2TextBox.BackColor = System.Drawing.Color.White
                Else
                    航空機整備ライン整備2TextBox.BackColor = System.Drawing.Color.Red

                End If

                選択フェイズライン入力フラッグ = 0

            End If
            フォーム.Dispose()

        Else
            航空機整備メッセージTextBox.Text = "ラインが満杯で入力できません"

        End If

    End Sub

End Class
