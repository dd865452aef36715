Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the program's forms on one UI thread (the forms' default instances belong to the thread that made them)
''' and answers what they show modally: message boxes (their texts are kept in Messages) and dialogs a test waits for.
''' </summary>
Public Module Ui
    Public ReadOnly Messages As New List(Of String)
    Private ReadOnly Answers As New Queue(Of DialogResult)
    Private ReadOnly Dialogs As New List(Of KeyValuePair(Of String, Action(Of Form)))
    Private invoker As Control

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                invoker = New Control()
                                invoker.CreateControl()
                                Dim handle As IntPtr = invoker.Handle
                                Dim timer As New System.Windows.Forms.Timer()
                                timer.Interval = 50
                                AddHandler timer.Tick, AddressOf Tick
                                timer.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    ''' <summary>Runs the action on the UI thread, with the database started and the seeded user signed in.</summary>
    Public Sub Run(ByVal action As Action)
        TestDb.Start()
        If invoker Is Nothing Then Start()
        Messages.Clear()
        Answers.Clear()
        Dialogs.Clear()
        Dim failure As Exception = Nothing
        invoker.Invoke(New MethodInvoker(Sub()
                                             Try
                                                 RentalInventory.My.MyProject.Forms.frmMain.ToolStripStatusLabel5.Text = "admin"
                                                 action()
                                                 Pump()
                                             Catch ex As Exception
                                                 failure = ex
                                             Finally
                                                 For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                                     f.Close()
                                                 Next
                                             End Try
                                         End Sub))
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>The next message boxes are answered with these results, in order; later ones get their first button.</summary>
    Public Sub Answer(ByVal ParamArray results() As DialogResult)
        For Each r As DialogResult In results
            Answers.Enqueue(r)
        Next
    End Sub

    ''' <summary>When a form named formName (or of that class, e.g. PrintPreviewDialog) shows, the action runs on it (once).</summary>
    Public Sub WhenShown(ByVal formName As String, ByVal action As Action(Of Form))
        Dialogs.Add(New KeyValuePair(Of String, Action(Of Form))(formName, action))
    End Sub

    ''' <summary>Lets the UI thread handle its pending messages for a while.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 300)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                ' Mono's message box keeps its text and its buttons in private fields.
                Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
                ' Its buttons answer through handlers named after the result (OkClick, YesClick, NoClick …).
                If Answers.Count > 0 Then
                    f.GetType().GetMethod(Answers.Dequeue().ToString() & "Click", flags).Invoke(f, {Nothing, EventArgs.Empty})
                Else
                    CType(f.GetType().GetField("buttons", flags).GetValue(f), Button())(0).PerformClick()
                End If
                Continue For
            End If
            Dim match = Dialogs.FirstOrDefault(Function(d) d.Key = f.Name OrElse d.Key = f.GetType().Name)
            If match.Value IsNot Nothing Then
                Dialogs.Remove(match)
                ' Run after this Tick returns: a timer does not tick again while its handler runs.
                invoker.BeginInvoke(match.Value, f)
            End If
        Next
    End Sub

    ''' <summary>Picks an item of a drop-down list by the text the list offers (Mono takes any text set as SelectedItem).</summary>
    Public Sub Choose(ByVal box As ToolStripComboBox, ByVal item As String)
        Assert.Contains(item, box.Items.Cast(Of String)())
        box.SelectedItem = item
    End Sub
End Module
