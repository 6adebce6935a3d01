''' <summary>
''' Lets the user pick an aircraft factory and passes the pick to the owning MainForm through its
''' 入力数字 and 入力文字 fields. 他に伝えたい数値1 chooses one of two factory lists, and each list position maps to
''' a factory code from 0 to 7. Each selection change writes to the owner at once. The confirm
''' button closes with OK only when the chosen code differs from 入力以前の数値.
''' </summary>
Public Class 航空機生産工場選択フォームver004

    Public Opener As Form
    Public FormNumber As Integer = 0
    Public 入力以前の文字 As String
    Public 入力以前の数値 As Integer
    Public 他に伝えたい数値1 As Integer = 0
    Public 他に伝えたい文字1 As String = ""
    ''' <summary>
    ''' Set to 1 once an item is chosen; while it is 0 the confirm button refuses to close.
    ''' </summary>
    Private 選択 As Integer = 0

    Private Sub 航空機生産工場選択フォームver004_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        航空機工場選択ComboBox.Items.Clear()

        If 他に伝えたい数値1 = 0 Then
            航空機工場選択ComboBox.Items.Insert(0, "三菱")
            航空機工場選択ComboBox.Items.Insert(1, "中島")
            航空機工場選択ComboBox.Items.Insert(2, "愛知")
            航空機工場選択ComboBox.Items.Insert(3, "川西")
            航空機工場選択ComboBox.Items.Insert(4, "九州")
            航空機工場選択ComboBox.Items.Insert(5, "昭和")
        Else
            航空機工場選択ComboBox.Items.Insert(0, "三菱")
            航空機工場選択ComboBox.Items.Insert(1, "中島")
            航空機工場選択ComboBox.Items.Insert(2, "川崎")
            航空機工場選択ComboBox.Items.Insert(3, "立川")
        End If

        ' The form must be shown with a MainForm as its Owner, otherwise this conversion or the
        ' assignment fails.
        Dim 親 As MainForm = Owner
        親.ナシカラあり = 0
    End Sub

    Private Sub 航空機工場選択ComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機工場選択ComboBox.SelectedIndexChanged

        Dim その = 航空機工場選択ComboBox.SelectedIndex

        If 航空機工場選択ComboBox.SelectedIndex = -1 Then
            選択 = 0
        Else
            Dim 親 As MainForm = Owner
            親.入力文字 = Me.航空機工場選択ComboBox.Text
            選択 = 1
            If 他に伝えたい数値1 = 0 Then
                Select Case その
                    Case 0
                        親.入力数字 = 0
                        親.入力文字 = "三菱"
                    Case 1
                        親.入力数字 = 1
                        親.入力文字 = "中島"
                    Case 2
                        親.入力数字 = 2
                        親.入力文字 = "愛知"
                    Case 3
                        親.入力数字 = 3
                        親.入力文字 = "川西"
                    Case 4
                        親.入力数字 = 4
                        親.入力文字 = "九州"
                    ' Index 5 maps to code 7, and the second list maps indexes 2 and 3 to codes 5
                    ' and 6, so no two factories share a code across the lists.
                    Case 5
                        親.入力数字 = 7
                        親.入力文字 = "昭和"
                End Select
            Else
                Select Case その
                    Case 0
                        親.入力数字 = 0
                        親.入力文字 = "三菱"
                    Case 1
                        親.入力数字 = 1
                        親.入力文字 = "中島"
                    Case 2
                        親.入力数字 = 5
                        親.入力文字 = "川崎"
                    Case 3
                        親.入力数字 = 6
                        親.入力文字 = "立川"
                End Select

            End If
        End If
    End Sub

    Private Sub 航空機工場選択決定_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機工場選択決定_Button.Click
        Dim 親 As MainForm = Owner
        If 選択 <> 0 Then
            ' Example: with 入力以前の数値 3, choosing 川西 again gives code 3, so the message shows and
            ' the form stays open. The owner keeps that pick even after a cancel.
            If 入力以前の数値 <> 親.入力数字 Then
                DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                MsgBox("工場が同じです")
            End If
        Else
            MsgBox("工場を選択してください")
        End If
    End Sub

    Private Sub 航空機工場選択キャンセル_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 航空機工場選択キャンセル_Button.Click
        Me.Close()
    End Sub
End Class
