''' <summary>
''' A dialog that picks a facility type from six fixed entries and passes the choice to the owning
''' MainForm. Load resets the owner's ナシカラあり and fills the list, and picking an entry records its
''' text and number. OK rejects an empty or unchanged choice, then sets the owner's 入力文字, 入力数字 and,
''' when moving from or to なし, ナシカラあり before closing with OK. The owner must be a MainForm passed to
''' ShowDialog, or the CType calls fail.
''' </summary>
Public Class 工場選択フォームver003
    Public Opener As Form
    Public FormNumber As Integer = 0

    Public 入力以前の文字 As String
    Dim senntaku As Integer = 0
    Dim 選択文字 As String
    Dim 選択数字 As Integer = 0

    Private Sub 工場選択フォームver002_Load(sender As Object, e As EventArgs) Handles Me.Load

        With CType(Owner, MainForm)
            .ナシカラあり = 0
            senntaku = 0
            工場選択ComboBox.Items.Clear()
            工場選択ComboBox.Items.Insert(0, "なし")
            工場選択ComboBox.Items.Insert(1, "精錬所")
            工場選択ComboBox.Items.Insert(2, "製鉄所")
            工場選択ComboBox.Items.Insert(3, "精油所")
            工場選択ComboBox.Items.Insert(4, "人造石油")
            工場選択ComboBox.Items.Insert(5, "弾薬工場")

        End With

    End Sub

    Private Sub 工場選択ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 工場選択ComboBox.SelectedIndexChanged
        Dim num As Integer

        num = 工場選択ComboBox.SelectedIndex

        If num = -1 Then
            senntaku = 0
            Exit Sub
        End If


        With CType(Owner, MainForm)
            選択文字 = 工場選択ComboBox.Text

            senntaku = 1

            ' The number equals the index except for the last entry, 弾薬工場 at index 5, which maps
            ' to 6.
            If num = 0 Then
                選択数字 = 0
            ElseIf num = 1 Then
                選択数字 = 1
            ElseIf num = 2 Then
                選択数字 = 2
            ElseIf num = 3 Then
                選択数字 = 3
            ElseIf num = 4 Then
                選択数字 = 4
            ElseIf num = 5 Then
                選択数字 = 6
            End If
        End With

    End Sub

    Private Sub キャンセル_Button_Click(sender As Object, e As EventArgs) Handles キャンセル_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
        Exit Sub
    End Sub

    Private Sub ＯＫ_Button_Click(sender As Object, e As EventArgs) Handles ＯＫ_Button.Click
        If senntaku = 0 Then
            MsgBox("入力されていない")
            Exit Sub
        End If

        With CType(Owner, MainForm)

            If 入力以前の文字 <> 工場選択ComboBox.Text Then

            Else
                MsgBox("以前と変わらない")
                Exit Sub
            End If

            .入力文字 = 選択文字
            .入力数字 = 選択数字


            ' OK has already rejected an unchanged text, so at most one side is なし. 1 means from
            ' なし to a facility and 2 the reverse, while a change between two facilities leaves the
            ' 0 set by Load.
            If 入力以前の文字 = "なし" OrElse 工場選択ComboBox.Text = "なし" Then
                If 入力以前の文字 = "なし" Then
                    .ナシカラあり = 1
                Else
                    .ナシカラあり = 2
                End If
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            Else
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If

        End With
    End Sub

End Class
