Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs the tests on one thread with a message loop, as the program runs its forms, and answers
''' the dialogs that the forms show, as a user would.
''' </summary>
Friend Module Ui

    ''' <summary>The texts of the message boxes answered in the running test, in order.</summary>
    Friend Messages As List(Of String)
    Private Answers As Queue(Of Func(Of Form, Action))
    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)

    ''' <summary>
    ''' One thread runs every test, as the program has one UI thread: Mono posts all asynchronous
    ''' completions to the thread that made the first control.
    ''' </summary>
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim Started As New Thread(Sub()
                                      For Each Item In Work.GetConsumingEnumerable()
                                          Item()
                                      Next
                                  End Sub)
        Started.IsBackground = True
        Started.SetApartmentState(ApartmentState.STA)
        Started.Start()
        Return Started
    End Function

    Friend Sub Run(ByVal Test As Action)
        Dim Failure As Exception = Nothing
        Dim Finished As New ManualResetEventSlim()
        Work.Add(Sub()
                     Messages = New List(Of String)
                     Answers = New Queue(Of Func(Of Form, Action))
                     Dim Poll As New Windows.Forms.Timer With {.Interval = 50}
                     AddHandler Poll.Tick, AddressOf AnswerDialog
                     Poll.Start()
                     Try
                         Test()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         Poll.Dispose()
                         For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
                             Open.Dispose()
                         Next
                         Finished.Set()
                     End Try
                 End Sub)
        Assert.True(Finished.Wait(TimeSpan.FromMinutes(2)), "the test did not finish")
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    ''' <summary>Queues the button to press on the next message box; its text goes to Messages.</summary>
    Friend Sub Answer(ByVal ButtonText As String)
        Answers.Enqueue(Function(Box)
                            If Box.GetType().Name <> "MessageBoxForm" Then Return Nothing
                            Messages.Add(CStr(Box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Box)))
                            Return AddressOf Box.Controls.OfType(Of Button).First(Function(b) b.Text.Replace("&", "") = ButtonText).PerformClick
                        End Function)
    End Sub

    ''' <summary>Queues the file to type into the next open file dialog before pressing Open.</summary>
    Friend Sub Choose(ByVal Dialog As OpenFileDialog, ByVal FileName As String)
        Dim Field = Function(Name As String) GetType(FileDialog).GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Dialog)
        Answers.Enqueue(Function(Box)
                            If Box.GetType().Name <> "DialogForm" Then Return Nothing
                            DirectCast(Field("fileNameComboBox"), ComboBox).Text = FileName
                            Return AddressOf DirectCast(Field("openSaveButton"), Button).PerformClick
                        End Function)
    End Sub

    ''' <summary>Pumps messages until the condition holds; fails after the given seconds.</summary>
    Friend Sub WaitFor(ByVal Condition As Func(Of Boolean), Optional ByVal Seconds As Integer = 10)
        Dim Deadline As Date = Date.Now.AddSeconds(Seconds)
        Do Until Condition()
            If Date.Now > Deadline Then Throw New TimeoutException("condition not met in " & Seconds & " s")
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>The program's default form instances, as its own code calls them.</summary>
    Friend ReadOnly Property Forms As My.MyProject.MyForms
        Get
            Return My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Raises an unhandled error as a user can: Custom Charts opened from Options, with the Charts
    ''' folder removed, through the message loop, which hands the error to the program's application
    ''' object. Waits for the error report to show.
    ''' </summary>
    Friend Sub ShowErrorReport()
        Dim Charts As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Charts")
        If Directory.Exists(Charts) Then Directory.Delete(Charts, True)
        Assert.NotNull(My.MyProject.Application)
        ClickMenu(Forms.Form1.OptionsToolStripMenuItem)
        Forms.Options.BeginInvoke(New Action(Sub() Forms.Options.Button1.PerformClick()))
        WaitFor(Function() IsOpen("ErrorReport"))
    End Sub

    ''' <summary>Clicks an item of the main window's menu, with the main window shown.</summary>
    Friend Sub ClickMenu(ByVal Item As ToolStripMenuItem)
        Forms.Form1.Show()
        Item.PerformClick()
    End Sub

    Friend Function IsOpen(ByVal Name As String) As Boolean
        Return Application.OpenForms.Cast(Of Form).Any(Function(f) f.Name = Name AndAlso f.Visible)
    End Function

    Private Sub AnswerDialog(sender As Object, e As EventArgs)
        For Each Box As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not Box.Visible OrElse Answers.Count = 0 Then Continue For
            ' The button is pressed after this tick, since a timer does not tick inside its own handler.
            Dim Press As Action = Answers.Peek()(Box)
            If Press IsNot Nothing Then
                Answers.Dequeue()
                Box.BeginInvoke(Press)
            End If
        Next
    End Sub
End Module
