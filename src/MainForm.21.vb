' Mouse clicks on a grid of text boxes are turned into a single selected cell. Column 0 holds the
' name boxes for rows 4 to 15 and column 1 holds the count boxes for rows 0 to 15. Every handler
' clears 航空機整備メッセージTextBox and does nothing more than post a message unless 航空機整備根拠地名ComboBox has
' a selection. On a successful click, the cell held in CursorX/CursorY is handed back to
' TextBox１ラインバックカラー表示 with the value 選択TextBoxラインカラーbox gives for it. The clicked box then turns
' GreenYellow and becomes the new CursorX/CursorY. Count cells are also gated by 航空機整備バッファライン and
' end by calling 稼動機数数値入力.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Selects cell (0, 4). The row number in each handler's control name is the y it stores, so
	''' copying a handler for a new row means changing the name, the y literal and the CursorY
	''' literal together.
	''' </summary>
	Private Sub 航空機整備航空機名4TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名4TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		' SelectedIndex is -1 when nothing is chosen in the combo box. In that case CursorX,
		' CursorY, the flag and every BackColor stay as they were, and only the message is shown.
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			' x and y first hold the clicked cell only so it can be compared with the current
			' cursor. Further down they are overwritten with the old cursor, so they do not
			' describe the clicked cell after that point.
			x = 0 : y = 4
			' The test is true when either coordinate differs. Example: the cursor is at (0, 3)
			' and this box is clicked, so 4 <> 3 and the old cell gets repainted. Clicking (0, 4)
			' again while it is already the cursor skips the repaint and only sets GreenYellow
			' again.
			If x <> CursorX Or y <> CursorY Then
				' A zero flag means no click has yet set CursorX/CursorY in this flow, so there is
				' no earlier cell to hand back. In these handlers the flag is only ever set to 1.
				If 選択航空機ライン入力フラッグ <> 0 Then
					' From here x and y name the previously selected cell, which is the one passed
					' to TextBox１ラインバックカラー表示 and used to index 選択TextBoxラインカラーbox.
					x = CursorX
					y = CursorY
					' This call must come before CursorX/CursorY are overwritten below, because
					' its coordinates are read from them. Moving it after the assignment would
					' pass the new cell instead of the old one.
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名4TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 4
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 5). Trace: with the cursor at (0, 4) and the flag at 1, x = 0 and y = 5
	''' differ from the cursor in y. So (0, 4) is passed back, this box turns GreenYellow, and the
	''' cursor becomes (0, 5).
	''' </summary>
	Private Sub 航空機整備航空機名5TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名5TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 5
			' If the cursor is in column 1, for example (1, 5), x = 0 differs from CursorX = 1. So
			' moving across columns within the same row also hands back the old cell.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名5TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 5
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 6) following the same sequence: clear message, check base selection, hand
	''' back the old cell, highlight, move the cursor, set the flag.
	''' </summary>
	Private Sub 航空機整備航空機名6TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名6TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 6
			' Example: cursor (0, 6) with this click gives 0 = 0 and 6 = 6, so the whole block is
			' skipped and no call is made for the same cell.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名6TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 6
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 7). Name cells do not look at 航空機整備バッファライン, so a row that refuses its count
	''' cell can still have its name cell selected.
	''' </summary>
	Private Sub 航空機整備航空機名7TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名7TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 7
			' Comparison against the stored cursor; equal coordinates leave TextBox１ラインバックカラー表示
			' uncalled.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名7TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 7
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 8); identical to the other name-box handlers apart from the row literal.
	''' </summary>
	Private Sub 航空機整備航空機名8TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名8TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 8
			' Example: cursor (1, 3) and click (0, 8), so both coordinates differ and (1, 3) is
			' passed back.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名8TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 8
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 9).
	''' </summary>
	Private Sub 航空機整備航空機名9TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名9TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 9
			If x <> CursorX Or y <> CursorY Then
				' On the first successful click the flag is still zero, so even when the cursor
				' differs nothing is handed back.
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名9TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 9
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 10).
	''' </summary>
	Private Sub 航空機整備航空機名10TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名10TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 10
			' Uses VB's non-short-circuit Or, so both comparisons are always evaluated; they are
			' plain integer compares with no side effects.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名10TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 10
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 11).
	''' </summary>
	Private Sub 航空機整備航空機名11TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名11TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 11
			If x <> CursorX Or y <> CursorY Then
				' Only a nonzero flag leads to the hand-back of the cell at CursorX/CursorY.
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名11TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 11
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 12).
	''' </summary>
	Private Sub 航空機整備航空機名12TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名12TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 12
			' Example: cursor (0, 11) and click (0, 12) gives y 12 <> 11, so (0, 11) is passed
			' back.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名12TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 12
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 13).
	''' </summary>
	Private Sub 航空機整備航空機名13TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名13TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 13
			' Same-cell clicks fall through to re-highlighting only.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名13TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 13
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 14).
	''' </summary>
	Private Sub 航空機整備航空機名14TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名14TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 14
			' Comparison against the cursor left by the last accepted click in either column.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名14TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 14
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects cell (0, 15), the last name row handled here.
	''' </summary>
	Private Sub 航空機整備航空機名15TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備航空機名15TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 0 : y = 15
			' Example: cursor (1, 15) and click (0, 15) gives x 0 <> 1, so (1, 15) is handed back.
			If x <> CursorX Or y <> CursorY Then
				If 選択航空機ライン入力フラッグ <> 0 Then
					x = CursorX
					y = CursorY
					Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
				End If
			End If
			航空機整備航空機名15TextBox.BackColor = System.Drawing.Color.GreenYellow
			'テキストボックスを選択したら
			CursorX = 0 : CursorY = 15
			選択航空機ライン入力フラッグ = 1
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 0). It adds two things to the name-box pattern: a gate on
	''' 航空機整備バッファライン(0, 0) and a trailing call to 稼動機数数値入力.
	''' </summary>
	Private Sub 航空機整備稼動機数0TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数0TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 0
			' Row 0's entry must be below 255 to accept input. Otherwise the message that the row
			' cannot take input is shown. The check sits before the hand-back, so a refused click
			' leaves the previous cell, cursor and flag untouched.
			If 航空機整備バッファライン(0, 0) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					' As in the name handlers, a zero flag means no previous cell exists to hand
					' back.
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						' Hands back the old cell while CursorX/CursorY still hold it.
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数0TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 0
				選択航空機ライン入力フラッグ = 1
				' Runs only after CursorX/CursorY are (1, 0) and the flag is 1, so any use it
				' makes of them sees this cell. It is skipped entirely when the combo box is empty
				' or the row is refused.
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 1), gated by 航空機整備バッファライン(0, 1).
	''' </summary>
	Private Sub 航空機整備稼動機数1TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数1TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 1
			' Example: a value of 254 passes and 255 is refused. Only the first index is fixed at
			' 0; the second is this row.
			If 航空機整備バッファライン(0, 1) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数1TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 1
				選択航空機ライン入力フラッグ = 1
				' Called after the cursor update, matching every count handler.
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 2).
	''' </summary>
	Private Sub 航空機整備稼動機数2TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数2TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 2
			' Values of 255 or more refuse the click without moving the cursor.
			If 航空機整備バッファライン(0, 2) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数2TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 2
				選択航空機ライン入力フラッグ = 1
				' Entry into 稼動機数数値入力 happens on every accepted click, including a repeat click on
				' the current cell.
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 3).
	''' </summary>
	Private Sub 航空機整備稼動機数3TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数3TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 3
			' Gate for row 3; the message box has already been cleared above, so only one message
			' shows.
			If 航空機整備バッファライン(0, 3) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数3TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 3
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 4).
	''' </summary>
	Private Sub 航空機整備稼動機数4TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数4TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 4
			' A refused row keeps whichever cell was selected before.
			If 航空機整備バッファライン(0, 4) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数4TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 4
				選択航空機ライン入力フラッグ = 1
				' Same ordering rule: cursor first, then 稼動機数数値入力.
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 5).
	''' </summary>
	Private Sub 航空機整備稼動機数5TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数5TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 5
			' Example: cursor (0, 5) and this row's value 255, so nothing changes except the
			' refusal message.
			If 航空機整備バッファライン(0, 5) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数5TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 5
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 6).
	''' </summary>
	Private Sub 航空機整備稼動機数6TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数6TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 6
			' Row 6 gate.
			If 航空機整備バッファライン(0, 6) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数6TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 6
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 7).
	''' </summary>
	Private Sub 航空機整備稼動機数7TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数7TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 7
			' Row 7 gate; the buffer row index always equals y.
			If 航空機整備バッファライン(0, 7) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数7TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 7
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 8).
	''' </summary>
	Private Sub 航空機整備稼動機数8TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数8TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 8
			' Row 8 gate.
			If 航空機整備バッファライン(0, 8) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数8TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 8
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 9).
	''' </summary>
	Private Sub 航空機整備稼動機数9TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数9TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 9
			' Row 9 gate.
			If 航空機整備バッファライン(0, 9) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数9TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 9
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 10).
	''' </summary>
	Private Sub 航空機整備稼動機数10TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数10TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 10
			' Row 10 gate.
			If 航空機整備バッファライン(0, 10) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数10TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 10
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 11).
	''' </summary>
	Private Sub 航空機整備稼動機数11TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数11TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 11
			' Row 11 gate.
			If 航空機整備バッファライン(0, 11) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数11TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 11
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 12).
	''' </summary>
	Private Sub 航空機整備稼動機数12TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数12TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 12
			' Row 12 gate.
			If 航空機整備バッファライン(0, 12) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数12TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 12
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 13).
	''' </summary>
	Private Sub 航空機整備稼動機数13TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数13TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 13
			' Row 13 gate.
			If 航空機整備バッファライン(0, 13) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数13TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 13
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 14).
	''' </summary>
	Private Sub 航空機整備稼動機数14TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数14TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 14
			' Row 14 gate.
			If 航空機整備バッファライン(0, 14) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数14TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 14
				選択航空機ライン入力フラッグ = 1
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
	
	''' <summary>
	''' Selects count cell (1, 15), the last row handled here.
	''' </summary>
	Private Sub 航空機整備稼動機数15TextBox_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 航空機整備稼動機数15TextBox.MouseClick
		Dim x As Integer
		Dim y As Integer
		航空機整備メッセージTextBox.Text = ""
		If 航空機整備根拠地名ComboBox.SelectedIndex <> -1 Then
			x = 1 : y = 15
			' Row 15 gate; 航空機整備バッファライン must allow index (0, 15).
			If 航空機整備バッファライン(0, 15) < 255 Then
				If x <> CursorX Or y <> CursorY Then
					If 選択航空機ライン入力フラッグ <> 0 Then
						x = CursorX
						y = CursorY
						Call TextBox１ラインバックカラー表示(x, y, 選択TextBoxラインカラーbox(x, y))
					End If
				End If
				航空機整備稼動機数15TextBox.BackColor = System.Drawing.Color.GreenYellow
				'テキストボックスを選択したら
				CursorX = 1 : CursorY = 15
				選択航空機ライン入力フラッグ = 1
				' Final step, run with the cursor at (1, 15).
				Call 稼動機数数値入力()
			Else
				航空機整備メッセージTextBox.Text = "未稼働ラインで入力できません"
			End If
		Else
			航空機整備メッセージTextBox.Text = "根拠地を選んでいません"
		End If
	End Sub
End Class
