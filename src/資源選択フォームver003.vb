''' <summary>
''' Dialog for picking a resource type. On OK it leaves the name in the owner's 入力文字, its code in 入力数字
''' (the codes of 資源種類表示), and the none/some transition in ナシカラあり.
''' </summary>
Public Class 資源選択フォームver003
    Public Opener As Form
    Public FormNumber As Integer = 0

    Public 入力以前の文字 As String
    Dim senntaku As Integer = 0
    Dim 資源コード() As Integer = {0, 1, 2, 3, 4, 13}

    Private Sub 資源選択フォームver003_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Reset on every load so that a transition from an earlier use is never reported again.
        CType(Owner, MainForm).ナシカラあり = 0
        senntaku = 0
        資源選択ComboBox.Items.Clear()
        資源選択ComboBox.Items.AddRange(New Object() {"原油", "鉄鉱石", "石炭", "ボーキサイト", "食料", "なし"})
    End Sub

    Private Sub 資源選択ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 資源選択ComboBox.SelectedIndexChanged
        ' -1 means nothing is selected; OK then refuses to close.
        If 資源選択ComboBox.SelectedIndex = -1 Then
            senntaku = 0
            Exit Sub
        End If
        senntaku = 1
    End Sub

    Private Sub キャンセル_Button_Click(sender As Object, e As EventArgs) Handles キャンセル_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub ＯＫ_Button_Click(sender As Object, e As EventArgs) Handles ＯＫ_Button.Click
        If senntaku = 0 Then
            MsgBox("入力されていない")
            Exit Sub
        End If
        If 入力以前の文字 = 資源選択ComboBox.Text Then
            MsgBox("以前と変わらない")
            Exit Sub
        End If
        ' ナシカラあり is 1 for none→resource and 2 for resource→none. It stays 0 when one resource replaces another.
        With CType(Owner, MainForm)
            .入力文字 = 資源選択ComboBox.Text
            .入力数字 = 資源コード(資源選択ComboBox.SelectedIndex)
            If 入力以前の文字 = "なし" Then
                .ナシカラあり = 1
            ElseIf 資源選択ComboBox.Text = "なし" Then
                .ナシカラあり = 2
            End If
        End With
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
