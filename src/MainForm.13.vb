Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class MainForm
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Opens the number dialog for row 1, column 1 of 科学技術開発データ入力値. The difference box always shows
    ''' column 0 minus column 1. For example, 120 in column 0 and 95 entered here gives 25.
    ''' </summary>
    Private Sub アメリカＶＴヒューズTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アメリカＶＴヒューズTextBox.MouseClick
        Dim 入力前データ As Integer

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(1, 1)
        入力前データ = 入力数字
        ' 入力数字 is loaded with the current value before the dialog opens, and the new value is read
        ' back from that same field after OK. 入力前データ keeps the old value so the two can be
        ' compared.
        Dim インスタンス As New 数値入力フォームver003()
        インスタンス.Opener = Me
        FormNumber = 2
        インスタンス.FormNumber = FormNumber
        インスタンス.ＭＡＸ入力数字 = 9999
        インスタンス.入力以前の数値 = 入力数字
        インスタンス.泊地無限フラッグ = 0
        ' The 9999 cap keeps a level within the two bytes it gets in 科学技術開発データ変更.
        If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            ' An unchanged value leaves the color, the array and 科学技術開発表示数値変更フラッグ as they were.
            ' Without that flag set, the confirm and cancel buttons do nothing.
            If 入力数字 = 入力前データ Then
            Else
                アメリカＶＴヒューズTextBox.BackColor = Color.Red
                アメリカＶＴヒューズTextBox.Text = 入力数字
                科学技術開発データ入力値(1, 1) = 入力数字
                技術差ＶＴヒューズTextBox.Text = 科学技術開発データ入力値(1, 0) - 科学技術開発データ入力値(1, 1)
                技術差ＶＴヒューズTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1

            End If
        End If
        インスタンス.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as the VT-fuse handler, for row 2, column 1 and its difference box.
    ''' </summary>
    Private Sub アメリカレーダーTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アメリカレーダーTextBox.MouseClick
        Dim 入力前データ As Integer

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(2, 1)
        入力前データ = 入力数字
        Dim インスタンス As New 数値入力フォームver003()
        インスタンス.Opener = Me
        FormNumber = 2
        インスタンス.FormNumber = FormNumber
        インスタンス.ＭＡＸ入力数字 = 9999
        インスタンス.入力以前の数値 = 入力数字
        インスタンス.泊地無限フラッグ = 0
        If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If 入力数字 = 入力前データ Then
            Else
                アメリカレーダーTextBox.BackColor = Color.Red
                アメリカレーダーTextBox.Text = 入力数字
                科学技術開発データ入力値(2, 1) = 入力数字
                技術差レーダーTextBox.Text = 科学技術開発データ入力値(2, 0) - 科学技術開発データ入力値(2, 1)
                技術差レーダーTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1

            End If
        End If
        インスタンス.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as the VT-fuse handler, for row 3, column 1.
    ''' </summary>
    Private Sub アメリカ液化石炭TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アメリカ液化石炭TextBox.MouseClick
        Dim 入力前データ As Integer

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(3, 1)
        入力前データ = 入力数字
        Dim インスタンス As New 数値入力フォームver003()
        インスタンス.Opener = Me
        FormNumber = 2
        インスタンス.FormNumber = FormNumber
        インスタンス.ＭＡＸ入力数字 = 9999
        インスタンス.入力以前の数値 = 入力数字
        インスタンス.泊地無限フラッグ = 0
        If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If 入力数字 = 入力前データ Then
            Else
                アメリカ液化石炭TextBox.BackColor = Color.Red
                アメリカ液化石炭TextBox.Text = 入力数字
                科学技術開発データ入力値(3, 1) = 入力数字
                技術差液化石炭TextBox.Text = 科学技術開発データ入力値(3, 0) - 科学技術開発データ入力値(3, 1)
                技術差液化石炭TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1

            End If
        End If
        インスタンス.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as the VT-fuse handler, for row 4, column 1.
    ''' </summary>
    Private Sub アメリカシュノーケルTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アメリカシュノーケルTextBox.MouseClick
        Dim 入力前データ As Integer

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(4, 1)
        入力前データ = 入力数字
        Dim インスタンス As New 数値入力フォームver003()
        インスタンス.Opener = Me
        FormNumber = 2
        インスタンス.FormNumber = FormNumber
        インスタンス.ＭＡＸ入力数字 = 9999
        インスタンス.入力以前の数値 = 入力数字
        インスタンス.泊地無限フラッグ = 0
        If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If 入力数字 = 入力前データ Then
            Else
                アメリカシュノーケルTextBox.BackColor = Color.Red
                アメリカシュノーケルTextBox.Text = 入力数字
                科学技術開発データ入力値(4, 1) = 入力数字
                技術差シュノーケルTextBox.Text = 科学技術開発データ入力値(4, 0) - 科学技術開発データ入力値(4, 1)
                技術差シュノーケルTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1

            End If
        End If
        インスタンス.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as the VT-fuse handler, for row 5, column 1.
    ''' </summary>
    Private Sub アメリカソナーTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アメリカソナーTextBox.MouseClick
        Dim 入力前データ As Integer

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(5, 1)
        入力前データ = 入力数字
        Dim インスタンス As New 数値入力フォームver003()
        インスタンス.Opener = Me
        FormNumber = 2
        インスタンス.FormNumber = FormNumber
        インスタンス.ＭＡＸ入力数字 = 9999
        インスタンス.入力以前の数値 = 入力数字
        インスタンス.泊地無限フラッグ = 0
        If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If 入力数字 = 入力前データ Then
            Else
                アメリカソナーTextBox.BackColor = Color.Red
                アメリカソナーTextBox.Text = 入力数字
                科学技術開発データ入力値(5, 1) = 入力数字
                技術差ソナーTextBox.Text = 科学技術開発データ入力値(5, 0) - 科学技術開発データ入力値(5, 1)
                技術差ソナーTextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        インスタンス.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as the VT-fuse handler, for row 6, column 1.
    ''' </summary>
    Private Sub アメリカ核兵器TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles アメリカ核兵器TextBox.MouseClick
        Dim 入力前データ As Integer

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発データ入力値(6, 1)
        入力前データ = 入力数字
        Dim インスタンス As New 数値入力フォームver003()
        インスタンス.Opener = Me
        FormNumber = 2
        インスタンス.FormNumber = FormNumber
        インスタンス.ＭＡＸ入力数字 = 9999
        インスタンス.入力以前の数値 = 入力数字
        インスタンス.泊地無限フラッグ = 0
        If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If 入力数字 = 入力前データ Then
            Else
                アメリカ核兵器TextBox.BackColor = Color.Red
                アメリカ核兵器TextBox.Text = 入力数字
                科学技術開発データ入力値(6, 1) = 入力数字
                技術差核兵器TextBox.Text = 科学技術開発データ入力値(6, 0) - 科学技術開発データ入力値(6, 1)
                技術差核兵器TextBox.BackColor = Color.Red
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        インスタンス.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the total point pool. The remaining count is recomputed from scratch as the new total
    ''' minus all seven entries of 科学技術開発ポイント. For example, a total of 20 with allocations summing
    ''' to 12 leaves 8.
    ''' </summary>
    Private Sub 設定値TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 設定値TextBox.MouseClick
        Dim 入力前データ As Integer
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""
        入力数字 = 科学技術開発設定ポイント入力値
        入力前データ = 入力数字
        Dim インスタンス As New 数値入力フォームver003()
        インスタンス.Opener = Me
        FormNumber = 2
        インスタンス.FormNumber = FormNumber
        インスタンス.ＭＡＸ入力数字 = 63
        インスタンス.入力以前の数値 = 入力数字
        インスタンス.泊地無限フラッグ = 254
        ' The 63 cap keeps the total within the single byte it is written to in 科学技術開発データ変更.
        If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            If 入力数字 = 入力前データ Then
            Else
                設定値TextBox.BackColor = Color.Red
                設定値TextBox.Text = 入力数字
                科学技術開発設定ポイント入力値 = 入力数字
                ポイント = 入力数字 - (科学技術開発ポイント(0) + 科学技術開発ポイント(1) + 科学技術開発ポイント(2) + 科学技術開発ポイント(3) + 科学技術開発ポイント(4) + 科学技術開発ポイント(5) + 科学技術開発ポイント(6))
                残りポイントTextBox.Text = ポイント
                科学技術開発残りポイント = ポイント
                科学技術開発表示数値変更フラッグ = 1
            End If
        End If
        インスタンス.Dispose()
    End Sub

    ''' <summary>
    ''' Sets the points on slot 0 of 科学技術開発ポイント and moves the difference into or out of
    ''' 科学技術開発残りポイント, so allocations plus remaining keep the same sum.
    ''' </summary>
    Private Sub 磁気魚雷技術ポイントTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 磁気魚雷技術ポイントTextBox.MouseClick
        Dim 入力前データ As Integer
        Dim 最大ポイント As Byte
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""

        ' The dialog opens if points are left or this slot already holds some. A slot with points
        ' can still be lowered when nothing remains.
        If 科学技術開発残りポイント > 0 Or 科学技術開発ポイント(0) <> 0 Then
            最大ポイント = 科学技術開発残りポイント + 科学技術開発ポイント(0)
            ' The most a slot can take is what is left plus what it already holds, capped at 9.
            ' For example, 5 left and 3 held gives 8, while 10 left and 2 held gives 12, which is
            ' cut to 9.
            If 最大ポイント >= 9 Then
                最大ポイント = 9
            End If
            入力数字 = 科学技術開発ポイント(0)
            入力前データ = 入力数字
            Dim インスタンス As New 数値入力フォームver003()
            インスタンス.Opener = Me
            FormNumber = 2
            インスタンス.FormNumber = FormNumber
            インスタンス.ＭＡＸ入力数字 = 最大ポイント
            インスタンス.入力以前の数値 = 入力数字
            インスタンス.泊地無限フラッグ = 0
            If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If 入力数字 = 入力前データ Then
                Else
                    磁気魚雷技術ポイントTextBox.BackColor = Color.Red
                    磁気魚雷技術ポイントTextBox.Text = 入力数字
                    ' Both branches give remaining + old − new. For example, with 5 remaining and
                    ' an old value of 3, lowering to 1 leaves 7 and raising to 6 leaves 2. 入力前データ
                    ' still holds the old slot value here, because 科学技術開発ポイント(0) is only
                    ' overwritten after this step.
                    If 入力数字 < 入力前データ Then
                        ポイント = 入力前データ - 入力数字 + 科学技術開発残りポイント
                    Else
                        ポイント = 科学技術開発残りポイント - (入力数字 - (入力前データ))
                    End If
                    残りポイントTextBox.Text = ポイント
                    科学技術開発残りポイント = ポイント
                    科学技術開発ポイント(0) = 入力数字
                    科学技術開発表示数値変更フラッグ = 1

                End If
            End If
            インスタンス.Dispose()
        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the slot 0 handler, for slot 1.
    ''' </summary>
    Private Sub ＶＴヒューズ技術ポイントTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ＶＴヒューズ技術ポイントTextBox.MouseClick
        Dim 入力前データ As Integer
        Dim 最大ポイント As Byte
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""

        If 科学技術開発残りポイント > 0 Or 科学技術開発ポイント(1) <> 0 Then
            最大ポイント = 科学技術開発残りポイント + 科学技術開発ポイント(1)
            If 最大ポイント >= 9 Then
                最大ポイント = 9
            End If
            入力数字 = 科学技術開発ポイント(1)
            入力前データ = 入力数字
            Dim インスタンス As New 数値入力フォームver003()
            インスタンス.Opener = Me
            FormNumber = 2
            インスタンス.FormNumber = FormNumber
            インスタンス.ＭＡＸ入力数字 = 最大ポイント
            インスタンス.入力以前の数値 = 入力数字
            インスタンス.泊地無限フラッグ = 0
            If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If 入力数字 = 入力前データ Then
                Else
                    ＶＴヒューズ技術ポイントTextBox.BackColor = Color.Red
                    ＶＴヒューズ技術ポイントTextBox.Text = 入力数字
                    If 入力数字 < 入力前データ Then
                        ポイント = 入力前データ - 入力数字 + 科学技術開発残りポイント
                    Else
                        ポイント = 科学技術開発残りポイント - (入力数字 - (入力前データ))
                    End If
                    残りポイントTextBox.Text = ポイント
                    科学技術開発残りポイント = ポイント
                    科学技術開発ポイント(1) = 入力数字
                    科学技術開発表示数値変更フラッグ = 1

                End If
            End If
            インスタンス.Dispose()
        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the slot 0 handler, for slot 2.
    ''' </summary>
    Private Sub レーダー技術ポイントTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles レーダー技術ポイントTextBox.MouseClick
        Dim 入力前データ As Integer
        Dim 最大ポイント As Byte
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""

        If 科学技術開発残りポイント > 0 Or 科学技術開発ポイント(2) <> 0 Then
            最大ポイント = 科学技術開発残りポイント + 科学技術開発ポイント(2)
            If 最大ポイント >= 9 Then
                最大ポイント = 9
            End If
            入力数字 = 科学技術開発ポイント(2)
            入力前データ = 入力数字
            Dim インスタンス As New 数値入力フォームver003()
            インスタンス.Opener = Me
            FormNumber = 2
            インスタンス.FormNumber = FormNumber
            インスタンス.ＭＡＸ入力数字 = 最大ポイント
            インスタンス.入力以前の数値 = 入力数字
            インスタンス.泊地無限フラッグ = 0
            If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If 入力数字 = 入力前データ Then
                Else
                    レーダー技術ポイントTextBox.BackColor = Color.Red
                    レーダー技術ポイントTextBox.Text = 入力数字
                    If 入力数字 < 入力前データ Then
                        ポイント = 入力前データ - 入力数字 + 科学技術開発残りポイント
                    Else
                        ポイント = 科学技術開発残りポイント - (入力数字 - (入力前データ))
                    End If
                    残りポイントTextBox.Text = ポイント
                    科学技術開発残りポイント = ポイント
                    科学技術開発ポイント(2) = 入力数字
                    科学技術開発表示数値変更フラッグ = 1

                End If
            End If
            インスタンス.Dispose()
        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the slot 0 handler, for slot 3.
    ''' </summary>
    Private Sub 液化石炭技術ポイントTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 液化石炭技術ポイントTextBox.MouseClick
        Dim 入力前データ As Integer
        Dim 最大ポイント As Byte
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""

        If 科学技術開発残りポイント > 0 Or 科学技術開発ポイント(3) <> 0 Then
            最大ポイント = 科学技術開発残りポイント + 科学技術開発ポイント(3)
            If 最大ポイント >= 9 Then
                最大ポイント = 9
            End If
            入力数字 = 科学技術開発ポイント(3)
            入力前データ = 入力数字
            Dim インスタンス As New 数値入力フォームver003()
            インスタンス.Opener = Me
            FormNumber = 2
            インスタンス.FormNumber = FormNumber
            インスタンス.ＭＡＸ入力数字 = 最大ポイント
            インスタンス.入力以前の数値 = 入力数字
            インスタンス.泊地無限フラッグ = 0
            If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If 入力数字 = 入力前データ Then
                Else
                    液化石炭技術ポイントTextBox.BackColor = Color.Red
                    液化石炭技術ポイントTextBox.Text = 入力数字
                    If 入力数字 < 入力前データ Then
                        ポイント = 入力前データ - 入力数字 + 科学技術開発残りポイント
                    Else
                        ポイント = 科学技術開発残りポイント - (入力数字 - (入力前データ))
                    End If
                    残りポイントTextBox.Text = ポイント
                    科学技術開発残りポイント = ポイント
                    科学技術開発ポイント(3) = 入力数字
                    科学技術開発表示数値変更フラッグ = 1
                End If
            End If
            インスタンス.Dispose()
        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the slot 0 handler, for slot 4.
    ''' </summary>
    Private Sub シュノーケル技術ポイントTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles シュノーケル技術ポイントTextBox.MouseClick
        Dim 入力前データ As Integer
        Dim 最大ポイント As Byte
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""

        If 科学技術開発残りポイント > 0 Or 科学技術開発ポイント(4) <> 0 Then
            最大ポイント = 科学技術開発残りポイント + 科学技術開発ポイント(4)
            If 最大ポイント >= 9 Then
                最大ポイント = 9
            End If
            入力数字 = 科学技術開発ポイント(4)
            入力前データ = 入力数字
            Dim インスタンス As New 数値入力フォームver003()
            インスタンス.Opener = Me
            FormNumber = 2
            インスタンス.FormNumber = FormNumber
            インスタンス.ＭＡＸ入力数字 = 最大ポイント
            インスタンス.入力以前の数値 = 入力数字
            インスタンス.泊地無限フラッグ = 0
            If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If 入力数字 = 入力前データ Then
                Else
                    シュノーケル技術ポイントTextBox.BackColor = Color.Red
                    シュノーケル技術ポイントTextBox.Text = 入力数字
                    If 入力数字 < 入力前データ Then
                        ポイント = 入力前データ - 入力数字 + 科学技術開発残りポイント
                    Else
                        ポイント = 科学技術開発残りポイント - (入力数字 - (入力前データ))
                    End If
                    残りポイントTextBox.Text = ポイント
                    科学技術開発残りポイント = ポイント
                    科学技術開発ポイント(4) = 入力数字
                    科学技術開発表示数値変更フラッグ = 1
                End If
            End If
            インスタンス.Dispose()
        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the slot 0 handler, for slot 5.
    ''' </summary>
    Private Sub ソナー技術ポイントTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ソナー技術ポイントTextBox.MouseClick
        Dim 入力前データ As Integer
        Dim 最大ポイント As Byte
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""

        If 科学技術開発残りポイント > 0 Or 科学技術開発ポイント(5) <> 0 Then
            最大ポイント = 科学技術開発残りポイント + 科学技術開発ポイント(5)
            If 最大ポイント >= 9 Then
                最大ポイント = 9
            End If
            入力数字 = 科学技術開発ポイント(5)
            入力前データ = 入力数字
            Dim インスタンス As New 数値入力フォームver003()
            インスタンス.Opener = Me
            FormNumber = 2
            インスタンス.FormNumber = FormNumber
            インスタンス.ＭＡＸ入力数字 = 最大ポイント
            インスタンス.入力以前の数値 = 入力数字
            インスタンス.泊地無限フラッグ = 0
            If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If 入力数字 = 入力前データ Then
                Else
                    ソナー技術ポイントTextBox.BackColor = Color.Red
                    ソナー技術ポイントTextBox.Text = 入力数字
                    If 入力数字 < 入力前データ Then
                        ポイント = 入力前データ - 入力数字 + 科学技術開発残りポイント
                    Else
                        ポイント = 科学技術開発残りポイント - (入力数字 - (入力前データ))
                    End If
                    残りポイントTextBox.Text = ポイント
                    科学技術開発残りポイント = ポイント
                    科学技術開発ポイント(5) = 入力数字
                    科学技術開発表示数値変更フラッグ = 1

                End If
            End If
            インスタンス.Dispose()
        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the slot 0 handler, for slot 6.
    ''' </summary>
    Private Sub 核兵器技術ポイントTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 核兵器技術ポイントTextBox.MouseClick
        Dim 入力前データ As Integer
        Dim 最大ポイント As Byte
        Dim ポイント As Integer

        科学技術開発メッセージTextBox.Text = ""

        If 科学技術開発残りポイント > 0 Or 科学技術開発ポイント(6) <> 0 Then
            最大ポイント = 科学技術開発残りポイント + 科学技術開発ポイント(6)
            If 最大ポイント >= 9 Then
                最大ポイント = 9
            End If
            入力数字 = 科学技術開発ポイント(6)
            入力前データ = 入力数字
            Dim インスタンス As New 数値入力フォームver003()
            インスタンス.Opener = Me
            FormNumber = 2
            インスタンス.FormNumber = FormNumber
            インスタンス.ＭＡＸ入力数字 = 最大ポイント
            インスタンス.入力以前の数値 = 入力数字
            インスタンス.泊地無限フラッグ = 0
            If インスタンス.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
                If 入力数字 = 入力前データ Then
                Else
                    核兵器技術ポイントTextBox.BackColor = Color.Red
                    核兵器技術ポイントTextBox.Text = 入力数字
                    If 入力数字 < 入力前データ Then
                        ポイント = 入力前データ - 入力数字 + 科学技術開発残りポイント
                    Else
                        ポイント = 科学技術開発残りポイント - (入力数字 - (入力前データ))
                    End If
                    残りポイントTextBox.Text = ポイント
                    科学技術開発残りポイント = ポイント
                    科学技術開発ポイント(6) = 入力数字
                    科学技術開発表示数値変更フラッグ = 1

                End If
            End If
            インスタンス.Dispose()
        Else
            科学技術開発メッセージTextBox.Text = "割り振る技術ポイントがありません"
        End If
    End Sub

    ''' <summary>
    ''' Copies the edited values into SaveData. It only writes the buffer; nothing is saved to disk
    ''' here.
    ''' </summary>
    Private Sub 科学技術開発データ変更()
        Dim 番地 As Integer
        Dim 国 As Integer
        Dim シナリオ As Byte
        Dim データ As Byte

        番地 = 科学技術開発基準アドレス
        ' Writes 14 two-byte entries, 28 bytes in all, starting at 科学技術開発基準アドレス. All seven rows of
        ' column 0 come first, then the seven rows of column 1. The outer loop runs over the
        ' column and the inner loop over the row, so swapping the loops would interleave the two
        ' columns in the buffer.
        For 国 = 0 To 1 Step 1
            For シナリオ = 0 To 6 Step 1
                リトルエンディアン化(科学技術開発データ入力値(シナリオ, 国))
                ' リトルエンディアン化 leaves its result in the shared fields バイト１ and バイト２. They must be
                ' copied out right after each call. バイト１ goes to the lower address.
                SaveData(番地) = バイト１
                SaveData(番地 + 1) = バイト２
                番地 = 番地 + 2
            Next
        Next

        番地 = 科学技術開発ポイントアドレス
        ' Seven single bytes, one per slot in slot order, start at 科学技術開発ポイントアドレス. Each slot holds
        ' at most 9, so each fits in a byte.
        For 国 = 0 To 6 Step 1
            データ = 科学技術開発ポイント(国)
            SaveData(番地) = データ
            番地 = 番地 + 1
        Next

        データ = 科学技術開発設定ポイント入力値
        ' The byte stored here is 科学技術開発設定ポイント入力値, the total. 科学技術開発残りポイント itself is not written
        ' by this method.
        SaveData(科学技術開発残りポイントアドレス) = データ

    End Sub

    ''' <summary>
    ''' Runs the same reset calls as the confirm button but skips 科学技術開発データ変更, so SaveData is left
    ''' untouched. The message box is cleared either way.
    ''' </summary>
    Private Sub 科学技術開発キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 科学技術開発キャンセルButton.Click
        If 科学技術開発表示数値変更フラッグ = 1 Then
            科学技術開発表示数値変更フラッグ = 0
            科学技術開発表示データクリア()
            科学技術開発表示クリアホワイト()
            科学技術開発データ及び入力値クリア()
            科学技術開発データ表示()
            科学技術開発メッセージTextBox.Text = ""
        Else
            科学技術開発メッセージTextBox.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' When no field has changed, the button does nothing, and the message box is not cleared
    ''' either. SaveData is written first, while the arrays still hold the edited values, and the
    ''' reset calls follow. The flag is cleared only after both.
    ''' </summary>
    Private Sub 科学技術開発決定Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 科学技術開発決定Button.Click
        If 科学技術開発表示数値変更フラッグ = 1 Then
            科学技術開発データ変更()
            科学技術開発表示データクリア()
            科学技術開発表示クリアホワイト()
            科学技術開発データ及び入力値クリア()
            科学技術開発データ表示()
            科学技術開発表示数値変更フラッグ = 0
            科学技術開発メッセージTextBox.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Every hover handler saves the box's current color into the single shared field
    ''' TextBoxバックカラー1 before painting it green-yellow. That field only ever holds the color of the
    ''' box entered most recently.
    ''' </summary>
    Private Sub 日本磁気魚雷TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本磁気魚雷TextBox.MouseEnter
        TextBoxバックカラー1 = 日本磁気魚雷TextBox.BackColor
        日本磁気魚雷TextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 日本ＶＴヒューズTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本ＶＴヒューズTextBox.MouseEnter
        TextBoxバックカラー1 = 日本ＶＴヒューズTextBox.BackColor
        日本ＶＴヒューズTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 日本レーダーTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本レーダーTextBox.MouseEnter
        TextBoxバックカラー1 = 日本レーダーTextBox.BackColor
        日本レーダーTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 日本液化石炭TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本液化石炭TextBox.MouseEnter
        TextBoxバックカラー1 = 日本液化石炭TextBox.BackColor
        日本液化石炭TextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 日本シュノーケルTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本シュノーケルTextBox.MouseEnter
        TextBoxバックカラー1 = 日本シュノーケルTextBox.BackColor
        日本シュノーケルTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 日本ソナーTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本ソナーTextBox.MouseEnter
        TextBoxバックカラー1 = 日本ソナーTextBox.BackColor
        日本ソナーTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 日本核兵器TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本核兵器TextBox.MouseEnter
        TextBoxバックカラー1 = 日本核兵器TextBox.BackColor
        日本核兵器TextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub アメリカ磁気魚雷TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカ磁気魚雷TextBox.MouseEnter
        TextBoxバックカラー1 = アメリカ磁気魚雷TextBox.BackColor
        アメリカ磁気魚雷TextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub アメリカＶＴヒューズTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカＶＴヒューズTextBox.MouseEnter
        TextBoxバックカラー1 = アメリカＶＴヒューズTextBox.BackColor
        アメリカＶＴヒューズTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub アメリカレーダーTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカレーダーTextBox.MouseEnter
        TextBoxバックカラー1 = アメリカレーダーTextBox.BackColor
        アメリカレーダーTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub アメリカ液化石炭TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカ液化石炭TextBox.MouseEnter
        TextBoxバックカラー1 = アメリカ液化石炭TextBox.BackColor
        アメリカ液化石炭TextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub アメリカシュノーケルTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカシュノーケルTextBox.MouseEnter
        TextBoxバックカラー1 = アメリカシュノーケルTextBox.BackColor
        アメリカシュノーケルTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub アメリカソナーTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカソナーTextBox.MouseEnter
        TextBoxバックカラー1 = アメリカソナーTextBox.BackColor
        アメリカソナーTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub アメリカ核兵器TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles アメリカ核兵器TextBox.MouseEnter
        TextBoxバックカラー1 = アメリカ核兵器TextBox.BackColor
        アメリカ核兵器TextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 設定値TextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 設定値TextBox.MouseEnter
        TextBoxバックカラー1 = 設定値TextBox.BackColor
        設定値TextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 磁気魚雷技術ポイントTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 磁気魚雷技術ポイントTextBox.MouseEnter
        TextBoxバックカラー1 = 磁気魚雷技術ポイントTextBox.BackColor
        磁気魚雷技術ポイントTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub ＶＴヒューズ技術ポイントTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ＶＴヒューズ技術ポイントTextBox.MouseEnter
        TextBoxバックカラー1 = ＶＴヒューズ技術ポイントTextBox.BackColor
        ＶＴヒューズ技術ポイントTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub レーダー技術ポイントTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles レーダー技術ポイントTextBox.MouseEnter
        TextBoxバックカラー1 = レーダー技術ポイントTextBox.BackColor
        レーダー技術ポイントTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 液化石炭技術ポイントTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 液化石炭技術ポイントTextBox.MouseEnter
        TextBoxバックカラー1 = 液化石炭技術ポイントTextBox.BackColor
        液化石炭技術ポイントTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub シュノーケル技術ポイントTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles シュノーケル技術ポイントTextBox.MouseEnter
        TextBoxバックカラー1 = シュノーケル技術ポイントTextBox.BackColor
        シュノーケル技術ポイントTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub ソナー技術ポイントTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ソナー技術ポイントTextBox.MouseEnter
        TextBoxバックカラー1 = ソナー技術ポイントTextBox.BackColor
        ソナー技術ポイントTextBox.BackColor = color.GreenYellow
    End Sub
    Private Sub 核兵器技術ポイントTextBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles 核兵器技術ポイントTextBox.MouseEnter
        TextBoxバックカラー1 = 核兵器技術ポイントTextBox.BackColor
        核兵器技術ポイントTextBox.BackColor = color.GreenYellow
    End Sub


    ''' <summary>
    ''' Puts back the color saved on entry, so a box already marked red for a change turns red again
    ''' rather than staying green-yellow.
    ''' </summary>
    Private Sub 日本磁気魚雷TextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本磁気魚雷TextBox.MouseLeave
        日本磁気魚雷TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 日本ＶＴヒューズTextBox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles 日本ＶＴヒューズTextBox.MouseLeave
        日本ＶＴヒューズTextBox.BackColor = TextBoxバックカラー1
    End Sub

End Class
