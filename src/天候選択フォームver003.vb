''' <summary>
''' Dialog for picking the weather of one cell of the 天候選択 grid. On OK it leaves the name in the owner's 入力文字,
''' spelled as 天候文字データ変換作業 shows it.
''' </summary>
Public Class 天候選択フォームver003
    Public Opener As Form
    Public FormNumber As Integer = 0

    Public 入力以前の文字 As String
    Dim senntaku As Integer = 0

    Private Sub 天候選択フォームver003_Load(sender As Object, e As EventArgs) Handles Me.Load
        senntaku = 0
        天候選択ComboBox.Items.Clear()
        天候選択ComboBox.Items.AddRange(New Object() {"晴天", "雨", "豪雨", "スコール", "霧", "雪", "吹雪", "台風", "しけ"})
    End Sub

    Private Sub 天候選択ComboBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles 天候選択ComboBox.SelectedIndexChanged
        ' -1 means nothing is selected; OK then refuses to close.
        If 天候選択ComboBox.SelectedIndex = -1 Then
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
        If 入力以前の文字 = 天候選択ComboBox.Text Then
            MsgBox("以前と変わらない")
            Exit Sub
        End If
        CType(Owner, MainForm).入力文字 = 天候選択ComboBox.Text
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
