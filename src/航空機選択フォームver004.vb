''' <summary>
''' Lets the user pick an aircraft from the owning MainForm's name and index tables, then writes the
''' chosen aircraft's code back to that form. On load it shows one of two groups, chosen by 選択,
''' fills the category list for that group and lists every aircraft in the group. Ticking the
''' checkbox enables the category list, and picking a category re-lists only aircraft whose type
''' code in MainForm.SaveData matches. Each listed row's index entries are copied into a buffer in
''' list order, so a selected row maps straight to an aircraft code. Owner must be a MainForm,
''' because every lookup casts Owner to it.
''' </summary>
Public Class 航空機選択フォームver004
    Public Opener As Form
    Public FormNumber As Integer = 0
    Public 入力以前の文字 As String
    ''' <summary>
    ''' Previous aircraft code; the OK button refuses a selection equal to it.
    ''' </summary>
    Public 入力以前の数値 As Integer
    Public 他に伝えたい数値1 As Integer
    Public 他に伝えたい文字1 As String = ""
    ''' <summary>
    ''' 0 selects the first row of the category tables and name-table range 0–47; any other value
    ''' selects row 1 and range 48–80.
    ''' </summary>
    Public 選択 As Integer = 0
    Dim 航空機選択軍(1) As String
    Dim 航空機選択機種(1, 11) As String
    ''' <summary>
    ''' Type codes compared against SaveData values, in the same order as the names in 航空機選択機種; row
    ''' 1 columns 6–11 are 0.
    ''' </summary>
    Dim 航空機選択機種コード(1, 11) As Integer
    ''' <summary>
    ''' Column = position in ComboBox1, rows 0–2 = the MainForm index entries of that aircraft; row
    ''' 2 is read as the aircraft code. At most 48 columns are filled, which fits the 81 allocated.
    ''' </summary>
    Dim 航空機名インデックスバッファ(2, 80) As UInteger

    Dim 航空機選択軍フィルターチェック As Integer = 1
    ''' <summary>
    ''' 1 only while the checkbox is ticked; the category handler filters only then.
    ''' </summary>
    Dim 航空機選択機種フィルターチェック As Integer = 0
    Dim 航空機コード As Integer

    Private Sub 航空機選択フォームver004_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        航空機選択フォームver004Label4.Text = "生産航空機　選択  工場：" & 他に伝えたい数値1
        航空機選択軍セット()
        航空機選択機種セット(選択)
        If 選択 = 0 Then
            航空機名データセット(0, 0, 0)
        Else
            航空機名データセット(2, 1, 0)
        End If
    End Sub

    Private Sub 航空機選択軍セット()
        If 選択 = 0 Then
            航空機選択TextBox1.Text = "海軍機"
        Else
            航空機選択TextBox1.Text = "陸軍機"
        End If

    End Sub

    ''' <summary>
    ''' The parameter shadows the field of the same name. Simple style keeps the category list
    ''' inert, and its handler ignores changes, until the checkbox switches it to DropDown.
    ''' </summary>
    Private Sub 航空機選択機種セット(選択 As Integer)
        Dim i As Integer


        航空機選択機種(0, 0) = "陸上戦闘機"
        航空機選択機種(0, 1) = "重戦闘機"
        航空機選択機種(0, 2) = "艦上戦闘機"
        航空機選択機種(0, 3) = "重爆撃機"
        航空機選択機種(0, 4) = "艦上爆撃機"
        航空機選択機種(0, 5) = "艦上攻撃機"
        航空機選択機種(0, 6) = "対潜哨戒機"
        航空機選択機種(0, 7) = "艦上偵察機"
        航空機選択機種(0, 8) = "水上偵察機"
        航空機選択機種(0, 9) = "水上偵察機(潜水艦搭載)"
        航空機選択機種(0, 10) = "飛行艇"
        航空機選択機種(0, 11) = "陸上輸送機"

        航空機選択機種(1, 0) = "陸上戦闘機"
        航空機選択機種(1, 1) = "重戦闘機"
        航空機選択機種(1, 2) = "軽爆撃機"
        航空機選択機種(1, 3) = "重爆撃機"
        航空機選択機種(1, 4) = "陸上偵察機"
        航空機選択機種(1, 5) = "陸上輸送機"
        航空機選択機種(1, 6) = ""
        航空機選択機種(1, 7) = ""
        航空機選択機種(1, 8) = ""
        航空機選択機種(1, 9) = ""
        航空機選択機種(1, 10) = ""
        航空機選択機種(1, 11) = ""

        航空機選択機種コード(0, 0) = 1
        航空機選択機種コード(0, 1) = 17
        航空機選択機種コード(0, 2) = 33
        航空機選択機種コード(0, 3) = 67
        航空機選択機種コード(0, 4) = 83
        航空機選択機種コード(0, 5) = 195
        航空機選択機種コード(0, 6) = 99
        航空機選択機種コード(0, 7) = 115
        航空機選択機種コード(0, 8) = 131
        航空機選択機種コード(0, 9) = 147
        航空機選択機種コード(0, 10) = 163
        航空機選択機種コード(0, 11) = 179

        航空機選択機種コード(1, 0) = 1
        航空機選択機種コード(1, 1) = 17
        航空機選択機種コード(1, 2) = 51
        航空機選択機種コード(1, 3) = 67
        航空機選択機種コード(1, 4) = 99
        航空機選択機種コード(1, 5) = 179
        航空機選択機種コード(1, 6) = 0
        航空機選択機種コード(1, 7) = 0
        航空機選択機種コード(1, 8) = 0
        航空機選択機種コード(1, 9) = 0
        航空機選択機種コード(1, 10) = 0
        航空機選択機種コード(1, 11) = 0

        航空機選択ComboBox2.DropDownStyle = ComboBoxStyle.Simple
        航空機選択ComboBox2.ResetText()
        航空機選択ComboBox2.Items.Clear()


        ' Values other than 0 and 1 leave the category list empty.
        Select Case 選択
            Case 0
                For i = 0 To 11
                    航空機選択ComboBox2.Items.Add(航空機選択機種(0, i))
                Next
            Case 1
                For i = 0 To 5
                    航空機選択ComboBox2.Items.Add(航空機選択機種(1, i))
                Next
        End Select


    End Sub

    ''' <summary>
    ''' Sets 0 and 1 cover name-table indices 0–47, sets 2 and 3 cover 48–80; odd sets filter by the
    ''' code at row 軍選択, column 機種選択 of 航空機選択機種コード, even sets list everything.
    ''' </summary>
    Private Sub 航空機名データセット(セットナンバー As Integer, 軍選択 As Integer, 機種選択 As Integer)
        Dim A航空機選択フォームversion004 As MainForm = DirectCast(Owner, MainForm)
        Dim 起点インデックス As Integer
        Dim 調査セット数 As Integer
        Dim 機種コード As UInteger

        航空機選択ComboBox1.Items.Clear()
        Select Case セットナンバー
            Case 0
                起点インデックス = 0
                調査セット数 = 48
                Call 航空機全調査(A航空機選択フォームversion004.航空機データ起点インデックス, 調査セット数, 起点インデックス)
                航空機選択ComboBox1.ResetText()
            Case 1
                起点インデックス = 0
                調査セット数 = 48
                機種コード = 航空機選択機種コード(軍選択, 機種選択)
                Call 航空機機種別比較調査(A航空機選択フォームversion004.航空機データ起点インデックス, 調査セット数, 機種コード, 起点インデックス)
                航空機選択ComboBox1.ResetText()
            Case 2
                起点インデックス = 48
                調査セット数 = 81
                Call 航空機全調査(4367, 調査セット数, 起点インデックス)
                航空機選択ComboBox1.ResetText()
            Case 3
                起点インデックス = 48
                調査セット数 = 81
                機種コード = 航空機選択機種コード(軍選択, 機種選択)
                Call 航空機機種別比較調査(4367, 調査セット数, 機種コード, 起点インデックス)
                航空機選択ComboBox1.ResetText()
        End Select

    End Sub

    ''' <summary>
    ''' Adds names from index_1 through 調査数 - 1 and stores their index entries from buffer column 0
    ''' upward; for set 2, indices 48–80 give 33 entries in columns 0–32.
    ''' </summary>
    Private Sub 航空機全調査(x_index As Integer, 調査数 As Integer, index_1 As Integer)
        Dim counter As Object
        Dim count1 As Integer
        Dim index_2 As Integer
        Dim A航空機選択フォームversion004 As MainForm
        counter = 0

        index_2 = index_1
        A航空機選択フォームversion004 = Owner

        For count1 = index_2 To 調査数 - 1
            航空機選択ComboBox1.Items.Add(A航空機選択フォームversion004.航空機名(index_1))
            航空機名インデックスバッファ(0, CInt(counter)) = A航空機選択フォームversion004.航空機名インデックス(0, index_1)
            航空機名インデックスバッファ(1, CInt(counter)) = A航空機選択フォームversion004.航空機名インデックス(1, index_1)
            航空機名インデックスバッファ(2, CInt(counter)) = A航空機選択フォームversion004.航空機名インデックス(2, index_1)
            counter += 1
            x_index = x_index + 90
            index_1 = index_1 + 1
        Next

    End Sub

    ''' <summary>
    ''' Each aircraft's type code is read from SaveData at x_index, stepping 90 per aircraft, so
    ''' with start B the third aircraft's code is at B + 180. counter only advances on a match,
    ''' keeping buffer columns aligned with list positions.
    ''' </summary>
    Private Sub 航空機機種別比較調査(x_index As Integer, 調査数 As Integer, 比較 As Integer, index_1 As Integer)
        Dim 航空機機種コード As Integer
        Dim counter As Object
        Dim count1 As Integer
        Dim index_2 As Integer
        Dim A航空機選択フォームversion004 As MainForm

        counter = 0
        index_2 = index_1
        A航空機選択フォームversion004 = Owner

        For count1 = index_2 To 調査数 - 1
            航空機機種コード = A航空機選択フォームversion004.SaveData(x_index)
            If 航空機機種コード = 比較 Then
                航空機選択ComboBox1.Items.Add(A航空機選択フォームversion004.航空機名(index_1))
                航空機名インデックスバッファ(0, CInt(counter)) = A航空機選択フォームversion004.航空機名インデックス(0, index_1)
                航空機名インデックスバッファ(1, CInt(counter)) = A航空機選択フォームversion004.航空機名インデックス(1, index_1)
                航空機名インデックスバッファ(2, CInt(counter)) = A航空機選択フォームversion004.航空機名インデックス(2, index_1)
                counter += 1
            End If
            x_index = x_index + 90
            index_1 = index_1 + 1
        Next
    End Sub

    ''' <summary>
    ''' The list index is used directly as a buffer column, which holds because both were filled in
    ''' the same order.
    ''' </summary>
    Private Sub 航空機選択ComboBox1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles 航空機選択ComboBox1.SelectedIndexChanged
        If 航空機選択ComboBox1.SelectedIndex <> -1 Then
            Dim 位置 As Integer
            位置 = 航空機選択ComboBox1.SelectedIndex
            航空機コード = 航空機名インデックスバッファ(2, 位置)
        End If

    End Sub

    Private Sub 航空機選択ComboBox2_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles 航空機選択ComboBox2.SelectedIndexChanged
        ' Filters only while the checkbox is ticked, which both switches the style to DropDown and
        ' sets the flag.
        If 航空機選択ComboBox2.DropDownStyle <> ComboBoxStyle.Simple AndAlso 航空機選択機種フィルターチェック = 1 Then
            If 航空機選択ComboBox2.SelectedIndex <> -1 Then
                ' The selected category index is used as the column in the code table, matching
                ' the order items were added.
                If 選択 = 0 Then
                    Call 航空機名データセット(1, 0, 航空機選択ComboBox2.SelectedIndex)
                Else
                    Call 航空機名データセット(3, 1, 航空機選択ComboBox2.SelectedIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unticking clears the category text and restores the unfiltered list for the current group.
    ''' </summary>
    Private Sub 航空機選択CheckBox1_CheckedChanged(sender As Object, e As System.EventArgs) Handles 航空機選択CheckBox1.CheckedChanged
        If 航空機選択CheckBox1.Checked = True Then
            航空機選択機種フィルターチェック = 1
            航空機選択ComboBox2.DropDownStyle = ComboBoxStyle.DropDown
        Else
            航空機選択機種フィルターチェック = 0
            航空機選択ComboBox2.DropDownStyle = ComboBoxStyle.Simple
            航空機選択ComboBox2.ResetText()

            If 選択 = 0 Then
                Call 航空機名データセット(0, 0, 0)
                航空機選択ComboBox2.ResetText()
                航空機選択ComboBox1.ResetText()

            Else
                Call 航空機名データセット(2, 1, 0)
                航空機選択ComboBox2.ResetText()
                航空機選択ComboBox1.ResetText()
            End If
        End If
    End Sub

    Private Sub 航空機選択Button1_Click(sender As System.Object, e As System.EventArgs) Handles 航空機選択Button1.Click
        Dim A航空機選択フォームversion004 As MainForm = DirectCast(Owner, MainForm)
        If 航空機選択ComboBox1.SelectedIndex <> -1 Then
            ' Rejects choosing the aircraft already in use; the dialog stays open.
            If 航空機コード = 入力以前の数値 Then
                MsgBox("航空機が同じです")
            Else
                ' The result travels back through MainForm.入力数字, and DialogResult OK tells the
                ' caller to read it.
                A航空機選択フォームversion004.入力数字 = 航空機コード
                Me.DialogResult = DialogResult.OK
                Me.Close()
            End If
        Else
            MsgBox("航空機を選択してください")
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing 入力数字 or setting DialogResult to OK.
    ''' </summary>
    Private Sub 航空機選択Button2_Click(sender As System.Object, e As System.EventArgs) Handles 航空機選択Button2.Click
        Me.Close()
    End Sub

End Class
