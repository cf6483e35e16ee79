<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one STA thread with a Windows Forms message pump, because the program's
''' default form instances (My.Forms) belong to the thread that first asks for them.
''' </summary>
Friend Module UiThread

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each a As Action In Work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Friend Sub OnUi(ByVal body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim
            Work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Friend ReadOnly Property Forms() As Global.Staggered_Speech_2009.My.MyProject.MyForms
        Get
            Return Global.Staggered_Speech_2009.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>No form of the program left, and the clipboard empty.</summary>
    Friend Sub Reset()
        Forms.GroupA = Nothing
        Forms.GroupE = Nothing
        Forms.GroupI = Nothing
        Forms.GroupO = Nothing
        Forms.GroupU = Nothing
        Forms.EditMessage = Nothing
        Forms.AboutBox = Nothing
        Forms.MainForm = Nothing
        Clipboard.Clear()
    End Sub

    ''' <summary>A fresh main window as at program start, no other form open, clipboard empty.</summary>
    Friend Function Start() As Global.Staggered_Speech_2009.MainForm
        Reset()
        Forms.MainForm.Show()
        Pump(50)
        Return Forms.MainForm
    End Function

    Friend Sub Pump(ByVal milliseconds As Integer)
        PumpUntil(Function() False, milliseconds)
    End Sub

    Friend Function PumpUntil(ByVal condition As Func(Of Boolean), ByVal milliseconds As Integer) As Boolean
        Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
        Do
            Application.DoEvents()
            If condition() Then Return True
            Thread.Sleep(10)
        Loop While watch.ElapsedMilliseconds < milliseconds
        Return condition()
    End Function

    ''' <summary>What the speech stand-in wrote to standard output while the action ran.</summary>
    Friend Function Spoken(ByVal action As Action) As String()
        Dim before As TextWriter = Console.Out
        Dim said As New StringWriter
        Console.SetOut(said)
        Try
            action()
        Finally
            Console.SetOut(before)
        End Try
        Return said.ToString().Split(New String() {Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>
    ''' Answers the dialogs that the next click opens, one step each, in order: Mono draws message
    ''' boxes and file dialogs as managed forms, which a timer finds in Application.OpenForms.
    ''' </summary>
    Friend Sub Answer(ByVal ParamArray steps() As Action(Of Form))
        Dim answered As New List(Of Form)
        Dim ticker As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler ticker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms
                                        If f.Visible AndAlso f.GetType().Namespace = "System.Windows.Forms" AndAlso Not answered.Contains(f) Then
                                            answered.Add(f)
                                            steps(answered.Count - 1)(f)
                                            If answered.Count = steps.Length Then ticker.Dispose()
                                            Exit For
                                        End If
                                    Next
                                End Sub
        ticker.Start()
    End Sub

    Friend Function Press(ByVal text As String) As Action(Of Form)
        Return Sub(f) f.Controls.OfType(Of Button)().First(Function(b) b.Text = text).PerformClick()
    End Function

    ''' <summary>Types a path into a file dialog's file name box and presses Save or Open.</summary>
    Friend Function ChooseFile(ByVal path As String, ByVal button As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                   Press(button)(f)
               End Sub
    End Function

    ''' <summary>Reads a message box's text, then presses its OK button.</summary>
    Friend Function ReadAndOk(ByVal shown As List(Of String)) As Action(Of Form)
        Return Sub(f)
                   shown.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                   Press("OK")(f)
               End Sub
    End Function

    ''' <summary>Raises a control's MouseEnter or MouseLeave as the pointer would.</summary>
    Friend Sub Hover(ByVal target As Control, ByVal entering As Boolean)
        Dim name As String = If(entering, "OnMouseEnter", "OnMouseLeave")
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub
End Module
