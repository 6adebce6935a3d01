' Gives the base-editing text boxes on the main form a hover highlight, a color reset on leave,
' and click-to-edit through modal dialogs. Each click handler needs a base chosen in 根拠地ComboBox.
' It then opens 数値入力フォームver003, 工場選択フォームver003 or 資源選択フォームver003 with Opener set to this form, and
' after an OK reads the result from this form's own 入力数字 or 入力文字. A value that differs from the
' stored one calls 受付拒否, turns the box red, rewrites its text and updates the matching 入力値 field.
' Hover state is the single shared TextBoxバックカラー1, and MouseLeave tests for the exact GreenYellow
' that MouseEnter paints.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The GreenYellow set here is the exact value every MouseLeave handler compares against, so
    ''' the highlight color and those comparisons must change together. The handler is wired to
    ''' BomberProficiency1TextBox through its Handles clause, whatever its 爆撃機練度１ method name
    ''' suggests.
    ''' </summary>
    Private Sub 爆撃機練度１TextBox_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BomberProficiency1TextBox.MouseEnter
        ' The color is saved before the highlight so MouseLeave can put it back. This one variable
        ' serves every box, so MouseLeave puts it back only over the highlight.
        TextBoxバックカラー1 = Me.BomberProficiency1TextBox.BackColor
        Me.BomberProficiency1TextBox.BackColor = Color.GreenYellow

    End Sub
