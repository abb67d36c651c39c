Imports System.IO
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on their own STA thread with a settings file in MyDocuments ($HOME under
''' Mono), and closes the message boxes that a body raises.
''' </summary>
Public Module Ui
    Public ReadOnly SettingsPath As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "8085SETTINGS.TXT")

    Public Sub OnUi(ByVal settings As String, ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim worker As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                             open.Dispose()
                                         Next
                                     End Try
                                 End Sub)
        File.WriteAllText(SettingsPath, settings)
        worker.SetApartmentState(ApartmentState.STA)
        worker.Start()
        worker.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Public Sub Pump(ByVal milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do While Now < until
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' Shows a simulator. Under the runner Command() holds the runner's arguments, which Form1_Load
    ''' takes for a file path and openfile reports, so Show runs inside Dismissing. The same makes
    ''' Form1_Load skip mode 1.
    ''' </summary>
    Public Function OpenSimulator() As _8085_Simulator.Form1
        Dim f As New _8085_Simulator.Form1()
        Dismissing(Sub() f.Show())
        Return f
    End Function

    ''' <summary>
    ''' Starts bin/Simulator.exe as a program of its own, with its own HOME holding settings (none when Nothing).
    ''' </summary>
    Public Function StartSimulator(ByVal settings As String, Optional ByVal arguments As String = "") As Process
        Dim home As String = Path.Combine(Path.GetTempPath(), "simulator-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(home)
        If settings IsNot Nothing Then File.WriteAllText(Path.Combine(home, "8085SETTINGS.TXT"), settings)
        Dim info As New ProcessStartInfo("mono", "Simulator.exe " & arguments) With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        info.EnvironmentVariables("HOME") = home
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(info)
    End Function

    Public Sub EndSimulator(ByVal simulator As Process)
        If Not simulator.HasExited Then simulator.Kill()
        simulator.WaitForExit()
        Directory.Delete(simulator.StartInfo.EnvironmentVariables("HOME"), True)
    End Sub

    ''' <summary>
    ''' The windows that `xdotool search` finds with these arguments.
    ''' </summary>
    Public Function Windows(ByVal search As String) As String()
        Dim info As New ProcessStartInfo("xdotool", "search " & search) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using xdotool As Process = Process.Start(info)
            Dim output As String = xdotool.StandardOutput.ReadToEnd()
            xdotool.WaitForExit()
            Return output.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    ''' <summary>
    ''' The first window that the search finds within 30 seconds and that is not in before, or Nothing.
    ''' </summary>
    Public Function WaitForWindow(ByVal search As String, Optional ByVal before As String() = Nothing) As String
        Dim until As Date = Now.AddSeconds(30)
        Do While Now < until
            Thread.Sleep(250)
            Dim found As String = Windows(search).Except(If(before, {})).FirstOrDefault()
            If found IsNot Nothing Then Return found
        Loop
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs action and closes each modal window it opens; returns their titles and texts.
    ''' </summary>
    Public Function Dismissing(ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Using closer As New System.Windows.Forms.Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                            If open.Modal AndAlso Not before.Contains(open) Then
                                                seen.Add(open.Text)
                                                open.Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return seen
    End Function
End Module
