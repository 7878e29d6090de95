Imports System.Threading

''' <summary>
''' Starts the program once, as its Main does (My.Application.Run, main form frmOpening), on a
''' UI thread of its own, and runs test code on that thread, where the default form instances live.
''' </summary>
Friend Module App

    Private ReadOnly objLock As New Object
    Private thdUi As Thread
    Friend ReadOnly Errors As New List(Of Exception)

    ''' <summary>The program's default form instances (My.Forms), read on the UI thread.</summary>
    Friend ReadOnly Property F As Locomo70.My.MyProject.MyForms
        Get
            Return Locomo70.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Starts the program, or starts it again after it has quit.</summary>
    Friend Sub Start(<Runtime.CompilerServices.CallerMemberName> Optional strTest As String = "")
        Console.WriteLine(Now.ToString("HH:mm:ss ") & strTest)
        SyncLock objLock
            If thdUi Is Nothing Then
                File.Delete(Application.StartupPath & pubstr設定Ｆ名)
                AddHandler Application.ThreadException, Sub(s, e) Errors.Add(e.Exception)
            End If
            If thdUi IsNot Nothing AndAlso Not thdUi.IsAlive Then
                ' A restart begins from the module's first values, as a new process does.
                For Each fld In GetType(modLocomo70).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static)
                    If Not fld.IsLiteral Then fld.SetValue(Nothing, If(fld.FieldType.IsValueType, Activator.CreateInstance(fld.FieldType), Nothing))
                Next
                GetType(modLocomo70).TypeInitializer.Invoke(Nothing, Nothing)
            End If
            If thdUi Is Nothing OrElse Not thdUi.IsAlive Then
                thdUi = New Thread(Sub() Call New Locomo70.My.MyApplication().Run(New String() {}))
                thdUi.SetApartmentState(ApartmentState.STA)
                thdUi.IsBackground = True
                thdUi.Start()
            End If
        End SyncLock
        WaitFor(Function() F.frmTrain.Visible AndAlso pubstrTSW_列車運行 = "on", 30)
    End Sub

    ''' <summary>Runs code on the UI thread and hands back its result.</summary>
    Friend Function Ui(Of T)(fn As Func(Of T)) As T
        Do While Application.OpenForms.Count = 0
            Thread.Sleep(50)
        Loop
        Return CType(Application.OpenForms(0).Invoke(fn), T)
    End Function

    Friend Sub Ui(act As Action)
        Ui(Function()
               act()
               Return True
           End Function)
    End Sub

    ''' <summary>Waits, while the program's timers run, until the condition holds on the UI thread.</summary>
    Friend Sub WaitFor(cond As Func(Of Boolean), seconds As Integer)
        Dim dtmEnd As Date = Now.AddSeconds(seconds)
        Do Until Ui(cond)
            If Now > dtmEnd Then Throw New TimeoutException("condition not met in " & seconds & " s; the run: " & Ui(Function() RunState()))
            Thread.Sleep(100)
        Loop
    End Sub

    ''' <summary>The run's state, told when a wait fails.</summary>
    Private Function RunState() As String
        Return String.Join(" ", pubstrTSW_列車運行, pubsin運行速度, pubstrTSW_加速処理, pubstrTSW_減速処理, pubstr列車制御ＳＷ, pubstr信号色,
                           pubint全景場面番目, pubint全景場面子番, publng列車先頭位置, pubstr車両編成状況)
    End Function

    ''' <summary>Waits until the train runs at speed step 5 with no acceleration or deceleration going on.</summary>
    Friend Sub Steady()
        Dim fnSteady As Func(Of Boolean) = Function() pubstrTSW_列車運行 = "on" AndAlso pubsin運行速度 > 0 AndAlso
                    Not F.frmRemoCon.tim加速処理.Enabled AndAlso Not F.frmRemoCon.tim減速処理.Enabled
        WaitFor(fnSteady, 90)
        If pubint表示速度ボタン <> 5 Then
            Ui(Sub() F.frmRemoCon.cmd05速.PerformClick())
            WaitFor(fnSteady, 90)
        End If
    End Sub

    ''' <summary>Waits until the program has quit.</summary>
    Friend Sub WaitForQuit()
        Assert.True(thdUi.Join(30000))
    End Sub

    ''' <summary>Ticks a timer once, as its interval does.</summary>
    Friend Sub Tick(tim As Windows.Forms.Timer)
        GetType(Windows.Forms.Timer).GetMethod("OnTick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(tim, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Raises a mouse event (Down, Move or Up) on a control, as the mouse does.</summary>
    Friend Sub Mouse(ctl As Control, strEvent As String, x As Integer, y As Integer)
        GetType(Control).GetMethod("OnMouse" & strEvent, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
            .Invoke(ctl, New Object() {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ''' <summary>The settings file as the program last wrote it.</summary>
    Friend Function Settings() As String()
        Return File.ReadAllLines(Application.StartupPath & pubstr設定Ｆ名)
    End Function

    ''' <summary>Answers the next message box that the program shows, as a user would.</summary>
    Friend Sub Answer(result As DialogResult)
        Dim thd As New Thread(
            Sub()
                Dim dtmEnd As Date = Now.AddSeconds(30)
                Do While Now < dtmEnd
                    Try
                        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                            If frm.GetType().Name = "MessageBoxForm" AndAlso frm.Visible Then
                                frm.BeginInvoke(Sub() frm.DialogResult = result)
                                Return
                            End If
                        Next
                    Catch ex As InvalidOperationException
                    End Try
                    Thread.Sleep(100)
                Loop
            End Sub)
        thd.IsBackground = True
        thd.Start()
    End Sub

    ''' <summary>The stand-in's answer to an MCI status query.</summary>
    Friend Function McStatus(strAlias As String, strItem As String) As String
        Dim strReply As String = Space(128)
        mciSendString("status " & strAlias & " " & strItem, strReply, 128, 0)
        Return strReply.Trim()
    End Function

End Module
