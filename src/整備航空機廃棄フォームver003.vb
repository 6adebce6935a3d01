''' <summary>
''' Shows a confirmation message built from the maintenance line number and whether 番号 is zero. Both
''' buttons only close the form.
''' </summary>
Public Class 整備航空機廃棄フォームver003
    Public Opener As Form
    Public FormNumber As Byte = 0

    Public 番号 As Integer
    Public 航空機整備ライン As Integer
    Private Sub 整備航空機廃棄フォームver002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim 前 As String = "整備ライン "
        Dim 後 As String
        If 番号 = 0 Then
            後 = "の航空機を"
        Else
            後 = "の要整備機を"
        End If

        ' The text reads like "整備ライン 3の航空機を" when 航空機整備ライン is 3 and 番号 is 0.
        Me.Label1.Text = 前 & 航空機整備ライン & 後
    End Sub

    Private Sub いいよやってButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles いいよやってButton.Click
        Me.Close()
    End Sub

    Private Sub やっぱだめっButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles やっぱだめっButton.Click
        Me.Close()
    End Sub
End Class