#Region "カラーリセット"
    ''' <summary>
    ''' Each handler in this region restores the color saved by the most recent MouseEnter, but only
    ''' over what the box's own MouseEnter painted, so the red of an edit stays until 決定 or
    ''' キャンセル.
    ''' </summary>
    Private Sub 飛行場TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 飛行場TextBox.MouseLeave
        ' Because the saved color is one shared field, it belongs to whichever box the pointer
        ' entered last, so this restore is right only when enter and leave pair up on the same
        ' box.
        If 飛行場TextBox.BackColor = Color.GreenYellow Then 飛行場TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 平地TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 平地TextBox.MouseLeave
        If 平地TextBox.BackColor = Color.GreenYellow Then 平地TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 泊地TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 泊地TextBox.MouseLeave
        ' The 泊地 box also takes the saved color whenever it reads なし, even if it is red from an
        ' edit. Leaving it also empties 根拠地メッセージTextBox, clearing any prompt a click left there.
        If 泊地TextBox.BackColor = Color.GreenYellow Or 泊地TextBox.Text = "なし" Then 泊地TextBox.BackColor = TextBoxバックカラー1
        根拠地メッセージTextBox.Text = ""
    End Sub

    Private Sub 防御施設TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 防御施設TextBox.MouseLeave
        If 防御施設TextBox.BackColor = Color.GreenYellow Then 防御施設TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 工場種類TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場種類TextBox.MouseLeave
        ' The saved color also returns whenever the text names 航空機工場, 造船所 or 運河, the kinds the
        ' click handler refuses to change. The message box is cleared, which removes the refusal
        ' text that a click on a locked factory writes.
        If 工場種類TextBox.BackColor = Color.GreenYellow Or 工場種類TextBox.Text = "航空機工場" Or 工場種類TextBox.Text = "造船所" Or 工場種類TextBox.Text = "運河" Then 工場種類TextBox.BackColor = TextBoxバックカラー1
        根拠地メッセージTextBox.Text = ""
    End Sub

    Private Sub 工場最大能力TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場最大能力TextBox.MouseLeave
        If 工場最大能力TextBox.BackColor = Color.GreenYellow Then 工場最大能力TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 工場現在能力TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工場現在能力TextBox.MouseLeave
        If 工場現在能力TextBox.BackColor = Color.GreenYellow Then 工場現在能力TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 資源種類TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源種類TextBox.MouseLeave
        If 資源種類TextBox.BackColor = Color.GreenYellow Then 資源種類TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 資源生産TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 資源生産TextBox.MouseLeave
        If 資源生産TextBox.BackColor = Color.GreenYellow Then 資源生産TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 食料TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 食料TextBox.MouseLeave
        If 食料TextBox.BackColor = Color.GreenYellow Then 食料TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 原油TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 原油TextBox.MouseLeave
        If 原油TextBox.BackColor = Color.GreenYellow Then 原油TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 鉄鉱石TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄鉱石TextBox.MouseLeave
        If 鉄鉱石TextBox.BackColor = Color.GreenYellow Then 鉄鉱石TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub ボーキサイトTextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ボーキサイトTextBox.MouseLeave
        If ボーキサイトTextBox.BackColor = Color.GreenYellow Then ボーキサイトTextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 石炭TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 石炭TextBox.MouseLeave
        If 石炭TextBox.BackColor = Color.GreenYellow Then 石炭TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 弾薬TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 弾薬TextBox.MouseLeave
        If 弾薬TextBox.BackColor = Color.GreenYellow Then 弾薬TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 重油TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 重油TextBox.MouseLeave
        If 重油TextBox.BackColor = Color.GreenYellow Then 重油TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub ガソリンTextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ガソリンTextBox.MouseLeave
        If ガソリンTextBox.BackColor = Color.GreenYellow Then ガソリンTextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 鉄TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 鉄TextBox.MouseLeave
        If 鉄TextBox.BackColor = Color.GreenYellow Then 鉄TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub アルミTextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles アルミTextBox.MouseLeave
        If アルミTextBox.BackColor = Color.GreenYellow Then アルミTextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 戦闘部隊TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘部隊TextBox.MouseLeave
        If 戦闘部隊TextBox.BackColor = Color.GreenYellow Then 戦闘部隊TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 設営部隊TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 設営部隊TextBox.MouseLeave
        If 設営部隊TextBox.BackColor = Color.GreenYellow Then 設営部隊TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 整備部隊TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 整備部隊TextBox.MouseLeave
        If 整備部隊TextBox.BackColor = Color.GreenYellow Then 整備部隊TextBox.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' The four fighter-proficiency and four bomber-proficiency leave handlers use only the plain
    ''' GreenYellow test, with no exceptions based on the box text.
    ''' </summary>
    Private Sub 戦闘機練度４TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度４TextBox.MouseLeave
        If 戦闘機練度４TextBox.BackColor = Color.GreenYellow Then 戦闘機練度４TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 戦闘機練度３TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度３TextBox.MouseLeave
        If 戦闘機練度３TextBox.BackColor = Color.GreenYellow Then 戦闘機練度３TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 戦闘機練度２TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度２TextBox.MouseLeave
        If 戦闘機練度２TextBox.BackColor = Color.GreenYellow Then 戦闘機練度２TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 戦闘機練度１TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 戦闘機練度１TextBox.MouseLeave
        If 戦闘機練度１TextBox.BackColor = Color.GreenYellow Then 戦闘機練度１TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 爆撃機練度４TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度４TextBox.MouseLeave
        If 爆撃機練度４TextBox.BackColor = Color.GreenYellow Then 爆撃機練度４TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 爆撃機練度３TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 爆撃機練度３TextBox.MouseLeave
        If 爆撃機練度３TextBox.BackColor = Color.GreenYellow Then 爆撃機練度３TextBox.BackColor = TextBoxバックカラー1
    End Sub

    ''' <summary>
    ''' This handler and the next are attached to BomberProficiency2TextBox and
    ''' BomberProficiency1TextBox; the Handles clause, not the 爆撃機練度 method name, decides which
    ''' control fires them.
    ''' </summary>
    Private Sub 爆撃機練度２TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BomberProficiency2TextBox.MouseLeave
        If BomberProficiency2TextBox.BackColor = Color.GreenYellow Then BomberProficiency2TextBox.BackColor = TextBoxバックカラー1
    End Sub

    Private Sub 爆撃機練度１TextBox_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BomberProficiency1TextBox.MouseLeave
        If BomberProficiency1TextBox.BackColor = Color.GreenYellow Then BomberProficiency1TextBox.BackColor = TextBoxバックカラー1
    End Sub
