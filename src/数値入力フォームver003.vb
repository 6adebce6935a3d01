''' <summary>
''' A modal picker for a whole number from 0 up to ＭＡＸ入力数字, entered by digit keys, per-place up and
''' down buttons, a MAX button or a trackbar, all of which update the single running value 合計数字 and
''' mirror it into the text box and trackbar. The caller must set FormNumber, 泊地無限フラッグ, ＭＡＸ入力数字,
''' 入力以前の数値 and 他に伝えたい文字1 before the form loads, because Load reads them to build the MAX caption
''' and the trackbar range. OK writes the value into the owner's 入力数字 and closes with
''' DialogResult.OK, but only after checks chosen by the FormNumber and flag pair. Some pairs reject
''' zero or an unchanged value and leave the dialog open. The owner must be a MainForm, since both
''' OK and Cancel cast it directly.
''' </summary>
Public Class 数値入力フォームver003

    Public Opener As System.Windows.Forms.Form
    Public FormNumber As Byte = 0
    ''' <summary>
    ''' Mode code read together with FormNumber; the shown code tests 0, 3, 4, 6, 250, 251, 252, 254
    ''' and 255, and any other value behaves as the default branch of each check.
    ''' </summary>
    Public 泊地無限フラッグ As Byte
    ''' <summary>
    ''' Upper bound for every entry path and the trackbar Maximum; it must be set before Load runs.
    ''' </summary>
    Public ＭＡＸ入力数字 As Integer
    ''' <summary>
    ''' Compared with 合計数字 on OK to pick the unchanged-value branch, and written back to the owner
    ''' on Cancel in the FormNumber 4 and flag 4 case.
    ''' </summary>
    Public 入力以前の数値 As Integer = 0
    Public 他に伝えたい数値1 As Integer = 0
    Public 他に伝えたい文字1 As String = ""
    ''' <summary>
    ''' Digit count of 合計数字; it caps typed entry at six digits and is recomputed before each digit
    ''' press.
    ''' </summary>
    Public 入力桁数 As Integer = 0
    Public 合計数字 As Integer = 0
    Public キー入力文字 As Integer = 0
    Public 桁数 As Integer = 0
    Public スクロール位置 As Integer = 0

    Private Sub 数値入力フォームver002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Flags 255 and 3 change only the caption; the trackbar range still comes from ＭＡＸ入力数字.
        If (泊地無限フラッグ = 255) Then
            ＭＡＸ_Button.Text = "ＭＡＸ ： 無限(65535)"
        ElseIf (FormNumber = 3) AndAlso (泊地無限フラッグ = 3) Then
            ＭＡＸ_Button.Text = "ＭＡＸ ：　100%"
        Else
            ＭＡＸ_Button.Text = "ＭＡＸ ：　" & CStr(ＭＡＸ入力数字)
        End If

        入力桁数 = 0
        合計数字 = 0
        数値入力TrackBar.Value = 0
        数値入力TrackBar.Maximum = ＭＡＸ入力数字

        数値入力TrackBar.SmallChange = 10

        数値入力TextBox.Text = "0"

        ' Tick spacing grows with the maximum to keep roughly ten ticks, with a page step about
        ' half a tick. For example, a maximum of 255 gives ticks every 26 and a LargeChange of 13.
        If (ＭＡＸ入力数字 <= 9) Then

            数値入力TrackBar.TickFrequency = 1
            数値入力TrackBar.LargeChange = 1

        ElseIf (ＭＡＸ入力数字 <= 99) Then

            数値入力TrackBar.TickFrequency = 10
            数値入力TrackBar.LargeChange = 5

        ElseIf (ＭＡＸ入力数字 <= 255) Then

            数値入力TrackBar.TickFrequency = 26
            数値入力TrackBar.LargeChange = 13

        ElseIf (ＭＡＸ入力数字 <= 999) Then

            数値入力TrackBar.TickFrequency = 100
            数値入力TrackBar.LargeChange = 50

        ElseIf (ＭＡＸ入力数字 <= 9999) Then

            数値入力TrackBar.TickFrequency = 1000
            数値入力TrackBar.LargeChange = 500

        ElseIf (ＭＡＸ入力数字 <= 65535) Then

            数値入力TrackBar.TickFrequency = 6600
            数値入力TrackBar.LargeChange = 2000

        ElseIf (ＭＡＸ入力数字 <= 99999) Then

            数値入力TrackBar.TickFrequency = 10000
            数値入力TrackBar.LargeChange = 5000

        Else

            数値入力TrackBar.TickFrequency = 100000
            数値入力TrackBar.LargeChange = 50000

        End If

    End Sub

    ''' <summary>
    ''' The ten digit buttons differ only in the digit they pass to 数字表示.
    ''' </summary>
    Private Sub 数値入力Button0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button0.Click

        キー入力文字 = 0

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button1.Click

        キー入力文字 = 1

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button2.Click

        キー入力文字 = 2

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button3.Click

        キー入力文字 = 3

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button4.Click

        キー入力文字 = 4

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button5.Click

        キー入力文字 = 5

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button6.Click

        キー入力文字 = 6

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button7.Click

        キー入力文字 = 7

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button8.Click

        キー入力文字 = 8

        数字表示(キー入力文字)

    End Sub

    Private Sub 数値入力Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Button9.Click

        キー入力文字 = 9

        数字表示(キー入力文字)

    End Sub

    ''' <summary>
    ''' Clear resets the value and digit count to zero without touching the owner or 入力以前の数値.
    ''' </summary>
    Private Sub 数値入力Buttonクリア_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力Buttonクリア.Click

        入力桁数 = 0
        数値入力TextBox.Text = "0"
        合計数字 = 0
        数値入力TrackBar.Value = 0

    End Sub

    ''' <summary>
    ''' The up and down buttons pass a place index from 1 to 6, standing for ones through
    ''' hundred-thousands.
    ''' </summary>
    Private Sub 一桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一桁up_Button.Click

        桁数 = 1
        桁数アップ(桁数)

    End Sub

    Private Sub 十桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十桁up_Button.Click

        桁数 = 2
        桁数アップ(桁数)

    End Sub

    Private Sub 百桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百桁up_Button.Click

        桁数 = 3
        桁数アップ(桁数)

    End Sub

    Private Sub 千桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 千桁up_Button.Click

        桁数 = 4
        桁数アップ(桁数)

    End Sub

    Private Sub 万桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 万桁up_Button.Click

        桁数 = 5
        桁数アップ(桁数)

    End Sub

    Private Sub 十万桁up_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十万桁up_Button.Click

        桁数 = 6
        桁数アップ(桁数)

    End Sub

    Private Sub 一桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 一桁down_Button.Click

        桁数 = 1
        桁数ダウン(桁数)

    End Sub

    Private Sub 十桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十桁down_Button.Click

        桁数 = 2
        桁数ダウン(桁数)

    End Sub

    Private Sub 百桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 百桁down_Button.Click

        桁数 = 3
        桁数ダウン(桁数)

    End Sub

    Private Sub 千桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 千桁down_Button.Click

        桁数 = 4
        桁数ダウン(桁数)

    End Sub

    Private Sub 万桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 万桁down_Button.Click

        桁数 = 5
        桁数ダウン(桁数)

    End Sub

    Private Sub 十万桁down_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 十万桁down_Button.Click

        桁数 = 6
        桁数ダウン(桁数)

    End Sub
    ''' <summary>
    ''' Appends the pressed digit as the new lowest place, so a value of 42 followed by a press of 7
    ''' becomes 427. The display is refreshed even when the press is rejected.
    ''' </summary>
    Private Sub 数字表示(ByVal キー入力文字 As Integer)

        Dim 仮置数 As Integer

        ' The digit count is recomputed first because the trackbar, MAX and up/down paths change
        ' 合計数字 without updating 入力桁数.
        Call 桁数確認()

        ' At six digits (100000 or more), further presses are ignored, which also keeps the
        ' multiply by 10 far from Integer overflow.
        If (入力桁数 < 6) Then

            仮置数 = 合計数字

            仮置数 = 仮置数 * 10 + キー入力文字

            ' Over-limit results are dropped rather than clamped; with a maximum of 255, a value
            ' of 26 plus the digit 5 gives 265, so the value stays 26.
            If (仮置数 <= ＭＡＸ入力数字) Then

                合計数字 = 仮置数

            End If

        End If

        ' 合計数字 never exceeds ＭＡＸ入力数字 on these paths, so assigning it to TrackBar.Value stays
        ' within the trackbar's range.
        If (合計数字 = 0) Then

            数値入力TextBox.Text = "0"
            数値入力TrackBar.Value = 0

        Else

            数値入力TextBox.Text = CStr(合計数字)
            数値入力TrackBar.Value = 合計数字

        End If

    End Sub

    ''' <summary>
    ''' Maps the value to its decimal length by thresholds; for example, 427 gives 3 and 0 gives 0.
    ''' </summary>
    Private Sub 桁数確認()

        Select Case (合計数字)

            Case (0)

                入力桁数 = 0

            Case Is < 10

                入力桁数 = 1

            Case Is < 100

                入力桁数 = 2

            Case Is < 1000

                入力桁数 = 3

            Case Is < 10000

                入力桁数 = 4

            Case Is < 100000

                入力桁数 = 5

            Case Is >= 100000

                入力桁数 = 6

        End Select

    End Sub

    ''' <summary>
    ''' Adds 10 raised to the place index minus one, despite the parameter name. If the sum exceeds
    ''' the maximum, nothing changes, display included; with a maximum of 300, a value of 250 with
    ''' hundreds-up stays 250.
    ''' </summary>
    Private Sub 桁数アップ(ByVal キー入力文字 As Integer)

        Dim 仮置数 As Integer

        仮置数 = 合計数字

        Select Case (キー入力文字)

            Case (1)

                仮置数 = 仮置数 + 1

            Case (2)

                仮置数 = 仮置数 + 10

            Case (3)

                仮置数 = 仮置数 + 100

            Case (4)

                仮置数 = 仮置数 + 1000

            Case (5)

                仮置数 = 仮置数 + 10000

            Case (6)

                仮置数 = 仮置数 + 100000

        End Select

        If (仮置数 <= ＭＡＸ入力数字) Then

            合計数字 = 仮置数

            If (合計数字 = 0) Then

                数値入力TextBox.Text = "0"
                数値入力TrackBar.Value = 0

            Else

                数値入力TextBox.Text = CStr(合計数字)
                数値入力TrackBar.Value = 合計数字

            End If

        End If

    End Sub

    ''' <summary>
    ''' Subtracts the place value from the whole number rather than from that digit, and only when
    ''' the value is at least that large, so the result never goes below 0. For example, 105 with
    ''' tens-down gives 95, and 95 with hundreds-down stays 95.
    ''' </summary>
    Private Sub 桁数ダウン(ByVal キー入力文字 As Integer)

        Dim 減数 As Integer = 0
        Dim 桁数演算完了 As Integer = 0

        Select Case (キー入力文字)

            Case (1)
                If (合計数字 >= 1) Then

                    減数 = 1
                    桁数演算完了 = 1

                End If
            Case (2)
                If (合計数字 >= 10) Then

                    減数 = 10
                    桁数演算完了 = 1

                End If
            Case (3)
                If (合計数字 >= 100) Then

                    減数 = 100
                    桁数演算完了 = 1

                End If

            Case (4)
                If (合計数字 >= 1000) Then

                    減数 = 1000
                    桁数演算完了 = 1

                End If

            Case (5)
                If (合計数字 >= 10000) Then

                    減数 = 10000
                    桁数演算完了 = 1

                End If

            Case (6)
                If (合計数字 >= 100000) Then

                    減数 = 100000
                    桁数演算完了 = 1

                End If

        End Select

        ' 桁数演算完了 marks that a place check passed; an out-of-range index also leaves it 0.
        If (桁数演算完了 = 1) Then

            合計数字 = 合計数字 - 減数

        End If

        If (合計数字 = 0) Then

            数値入力TextBox.Text = "0"
            数値入力TrackBar.Value = 0

        Else

            数値入力TextBox.Text = CStr(合計数字)
            数値入力TrackBar.Value = 合計数字

        End If

    End Sub

    ''' <summary>
    ''' Jumps straight to the limit, bypassing the digit-count logic.
    ''' </summary>
    Private Sub ＭＡＸ_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ＭＡＸ_Button.Click

        合計数字 = ＭＡＸ入力数字
        数値入力TrackBar.Value = ＭＡＸ入力数字
        数値入力TextBox.Text = CStr(ＭＡＸ入力数字)

    End Sub

    ''' <summary>
    ''' Fires only on user movement of the trackbar, copying its position into the value and text.
    ''' </summary>
    Private Sub 数値入力TrackBar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力TrackBar.Scroll

        スクロール位置 = 数値入力TrackBar.Value

        If (スクロール位置 = 0) Then

            数値入力TextBox.Text = CStr(0)
            合計数字 = 0

        Else

            数値入力TextBox.Text = CStr(スクロール位置)
            合計数字 = スクロール位置

        End If

    End Sub

    Private Sub 数値入力キャンセルButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力キャンセルButton.Click

        ' Only this mode restores the owner's 入力数字 to the earlier value; all other modes leave the
        ' owner untouched on cancel.
        If (FormNumber = 4) AndAlso (泊地無限フラッグ = 4) Then
            DirectCast(Me.Owner, MainForm).入力数字 = 入力以前の数値
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel

        Me.Close()

    End Sub

    Private Sub 数値入力ＯＫ_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 数値入力ＯＫ_Button.Click

        ' Unchanged value: most pairs show a message and keep the dialog open. FormNumber 3 with
        ' flag 3 and a previous value of 0 accepts 0. FormNumber 4 with flag 4, and FormNumber 6
        ' with flag 6, both with a previous value of 0, do nothing at all, so OK neither closes
        ' the dialog nor shows a message.
        If (入力以前の数値 = 合計数字) Then

            If (FormNumber = 4) AndAlso (合計数字 = 0) AndAlso (泊地無限フラッグ = 251) Then

                MsgBox("稼動機数の設定値は最低１以上にしてください")

            ElseIf (FormNumber = 4) AndAlso (入力以前の数値 = 0) AndAlso (泊地無限フラッグ = 4) Then

                '起動って別に入力しなくても１以上あることがわかってる。

            ElseIf (FormNumber = 3) AndAlso (入力以前の数値 = 0) AndAlso (泊地無限フラッグ = 252) Then

                ' 他に伝えたい文字1 is the caller-supplied label placed in front of the message.
                MsgBox(他に伝えたい文字1 & "設定値は最低１以上にしてください")

            ElseIf (FormNumber = 3) AndAlso (入力以前の数値 = 0) AndAlso (泊地無限フラッグ = 3) Then

                DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()

            ElseIf (FormNumber = 5) AndAlso (入力以前の数値 = 0) AndAlso (泊地無限フラッグ = 250) Then

                MsgBox(他に伝えたい文字1 & "設定値は最低１以上にしてください")

            ElseIf (FormNumber = 6) AndAlso (入力以前の数値 = 0) AndAlso (泊地無限フラッグ = 6) Then

            Else
                MsgBox("以前の数値と変わらない")

            End If

        Else

            ' Changed value: each FormNumber chooses its own validation. FormNumber 1, and any
            ' value above 6, fall through with no action, so OK does not close the dialog.
            Select Case (FormNumber)

                Case (0)

                    DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    Me.Close()

                Case (1)

                Case (2)

                    ' Only flag 254 checks the value against the owner's seven point entries;
                    ' other flags under FormNumber 2 accept any changed value.
                    If (泊地無限フラッグ = 254) Then

                        ' The new value may not be lower than the sum of the seven 科学技術開発ポイント
                        ' entries already spent. Equal to that sum is allowed.
                        If (合計数字 < (DirectCast(Me.Owner, MainForm).科学技術開発ポイント(0) + DirectCast(Me.Owner, MainForm).科学技術開発ポイント(1) + DirectCast(Me.Owner, MainForm).科学技術開発ポイント(2) + DirectCast(Me.Owner, MainForm).科学技術開発ポイント(3) + DirectCast(Me.Owner, MainForm).科学技術開発ポイント(4) + DirectCast(Me.Owner, MainForm).科学技術開発ポイント(5) + DirectCast(Me.Owner, MainForm).科学技術開発ポイント(6))) Then

                            MsgBox("使用しているポイントの合計より小さくしないで")

                        Else

                            DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                            Me.DialogResult = System.Windows.Forms.DialogResult.OK
                            Me.Close()

                        End If

                    Else

                        DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                        Me.Close()

                    End If

                Case (3)

                    ' Within Case 3, the FormNumber test is always true, so only a zero value with
                    ' flag 252 is rejected.
                    If (FormNumber = 3) AndAlso (合計数字 = 0) AndAlso (泊地無限フラッグ = 252) Then

                        MsgBox(他に伝えたい文字1 & "設定値は最低１以上にしてください")

                    Else

                        DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                        Me.Close()

                    End If

                Case (4)

                    ' FormNumber 4 rejects zero only under flag 251; flag 0 and every other flag
                    ' accept the value as is.
                    If (泊地無限フラッグ = 0) Then

                        DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                        Me.Close()

                    ElseIf (泊地無限フラッグ = 251) Then

                        If (合計数字 = 0) Then

                            MsgBox("稼動機数の設定値は最低１以上にしてください")

                        Else

                            DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                            Me.DialogResult = System.Windows.Forms.DialogResult.OK
                            Me.Close()

                        End If

                    Else

                        DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                        Me.Close()

                    End If

                Case (5)

                    ' FormNumber 5 rejects zero only under flag 250.
                    If (合計数字 = 0) AndAlso (泊地無限フラッグ = 250) Then

                        MsgBox(他に伝えたい文字1 & "設定値は最低１以上にしてください")

                    Else

                        DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                        Me.DialogResult = System.Windows.Forms.DialogResult.OK
                        Me.Close()

                    End If

                ' FormNumber 6 accepts any changed value without checks.
                Case (6)

                    DirectCast(Me.Owner, MainForm).入力数字 = 合計数字
                    Me.DialogResult = System.Windows.Forms.DialogResult.OK
                    Me.Close()

            End Select

        End If

    End Sub

End Class
