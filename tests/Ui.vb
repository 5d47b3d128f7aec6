''' <summary>
''' Runs each test on one UI thread (the program's default form instances belong to the thread
''' that makes them), pumps its messages while waiting, and answers the program's message boxes.
''' </summary>
Friend Module Ui

    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Ui_Thread As Thread = Start_Thread()
    Private Answer_Timer As Windows.Forms.Timer
    Public Answered As New List(Of String)

    Private Function Start_Thread() As Thread
        ' The settings the tests save go to a folder of their own, not to the user's.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "LowResTimer11.Tests")
        If IO.Directory.Exists(Folder) Then IO.Directory.Delete(Folder, True)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Folder)
        Dim T As New Thread(Sub()
                                For Each A In Work.GetConsumingEnumerable()
                                    A()
                                Next
                            End Sub)
        T.SetApartmentState(ApartmentState.STA)
        T.IsBackground = True
        T.Start()
        Return T
    End Function

    Public ReadOnly Property Forms As Low_Res_Timer11.My.MyProject.MyForms
        Get
            Return Low_Res_Timer11.My.MyProject.Forms
        End Get
    End Property

    Public ReadOnly Property Settings As Low_Res_Timer11.My.MySettings
        Get
            Return Low_Res_Timer11.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Runs a test body on the UI thread with every form of the last test gone.</summary>
    Public Sub Run(ByVal Body As Action)
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         For Each Field In Forms.GetType().GetFields()
                             If TypeOf Field.GetValue(Forms) Is Form Then CType(Field.GetValue(Forms), Form).Dispose()
                         Next
                         Answered.Clear()
                         ' Counts that a new session of the program starts with.
                         Practice_Ends_Left = 0
                         Duration_Restart_Flag = False
                         Number_of_Beeps = 0
                         Body()
                     Catch Ex As Exception
                         Failure = Ex
                     Finally
                         Done.Set()
                     End Try
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Throw New Exception(Failure.Message, Failure)
    End Sub

    Public Sub Pump(ByVal Milliseconds As Integer)
        Dim Until As Date = Now.AddMilliseconds(Milliseconds)
        Do While Now < Until
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Pumps until the condition holds; fails after the given seconds.</summary>
    Public Sub WaitFor(ByVal Condition As Func(Of Boolean), ByVal Seconds As Integer)
        Dim Until As Date = Now.AddSeconds(Seconds)
        Do Until Condition()
            If Now > Until Then Throw New TimeoutException("condition not met in " & Seconds & " s")
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Pumps until the condition holds and gives each value the watched expression took, in order,
    ''' repeats left out.
    ''' </summary>
    Public Function Watch(Of T)(ByVal Value As Func(Of T), ByVal Condition As Func(Of Boolean), ByVal Seconds As Integer) As List(Of T)
        Dim Seen As New List(Of T) From {Value()}
        WaitFor(Function()
                    If Not Value().Equals(Seen.Last()) Then Seen.Add(Value())
                    Return Condition()
                End Function, Seconds)
        Return Seen
    End Function

    ''' <summary>
    ''' Answers every message box that opens from now on with the given result and records its
    ''' text in Answered.
    ''' </summary>
    Public Sub Answer(ByVal Result As DialogResult)
        If Answer_Timer Is Nothing Then
            Answer_Timer = New Windows.Forms.Timer With {.Interval = 50}
            AddHandler Answer_Timer.Tick, Sub()
                                              For Each F As Form In Application.OpenForms.Cast(Of Form).ToList()
                                                  If F.GetType().Name = "MessageBoxForm" Then
                                                      Answered.Add(F.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(F))
                                                      F.DialogResult = CType(Answer_Timer.Tag, DialogResult)
                                                  End If
                                              Next
                                          End Sub
        End If
        Answer_Timer.Tag = Result
        Answer_Timer.Enabled = True
    End Sub

    ''' <summary>
    ''' Counts the blasts that the timer screen's Beep_Timer plays, in groups: a group ends when no
    ''' blast is left, so each Buzzer call makes one group. The last group is the one still open.
    ''' </summary>
    Public Function Listen(ByVal Screen As Low_Res_Timer11.Form4) As List(Of Integer)
        Dim Groups As New List(Of Integer) From {0}
        AddHandler Screen.Beep_Timer.Tick, Sub()
                                               ' The tick that plays a blast leaves its interval at one second.
                                               If Screen.Beep_Timer.Interval = 1000 Then
                                                   Groups(Groups.Count - 1) += 1
                                                   If Number_of_Beeps = 0 Then Groups.Add(0)
                                               End If
                                           End Sub
        Return Groups
    End Function

    ''' <summary>Runs the action once, after the given milliseconds, from the message loop.</summary>
    Public Sub Later(ByVal Milliseconds As Integer, ByVal Action As Action)
        Dim T As New Windows.Forms.Timer With {.Interval = Milliseconds}
        AddHandler T.Tick, Sub()
                               T.Dispose()
                               Action()
                           End Sub
        T.Start()
    End Sub

    ''' <summary>Presses a key on a form, as its KeyDown sees it.</summary>
    Public Sub Press(ByVal Target As Form, ByVal Key As Keys)
        Invoke(Target, "OnKeyDown", New KeyEventArgs(Key))
    End Sub

    ''' <summary>Calls a private member of a form, as its own event would.</summary>
    Public Function Invoke(ByVal Target As Object, ByVal Name As String, ParamArray Args() As Object) As Object
        Return Target.GetType().GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.Instance).Invoke(Target, Args)
    End Function

    ''' <summary>The wave-out volume that the winmm stand-in holds.</summary>
    Public Function Volume() As Integer
        Dim V As Integer
        waveOutGetVolume(0, V)
        Return V
    End Function

End Module
