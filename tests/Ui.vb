Imports System.Reflection
Imports System.Linq
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test against the real MainForm on its own UI thread, fires the controls' events as a user's click would,
''' and answers the modal dialogs that the handlers open, from a timer on that thread.
''' </summary>
Public Module Ui
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly answered As New List(Of Form)
    Private timer As System.Windows.Forms.Timer
    ''' <summary>The texts of the message boxes answered so far.</summary>
    Public Messages As New List(Of String)
    Private ReadOnly Unexpected As New List(Of String)

    Public Sub Run(body As Action(Of MainForm))
        Dim failure As Exception = Nothing
        Dim t As New Thread(
            Sub()
                Try
                    timer = New System.Windows.Forms.Timer()
                    timer.Interval = 50
                    AddHandler timer.Tick, AddressOf Tick
                    timer.Start()
                    Using main As New MainForm()
                        main.Show()
                        Application.DoEvents()
                        body(main)
                        If answers.Count > 0 Then Throw New Exception(answers.Count & " dialog answers were not used")
                        If Unexpected.Count > 0 Then Throw New Exception("Unexpected dialog: " & String.Join(" / ", Unexpected))
                    End Using
                Catch ex As Exception
                    failure = ex
                Finally
                    ' Disposed here, on their own thread; Mono's finalizer fails on a dialog that still has an owner.
                    For Each f In answered
                        f.Dispose()
                    Next
                    answers.Clear()
                    answered.Clear()
                    Messages.Clear()
                    Unexpected.Clear()
                    If timer IsNot Nothing Then timer.Dispose()
                    timer = Nothing
                End Try
            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Function NewFolder() As String
        Return IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>File > Open on a save the generator wrote.</summary>
    Public Sub Open(main As MainForm, save As SaveFile)
        Answer(FileName(save.Write(NewFolder())))
        Click(main.開くOToolStripMenuItem1)
        Assert.True(main.TabControl1.Enabled)
    End Sub

    Public Function U16(main As MainForm, address As Integer) As Integer
        Return main.SaveData(address) + 256 * main.SaveData(address + 1)
    End Function

    Public Function U32(main As MainForm, address As Integer) As Long
        Return U16(main, address) + 65536L * U16(main, address + 2)
    End Function

    ''' <summary>Calls a control's protected On… method, as the control does when the user acts on it.</summary>
    Public Sub Fire(target As Object, method As String, Optional args As EventArgs = Nothing)
        Dim m As MethodInfo = target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        Try
            m.Invoke(target, New Object() {If(args, EventArgs.Empty)})
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    Public Sub Click(target As Object)
        Fire(target, "OnClick")
    End Sub

    Public Sub MouseClick(target As Control)
        Fire(target, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>Queues answers for the next modal dialogs, in the order they open.</summary>
    Public Sub Answer(ParamArray actions() As Action(Of Form))
        For Each a In actions
            answers.Enqueue(a)
        Next
    End Sub

    Private Sub Tick(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible AndAlso Not answered.Contains(f) Then
                answered.Add(f)
                If answers.Count > 0 Then
                    ' Posted, so that the timer is free to answer a dialog that this answer opens in turn.
                    Dim action = answers.Dequeue()
                    f.BeginInvoke(New MethodInvoker(
                        Sub()
                            Try
                                action(f)
                            Catch ex As Exception
                                Unexpected.Add(ex.Message)
                                f.Close()
                            End Try
                        End Sub))
                Else
                    ' A dialog nobody expected is closed, so the test fails instead of hanging.
                    Ok.Invoke(f)
                    Unexpected.Add(Messages.Last())
                End If
                Exit Sub
            End If
        Next
    End Sub

    Public Function Find(f As Control, name As String) As Control
        Return f.Controls.Find(name, True).FirstOrDefault()
    End Function

    ''' <summary>Picks an item of the dialog's combo box and presses its OK button; a refused dialog is then closed.</summary>
    Public Function Choose(item As String, Optional combo As String = Nothing, Optional ok As String = "ＯＫ_Button") As Action(Of Form)
        Return Sub(f)
                   Dim box As ComboBox = If(combo Is Nothing, f.Controls.OfType(Of ComboBox)().First(), CType(Find(f, combo), ComboBox))
                   box.SelectedIndex = box.Items.IndexOf(item)
                   Click(Find(f, ok))
                   If f.Visible Then f.Close()
               End Sub
    End Function

    ''' <summary>Moves the number dialog's slider to n and presses OK; a refused dialog is then closed.</summary>
    Public Function Number(n As Integer) As Action(Of Form)
        Return Sub(f)
                   Dim bar As TrackBar = CType(Find(f, "数値入力TrackBar"), TrackBar)
                   bar.Value = n
                   Fire(bar, "OnScroll")
                   Click(Find(f, "数値入力ＯＫ_Button"))
                   If f.Visible Then f.Close()
               End Sub
    End Function

    ''' <summary>Presses the named button of a dialog, and closes it if it is still open (a refusal then cancels).</summary>
    Public Function Press(button As String) As Action(Of Form)
        Return Sub(f)
                   Click(Find(f, button))
                   If f.Visible Then f.Close()
               End Sub
    End Function

    ''' <summary>Closes a message box, keeping its text.</summary>
    Public ReadOnly Property Ok As Action(Of Form)
        Get
            Return Sub(f)
                       Dim field = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                       Messages.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                       f.Close()
                   End Sub
        End Get
    End Property

    ''' <summary>Answers the file dialog with a full path, or cancels it when path is Nothing.</summary>
    Public Function FileName(path As String) As Action(Of Form)
        Return Sub(f)
                   Dim buttons = f.Controls.OfType(Of Button)()
                   If path Is Nothing Then
                       Click(buttons.First(Function(b) b.Text = "Cancel"))
                   Else
                       f.Controls.OfType(Of ComboBox)().Where(Function(c) c.GetType() Is GetType(ComboBox)).ElementAt(1).Text = path
                       Click(buttons.First(Function(b) b.Text = "Open" OrElse b.Text = "Save"))
                   End If
               End Sub
    End Function
End Module
