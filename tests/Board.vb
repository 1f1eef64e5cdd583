Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program's main window against the device stand-in, the way the program starts it,
''' and runs every step of a test on the one thread that owns the windows.
''' </summary>
Friend Module Board

    Private ReadOnly Work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private UiThread As Thread
    Private Window As D3676
    Private LogFile As String
    Private Settings As String() = {}

    ''' <summary>Runs the steps on the windows' thread, pumping its messages between steps.</summary>
    Public Sub OnUi(ByVal steps As Action)
        If UiThread Is Nothing Then
            UiThread = New Thread(AddressOf Pump) With {.IsBackground = True}
            UiThread.SetApartmentState(ApartmentState.STA)
            UiThread.Start()
        End If
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim(False)
            Work.Add(Sub()
                         Try
                             steps()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            If Not done.Wait(30000) Then
                ' A dialog the test did not expect holds the thread: answer it, so later tests can run.
                For Each shown As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                    shown.BeginInvoke(New Action(Sub() shown.DialogResult = DialogResult.Cancel))
                Next
                Throw New TimeoutException("The window's thread did not finish the steps")
            End If
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Private Sub Pump()
        Do
            Dim steps As Action = Nothing
            If Work.TryTake(steps, 10) Then steps()
            Application.DoEvents()
        Loop
    End Sub

    ''' <summary>Lets the window handle its messages, its timer among them, for a while.</summary>
    Public Sub Wait(ByVal milliseconds As Integer)
        Dim until As Date = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Closes the window of the last start and starts the program anew in a folder of its own,
    ''' with the device stand-in's settings given as NAME=VALUE.
    ''' </summary>
    Public Function Start(ByVal ParamArray deviceSettings As String()) As D3676
        CloseWindow()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "dc1976-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        Settings = deviceSettings
        Return Restart()
    End Function

    ''' <summary>Closes the window and starts the program again in the same folder.</summary>
    Public Function Restart() As D3676
        CloseWindow()
        For Each name As String In {"FTD2XX_NO_DEVICE", "FTD2XX_SILENT", "FTD2XX_REGISTERS", "FTD2XX_VOLTAGES"}
            Environment.SetEnvironmentVariable(name, Nothing)
        Next
        SetDeviceSettings(Settings)
        LogFile = Path.Combine(Environment.CurrentDirectory, "device-" & Guid.NewGuid().ToString("N") & ".log")
        Environment.SetEnvironmentVariable("FTD2XX_LOG", LogFile)
        Window = Global.TellaLix.DemoBoards.DC1976AA.My.MyProject.Forms.D3676
        Window.Show()
        Wait(250)
        Return Window
    End Function

    ''' <summary>Closes the window, in the folder it was started in, so its shutdown saves there.</summary>
    Private Sub CloseWindow()
        If Window IsNot Nothing Then
            Window.Close()
            Global.TellaLix.DemoBoards.DC1976AA.My.MyProject.Forms.D3676 = Nothing
            Window = Nothing
        End If
    End Sub

    ''' <summary>Opens the device again, as after unplugging it, so new settings take effect.</summary>
    Public Sub Replug(ByVal ParamArray deviceSettings As String())
        SetDeviceSettings(deviceSettings)
        Window.DC590B.FTDIopenbyname("USB SERIAL CONTROLLER")
    End Sub

    Private Sub SetDeviceSettings(ByVal deviceSettings As String())
        For Each setting As String In deviceSettings
            Dim parts As String() = setting.Split({"="c}, 2)
            Environment.SetEnvironmentVariable(parts(0), parts(1))
        Next
    End Sub

    ''' <summary>Every string the program has written to the controller so far, in order.</summary>
    Public Function Written() As List(Of String)
        Using reader As New StreamReader(New FileStream(LogFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).
                Where(Function(line) line.StartsWith("write ")).Select(Function(line) line.Substring(6)).ToList()
        End Using
    End Function

    ''' <summary>The strings written since an earlier count of Written().</summary>
    Public Function WrittenSince(ByVal mark As Integer) As List(Of String)
        Return Written().Skip(mark).ToList()
    End Function

    ''' <summary>Clicks a control as a user does (a check box or radio button toggles first).</summary>
    Public Sub Click(ByVal target As Control)
        target.GetType().GetMethod("OnClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
            Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Opens a modal dialog or message box through open, and runs inside while it is shown; inside
    ''' must close it.
    ''' </summary>
    Public Sub Modal(ByVal open As Action, ByVal inside As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim ticker As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler ticker.Tick, Sub()
                                    ticker.Stop()
                                    Try
                                        inside()
                                    Catch ex As Exception
                                        failure = ExceptionDispatchInfo.Capture(ex)
                                        For Each shown As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                            shown.DialogResult = DialogResult.Cancel
                                        Next
                                    End Try
                                End Sub
        ticker.Start()
        open()
        ticker.Dispose()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>
    ''' After a dialog was closed: the main window takes clicks again, and its button opens the
    ''' dialog once more, which its OK closes.
    ''' </summary>
    Public Sub AssertReopensAndClosesWithOk(ByVal window As D3676, ByVal button As Button, ByVal dialog As Form, ByVal ok As Button)
        Assert.True(window.Enabled)
        Dim shown As Boolean = False
        Modal(Sub() Click(button),
              Sub()
                  shown = dialog.Visible
                  Click(ok)
              End Sub)
        Assert.True(shown)
        Assert.True(window.Enabled)
    End Sub

    ''' <summary>Answers the message box that is open and returns its caption and text.</summary>
    Public Function Answer(ByVal result As DialogResult) As String
        Dim box As Form = Application.OpenForms.Cast(Of Form)().Last(Function(f) f.Modal)
        Dim said As String = box.Text
        For Each field As Reflection.FieldInfo In box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            If field.FieldType Is GetType(String) Then said &= " | " & CStr(field.GetValue(box))
        Next
        box.DialogResult = result
        Return said
    End Function

End Module
