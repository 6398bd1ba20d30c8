''' <summary>
''' Each test gets its own stand-in controller on a fresh serial line (socat), and runs its body on
''' the one thread that owns the program's windows, as the program's own message loop would.
''' </summary>
Public MustInherit Class StandIn
    Implements IDisposable

    Private Const LineDir As String = "/tmp/mgc100-tests"
    Friend Const Port As String = LineDir & "/port"
    Private Shared ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private Shared Worker As Threading.Thread
    Friend Shared ReadOnly Messages As New List(Of String)
    Private ReadOnly Socat As Process
    Private Controller As Process
    Private Shared Wired As Boolean

    Protected Sub New()
        IO.Directory.CreateDirectory(LineDir)
        IO.File.Delete(Port)
        IO.File.Delete(LineDir & "/ctrl")
        Socat = Process.Start("socat", "pty,raw,echo=0,link=" & LineDir & "/ctrl pty,raw,echo=0,link=" & Port)
        Do Until IO.File.Exists(Port) And IO.File.Exists(LineDir & "/ctrl")
            Threading.Thread.Sleep(20)
        Loop
        StartController()
        OnUi(Sub()
                 If Not Wired Then
                     Wired = True
                     Main.Show()
                     RemoveHandler Ev_MsgboxShow, AddressOf UI_MsgboxShow
                     AddHandler Ev_MsgboxShow, AddressOf Messages.Add
                 End If
                 ' Back to the start: the defaults on the first page.
                 fr.Close()
                 fr = Nothing
                 ReadValueFlag = False
                 Call Works()
                 Main.MenuGen.PerformClick()
                 Messages.Clear()
                 ComCmd = Nothing
                 ZK = Nothing
                 OperatePower = 0
                 Main.CmbPort.Text = Port
                 Main.BtnConnect.PerformClick()
                 Steps(1)
             End Sub)
    End Sub

    Friend Shared ReadOnly Property Main As FrmMain
        Get
            Return Global.MGC100.My.MyProject.Forms.FrmMain
        End Get
    End Property

    Friend Shared ReadOnly Property Password As InPW
        Get
            Return Global.MGC100.My.MyProject.Forms.InPW
        End Get
    End Property

    Protected Sub StartController()
        Dim Exe As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(StandIn).Assembly.Location), "../../../../../stubs/Controller/bin/Debug/net48/Controller.exe")
        Controller = Process.Start(New ProcessStartInfo("mono", Exe & " " & LineDir & "/ctrl") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        Assert.Equal("ready", Controller.StandardOutput.ReadLine())
    End Sub

    Protected Sub StopController()
        Controller.Kill()
        Controller.WaitForExit()
    End Sub

    ''' <summary>
    ''' Sets a register of the stand-in through its standard input.
    ''' </summary>
    Protected Sub SetRegister(ByVal Reg As Integer, ByVal Value As Integer)
        Controller.StandardInput.WriteLine("set " & Reg & " " & Value)
        Assert.Equal("ok", Controller.StandardOutput.ReadLine())
    End Sub

    ''' <summary>
    ''' Reads registers of the stand-in through the program's own ReadWriteData.
    ''' </summary>
    Protected Function Registers(ByVal Reg As Integer, ByVal Count As Integer) As UShort()
        Assert.True(ReadWriteData(ModAddr, 3, Reg, Count, 0))
        Return InData
    End Function

    ''' <summary>
    ''' Runs Main_Cycle once for each step given, as ComTimer's ticks would, and keeps the timer
    ''' from running further steps by itself.
    ''' </summary>
    Protected Shared Sub Steps(ParamArray Numbers() As Integer)
        For Each Number In Numbers
            WorkNum = Number - 1
            Main_Cycle()
            ComTimer.Enabled = False
        Next
    End Sub

    ''' <summary>
    ''' Lets the windows handle their events (page timers) for a while.
    ''' </summary>
    Protected Shared Sub Pump(ByVal Milliseconds As Integer)
        Dim Watch As Stopwatch = Stopwatch.StartNew()
        Do While Watch.ElapsedMilliseconds < Milliseconds
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Runs Action once, as soon as Window is shown.
    ''' </summary>
    Protected Shared Sub WhenShown(ByVal Window As Form, ByVal Action As Action)
        Dim Clock As New Timer With {.Interval = 50}
        AddHandler Clock.Tick, Sub()
                                   If Not Window.Visible Then Return
                                   Clock.Stop()
                                   Action()
                               End Sub
        Clock.Start()
    End Sub

    ''' <summary>
    ''' Answers the next password box with Text: 确定, then 取消 if the box stays open.
    ''' </summary>
    Protected Shared Sub Answer(ByVal Text As String)
        WhenShown(Password, Sub()
                                Password.TextBox1.Text = Text
                                Password.BtnOK.PerformClick()
                                If Password.Visible Then Password.BtnCancel.PerformClick()
                            End Sub)
    End Sub

    ''' <summary>
    ''' Runs Body on the windows' thread and waits for it; a failure there fails the test.
    ''' </summary>
    Protected Shared Sub OnUi(ByVal Body As Action)
        If Worker Is Nothing Then
            Worker = New Threading.Thread(Sub()
                                              For Each Item In Work.GetConsumingEnumerable()
                                                  Item()
                                              Next
                                          End Sub) With {.IsBackground = True}
            Worker.SetApartmentState(Threading.ApartmentState.STA)
            Worker.Start()
        End If
        Dim Failure As Exception = Nothing
        Dim Done As New Threading.ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         Body()
                     Catch ex As Exception
                         Failure = ex
                     Finally
                         Done.Set()
                     End Try
                 End Sub)
        Done.Wait()
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Friend Shared Sub CloseWindows()
        OnUi(Sub()
                 Main.Close()
                 Password.Dispose()
                 Global.MGC100.My.MyProject.Forms.Frm_Rewrite.Dispose()
             End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        OnUi(Sub() COM.Close())
        If Not Controller.HasExited Then StopController()
        Socat.Kill()
        Socat.WaitForExit()
    End Sub
End Class

<CollectionDefinition("Windows")>
Public Class WindowsCollection
    Implements ICollectionFixture(Of Windows)
End Class

''' <summary>
''' Closes the program's windows once every test has run, so that none is left to the finalizer.
''' </summary>
Public Class Windows
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        StandIn.CloseWindows()
    End Sub
End Class
