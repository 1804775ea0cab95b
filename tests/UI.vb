<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's main form, the default instance of Form1, on one thread with its message
''' loop, as the program does, and answers the dialogs that the program opens.
''' </summary>
Friend Module UI
    Friend Dir As String = Path.Combine(Path.GetTempPath(), "selrerio-tests-" & Process.GetCurrentProcess().Id)
    Friend Main As Form1
    ' Captions of the dialogs answered, in order.
    Friend Seen As New List(Of String)
    Private ReadOnly Answers As New Queue(Of String())
    Private ReadOnly Started As New ManualResetEvent(False)

    Private Thread As Thread

    ''' <summary>Runs the steps on the form's thread; a dialog they open is answered in turn.</summary>
    Friend Sub Run(ByVal steps As Action)
        If Thread Is Nothing Then Start()
        Main.Invoke(steps)
        SyncLock Answers
            Assert.True(Answers.Count = 0, "a dialog that was to be answered did not open")
        End SyncLock
    End Sub

    Private Sub Start()
        Directory.CreateDirectory(Dir)
        Environment.SetEnvironmentVariable("MIDI_STANDIN_IMAGE", Path.Combine(Dir, "image"))
        Environment.SetEnvironmentVariable("MIDI_STANDIN_LOG", Path.Combine(Dir, "log"))
        Thread = New Thread(
            Sub()
                Main = SelreRio.My.MyProject.Forms.Form1
                Dim timer As New System.Windows.Forms.Timer() With {.Interval = 50}
                AddHandler timer.Tick, AddressOf AnswerDialog
                AddHandler timer.Tick, Sub() If Main.TabControl1.Visible Then Started.Set()
                timer.Start()
                Application.Run(Main)
            End Sub)
        Thread.IsBackground = True
        Thread.Start()
        Started.WaitOne()
    End Sub

    ''' <summary>Queues the answer to the next dialog: its button, and for a file dialog the file name.</summary>
    Friend Sub Answer(ByVal button As String, Optional ByVal fileName As String = Nothing)
        SyncLock Answers
            Answers.Enqueue({button, fileName})
        End SyncLock
    End Sub

    Private Sub AnswerDialog(sender As Object, e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not dialog.Modal Then Continue For
            Dim reply As String()
            SyncLock Answers
                reply = If(Answers.Count = 0, Nothing, Answers.Dequeue())
            End SyncLock
            ' A dialog that no test expects is closed, so that the test fails instead of waiting.
            Seen.Add(If(reply Is Nothing, "unexpected ", "") & dialog.Text)
            If reply Is Nothing Then
                dialog.Close()
                Continue For
            End If
            For Each c As Control In dialog.Controls
                If reply(1) IsNot Nothing AndAlso TypeOf c Is ComboBox Then c.Text = reply(1)
            Next
            For Each c As Control In dialog.Controls
                If TypeOf c Is Button AndAlso c.Text = reply(0) Then CType(c, Button).PerformClick()
            Next
        Next
    End Sub

    ''' <summary>Waits, with the form's loop running, until the condition holds.</summary>
    Friend Sub WaitUntil(ByVal condition As Func(Of Boolean))
        Dim limit As Date = Now.AddSeconds(20)
        Dim done As Boolean = False
        Do Until done Or Now > limit
            Thread.Sleep(50)
            Main.Invoke(Sub() done = condition())
        Loop
        Assert.True(done, "timed out")
    End Sub

    ''' <summary>Raises a control's event the way a user's click or key does, e.g. "OnMouseClick".</summary>
    Friend Sub Raise(ByVal control As Control, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        If args Is Nothing Then args = New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)
        control.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {args.GetType()}, Nothing).Invoke(control, {args})
    End Sub

    ''' <summary>Selects an item of a list and clicks it.</summary>
    Friend Sub ClickItem(ByVal list As ListBox, ByVal index As Integer, Optional ByVal method As String = "OnMouseClick")
        list.SelectedIndex = index
        Raise(list, method)
    End Sub

    ''' <summary>Types a text into a box: the text, then the key release that the handlers take.</summary>
    Friend Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        Raise(box, "OnKeyUp", New KeyEventArgs(Keys.A))
    End Sub

    ''' <summary>The text of bytes of a row of the image.</summary>
    Friend Function Bytes(ByVal row As Integer, ByVal start As Integer, ByVal length As Integer) As String
        Dim text As String = ""
        For i As Integer = start To start + length - 1
            text &= Chr(SysExBuffer(row, i))
        Next
        Return text
    End Function
End Module