#End Region

    ''' <summary>
    ''' The numeric click handlers below share one flow. Each clears the message box, opens nothing
    ''' unless a base is selected, and records the stored value before the dialog, so an OK that
    ''' returns the same number changes nothing.
    ''' </summary>
    Private Sub 飛行場TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 飛行場TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        ' SelectedIndex of -1 means no base is chosen; the click then only writes the prompt to
        ' the message box.
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            ' 戻す値 comes from the stored field, not the box text, so the later comparison is
            ' against the last accepted value, including one set by an earlier click.
            Dim 戻す値 As Integer = CInt(Me.飛行場入力値)
            ' A new dialog is built on every click and disposed after the result is handled, so no
            ' dialog state carries over from one click to the next.
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            ' FormNumber is reset to 0 on this form and copied to the dialog as a Byte; every
            ' handler in this file passes 0, and the cap for this box is 65535.
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 65535
            入力数値.入力以前の数値 = CInt(Me.飛行場入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then '数値入力フォームメニューで何か操作して、フォームが返した値がOKだった場合の処理
                ' Only an OK with a different number counts as an edit; Cancel, or OK with the
                ' same number, leaves the box, its color and 飛行場入力値 unchanged.
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    ' Red marks the box as edited, and because MouseLeave restores only over
                    ' GreenYellow, the red survives the pointer leaving.
                    Me.飛行場TextBox.BackColor = Color.Red
                    ' The box text and the field both come from the same 入力数字; CUInt throws
                    ' OverflowException if that value is negative.
                    Me.飛行場TextBox.Text = CStr(入力数字)
                    飛行場入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    ''' <summary>
    ''' Same flow as 飛行場 with the same 65535 cap, storing into 平地入力値.
    ''' </summary>
    Private Sub 平地TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 平地TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.平地入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 65535
            入力数値.入力以前の数値 = CInt(Me.平地入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.平地TextBox.BackColor = Color.Red
                    Me.平地TextBox.Text = CStr(入力数字)
                    平地入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If

    End Sub

    ''' <summary>
    ''' Unlike the other numeric boxes, editing here also depends on the selected base's entry in
    ''' 根拠地バッファ.
    ''' </summary>
    Private Sub 泊地TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 泊地TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            ' Row 1 of 根拠地バッファ at column 根拠地セレクト_インデックス picks the behavior. With 0 the dialog
            ' opens. With 1 the click hits an empty case, and any other value matches no case. In
            ' both of these the click does nothing and shows no message.
            Select Case 根拠地バッファ(1, 根拠地セレクト_インデックス)
                Case 0
                    Dim 戻す値 As Integer = CInt(Me.泊地入力値)
                    Dim 入力数値 As New 数値入力フォームver003
                    入力数値.Opener = Me
                    ' 泊地無限フラッグ is set to 255 only in this handler; every other numeric handler
                    ' passes 0.
                    Me.FormNumber = 0
                    入力数値.FormNumber = CByte(Me.FormNumber)
                    入力数値.ＭＡＸ入力数字 = 65535
                    入力数値.入力以前の数値 = CInt(Me.泊地入力値)
                    入力数値.泊地無限フラッグ = 255
                    If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                        If Me.入力数字 <> 戻す値 Then
                            受付拒否()
                            Me.泊地TextBox.BackColor = Color.Red
                            ' The cap 65535 is shown as 無限 instead of a number, while the field
                            ' still stores 65535. Entering 65535 gives the text 無限 and 泊地入力値 =
                            ' 65535, whereas entering 65534 shows 65534.
                            If Me.入力数字 = 65535 Then
                                Me.泊地TextBox.Text = "無限"
                            Else
                                Me.泊地TextBox.Text = CStr(入力数字)
                            End If
                            泊地入力値 = CUInt(入力数字)
                            入力数値.泊地無限フラッグ = 0
                        End If
                    End If
                    入力数値.Dispose()
                Case 1
            End Select
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    ''' <summary>
    ''' Same flow as 飛行場, but the cap passed to the dialog is 255, the smallest in this file.
    ''' </summary>
    Private Sub 防御施設TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 防御施設TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.防御施設入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 255
            入力数値.入力以前の数値 = CInt(Me.防御施設入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.防御施設TextBox.BackColor = Color.Red
                    Me.防御施設TextBox.Text = CStr(入力数字)
                    防御施設入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
    ''' <summary>
    ''' Edits the factory type through 工場選択フォームver003. The choice comes back both as text in 入力文字
    ''' and as a number in 入力数字, and both are stored.
    ''' </summary>
    Private Sub 工場種類TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 工場種類TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            ' Bases whose factory text is 航空機工場, 造船所 or 運河 are locked. No dialog opens, and the
            ' message names the type, for example 運河のある根拠地は工場を変更できません.
            If (Me.工場種類TextBox.Text <> "航空機工場") AndAlso (Me.工場種類TextBox.Text <> "造船所") AndAlso (Me.工場種類TextBox.Text <> "運河") Then
                ' The comparison is against the stored 工場種類入力値ストリング, not the box text, so picking
                ' the same type again changes nothing.
                Dim 戻す文字 As String = 工場種類入力値ストリング
                Dim 工場入力値 As New 工場選択フォームver003
                工場入力値.Opener = Me
                Me.FormNumber = 0
                工場入力値.FormNumber = Me.FormNumber
                工場入力値.入力以前の文字 = 工場種類入力値ストリング
                If 工場入力値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    If Me.入力文字 <> 戻す文字 Then
                        受付拒否()
                        Me.工場種類TextBox.BackColor = Color.Red
                        Me.工場種類TextBox.Text = 入力文字
                        工場種類入力値ストリング = 入力文字
                        工場種類入力値 = CUInt(入力数字)
                        ' ナシカラあり is read only after an OK with a new type. With 1, the two
                        ' capacity boxes are enabled, the flag is cleared and then 工場能力表示 runs.
                        ' With 2, they are disabled, emptied and given the form color. Any other
                        ' value leaves them as they were. Both cases reset the flag to 0, so an
                        ' old value cannot act on the next choice.
                        Select Case ナシカラあり
                            Case 1
                                Me.工場最大能力TextBox.Enabled = True
                                Me.工場現在能力TextBox.Enabled = True
                                ナシカラあり = 0
                                工場能力表示()
                            Case 2
                                Me.工場最大能力TextBox.Enabled = False
                                ' Clear empties only the text; 工場最大能力入力値 and 工場現在能力入力値 are not
                                ' changed here.
                                Me.工場最大能力TextBox.Clear()
                                工場最大能力TextBox.BackColor = CType(フォームバックカラー, Color)
                                Me.工場現在能力TextBox.Enabled = False
                                Me.工場現在能力TextBox.Clear()
                                工場現在能力TextBox.BackColor = CType(フォームバックカラー, Color)
                                ナシカラあり = 0
                        End Select
                    End If
                End If
                工場入力値.Dispose()
            Else
                根拠地メッセージTextBox.Text = Me.工場種類TextBox.Text & "のある根拠地は工場を変更できません"
            End If
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
    ''' <summary>
    ''' Same flow as 飛行場 with a cap of 32767; unlike 工場現在能力, it has no なし check of its own.
    ''' </summary>
    Private Sub 工場最大能力TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 工場最大能力TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.工場最大能力入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 32767
            入力数値.入力以前の数値 = CInt(Me.工場最大能力入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then '数値入力フォームメニューで何か操作して、フォームが返した値がOKだった場合の処理
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.工場最大能力TextBox.BackColor = Color.Red
                    Me.工場最大能力TextBox.Text = CStr(入力数字)
                    工場最大能力入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    Private Sub 工場現在能力TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 工場現在能力TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            ' With a factory type of なし the click does nothing and shows no message, unlike 資源生産,
            ' which reports 資源はなし.
            If Me.工場種類TextBox.Text <> "なし" Then
                Dim 戻す値 As Integer = CInt(Me.工場現在能力入力値)
                Dim 入力数値 As New 数値入力フォームver003
                入力数値.Opener = Me
                Me.FormNumber = 0
                入力数値.FormNumber = CByte(Me.FormNumber)
                入力数値.ＭＡＸ入力数字 = 32767
                入力数値.入力以前の数値 = CInt(Me.工場現在能力入力値)
                入力数値.泊地無限フラッグ = 0
                If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then '数値入力フォームメニューで何か操作して、フォームが返した値がOKだった場合の処理
                    If Me.入力数字 <> 戻す値 Then
                        受付拒否()
                        Me.工場現在能力TextBox.BackColor = Color.Red
                        Me.工場現在能力TextBox.Text = CStr(入力数字)
                        工場現在能力入力値 = CUInt(入力数字)
                    End If
                End If
                入力数値.Dispose()
            Else
            End If
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
#Region "資源種類"
    ''' <summary>
    ''' Same flow as 工場種類 but through 資源選択フォームver003 and with no locked types, so any selected base
    ''' can change its resource.
    ''' </summary>
    Private Sub 資源種類TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 資源種類TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す文字 As String = 資源種類入力値ストリング
            Dim 資源入力値 As New 資源選択フォームver003
            資源入力値.Opener = Me
            Me.FormNumber = 0
            資源入力値.FormNumber = Me.FormNumber
            資源入力値.入力以前の文字 = 資源種類入力値ストリング
            If 資源入力値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then '数値入力フォームメニューで何か操作して、フォームが返した値がOKだった場合の処理
                ' Compared against the stored 資源種類入力値ストリング, so choosing the current resource again
                ' leaves the box and 資源種類入力値 untouched.
                If Me.入力文字 <> 戻す文字 Then
                    受付拒否()
                    Me.資源種類TextBox.BackColor = Color.Red
                    Me.資源種類TextBox.Text = Me.入力文字
                    資源種類入力値ストリング = Me.入力文字
                    資源種類入力値 = CUInt(Me.入力数字)
                    ' Same ナシカラあり values as the factory handler, here for the single 資源生産 box. In
                    ' case 1, 資源生産表示 runs before the flag is cleared, the reverse of the factory
                    ' order.
                    Select Case ナシカラあり
                        Case 1
                            Me.資源生産TextBox.Enabled = True
                            資源生産表示()
                            ナシカラあり = 0
                        Case 2
                            Me.資源生産TextBox.Enabled = False
                            Me.資源生産TextBox.Clear()
                            資源生産TextBox.BackColor = CType(フォームバックカラー, Color)
                            ナシカラあり = 0
                    End Select

                End If
            End If
            資源入力値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
    ''' <summary>
    ''' Same flow with a 999999 cap, guarded by the resource type.
    ''' </summary>
    Private Sub 資源生産TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 資源生産TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            ' A なし resource blocks the dialog and shows 資源はなし; the test reads the box text, so it
            ' follows whatever 資源種類TextBox currently shows.
            If Me.資源種類TextBox.Text <> "なし" Then
                Dim 戻す値 As Integer = CInt(Me.資源生産入力値)
                Dim 入力数値 As New 数値入力フォームver003
                入力数値.Opener = Me
                Me.FormNumber = 0
                入力数値.FormNumber = CByte(Me.FormNumber)
                入力数値.ＭＡＸ入力数字 = 999999
                入力数値.入力以前の数値 = CInt(Me.資源生産入力値)
                入力数値.泊地無限フラッグ = 0
                If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then '数値入力フォームメニューで何か操作して、フォームが返した値がOKだった場合の処理
                    If Me.入力数字 <> 戻す値 Then
                        受付拒否()
                        Me.資源生産TextBox.BackColor = Color.Red
                        Me.資源生産TextBox.Text = CStr(入力数字)
                        資源生産入力値 = CUInt(入力数字)
                    End If
                End If
                入力数値.Dispose()
            Else
                根拠地メッセージTextBox.Text = "資源はなし"
            End If
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
#End Region
#Region "資源6種"
    ''' <summary>
    ''' Every handler in this region follows the 飛行場 flow with a 999999 cap, differing only in the
    ''' box and 入力値 field it uses.
    ''' </summary>
    Private Sub 食料TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 食料TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.食料入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 999999
            入力数値.入力以前の数値 = CInt(Me.食料入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then '数値入力フォームメニューで何か操作して、フォームが返した値がOKだった場合の処理
                ' An OK that returns the stored amount is not an edit. With 食料入力値 = 500, a dialog
                ' result of 500 changes nothing, while 600 calls 受付拒否, turns the box red and
                ' stores 600.
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.食料TextBox.BackColor = Color.Red
                    Me.食料TextBox.Text = CStr(入力数字)
                    食料入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    Private Sub 原油TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 原油TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.原油入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 999999
            入力数値.入力以前の数値 = CInt(Me.原油入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.原油TextBox.BackColor = Color.Red
                    Me.原油TextBox.Text = CStr(入力数字)
                    原油入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    Private Sub 鉄鉱石TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 鉄鉱石TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.鉄鉱石入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 999999
            入力数値.入力以前の数値 = CInt(Me.鉄鉱石入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.鉄鉱石TextBox.BackColor = Color.Red
                    Me.鉄鉱石TextBox.Text = CStr(入力数字)
                    鉄鉱石入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub


    Private Sub ボーキサイトTextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ボーキサイトTextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.ボーキサイト入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 999999
            入力数値.入力以前の数値 = CInt(Me.ボーキサイト入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.ボーキサイトTextBox.BackColor = Color.Red
                    Me.ボーキサイトTextBox.Text = CStr(入力数字)
                    ボーキサイト入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    Private Sub 石炭TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 石炭TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.石炭入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 999999
            入力数値.入力以前の数値 = CInt(Me.石炭入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.石炭TextBox.BackColor = Color.Red
                    Me.石炭TextBox.Text = CStr(入力数字)
                    石炭入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub

    ''' <summary>
    ''' As in the other resource handlers, the text and 弾薬入力値 are updated together, only after 受付拒否
    ''' runs and the box turns red.
    ''' </summary>
    Private Sub 弾薬TextBox_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles 弾薬TextBox.MouseClick
        根拠地メッセージTextBox.Text = ""
        If Me.根拠地ComboBox.SelectedIndex <> -1 Then
            Dim 戻す値 As Integer = CInt(Me.弾薬入力値)
            Dim 入力数値 As New 数値入力フォームver003
            入力数値.Opener = Me
            Me.FormNumber = 0
            入力数値.FormNumber = CByte(Me.FormNumber)
            入力数値.ＭＡＸ入力数字 = 999999
            入力数値.入力以前の数値 = CInt(Me.弾薬入力値)
            入力数値.泊地無限フラッグ = 0
            If 入力数値.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                If Me.入力数字 <> 戻す値 Then
                    受付拒否()
                    Me.弾薬TextBox.BackColor = Color.Red
                    Me.弾薬TextBox.Text = CStr(入力数字)
                    弾薬入力値 = CUInt(入力数字)
                End If
            End If
            入力数値.Dispose()
        Else
            根拠地メッセージTextBox.Text = "根拠地を選んでください"
        End If
    End Sub
#End Region
End Class
