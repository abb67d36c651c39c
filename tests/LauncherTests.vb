Imports System.IO
Imports My_Database

Public Class LauncherTests
    Private Const Settings As String = "4000,2,120,;"

    ' Mono names a started simulator "mono-sgen": find this process's children running bin/Simulator.exe.
    Private Shared Function Simulators() As List(Of Integer)
        Dim found As New List(Of Integer)
        Dim program As String = Application.StartupPath & "/Simulator.exe"
        For Each folder As String In Directory.GetDirectories("/proc")
            Dim id As Integer
            If Integer.TryParse(Path.GetFileName(folder), id) Then
                Try
                    Dim stat As String = File.ReadAllText(folder & "/stat")
                    Dim parent As Integer = CInt(stat.Substring(stat.LastIndexOf(")"c) + 2).Split(" "c)(1))
                    If parent = Process.GetCurrentProcess().Id AndAlso
                       File.ReadAllText(folder & "/cmdline").Replace("\", "/").Contains(program) Then found.Add(id)
                Catch ex As Exception
                End Try
            End If
        Next
        Return found
    End Function

    ' Shows the launcher, runs click, and returns the simulators started within waitMs; ends them.
    Private Shared Function ClickAndCollect(ByVal settingsText As String, ByVal click As Action(Of My_Database.Form1), ByVal waitMs As Integer) As List(Of Integer)
        Dim started As New List(Of Integer)
        Try
            OnUi(settingsText, Sub()
                                   Dim launcher As New My_Database.Form1()
                                   launcher.Show()
                                   click(launcher)
                               End Sub)
            Dim until As Date = Now.AddMilliseconds(waitMs)
            Do
                started = Simulators()
                If started.Count > 0 OrElse Now > until Then Exit Do
                Threading.Thread.Sleep(100)
            Loop
        Finally
            For Each id As Integer In Simulators()
                Try
                    Using running As Process = Process.GetProcessById(id)
                        running.Kill()
                        running.WaitForExit(5000)
                    End Using
                Catch ex As ArgumentException
                End Try
            Next
        End Try
        Return started
    End Function

    Private Shared Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    <Fact>
    Public Sub SimpleWritesModeOneAndStartsTheSimulator()
        Dim started As List(Of Integer) = ClickAndCollect(Settings, Sub(launcher) launcher.StButton2.PerformClick(), 5000)
        Assert.Equal("4000,1,120,;", File.ReadAllText(SettingsPath))
        Assert.Single(started)
    End Sub

    <Fact>
    Public Sub AdvancedWritesModeTwoKeepingFieldsOneAndThreeOnly()
        ' Reading stops at the first ";" and fields after the third are dropped.
        Dim started As List(Of Integer) = ClickAndCollect("A000,1,60,EXTRA,;" & vbCrLf, Sub(launcher) launcher.StButton3.PerformClick(), 5000)
        Assert.Equal("A000,2,60,;", File.ReadAllText(SettingsPath))
        Assert.Single(started)
    End Sub

    <Fact>
    Public Sub AdvancedDoesNotStartTheSimulatorWhenTheFileCannotBeWritten()
        Dim messages As List(Of String) = Nothing
        Dim started As List(Of Integer) = ClickAndCollect(Settings, Sub(launcher)
                                                                        Using holder As New FileStream(SettingsPath, FileMode.Open, FileAccess.Read, FileShare.Read)
                                                                            messages = Dismissing(Sub() launcher.StButton3.PerformClick())
                                                                        End Using
                                                                    End Sub, 1500)
        Assert.Single(messages)
        Assert.Empty(started)
    End Sub

    <Fact>
    Public Sub SettingsShowsTheFileAndSaveKeepsTheMode()
        OnUi(Settings, Sub()
                           Dim launcher As New My_Database.Form1()
                           launcher.Show()
                           launcher.StButton4.PerformClick()
                           Dim settingsForm As Form6 = OpenForm(Of Form6)()
                           Assert.NotNull(settingsForm)
                           Assert.Equal(CDec(&H4000), settingsForm.NumericUpDown2.Value)
                           Assert.Equal(120D, settingsForm.NumericUpDown1.Value)
                           settingsForm.NumericUpDown2.Value = &H8A00
                           settingsForm.NumericUpDown1.Value = 300
                           settingsForm.Button1.PerformClick()
                           Assert.Equal("8A00,2,300,;", File.ReadAllText(SettingsPath))
                           Assert.Null(OpenForm(Of Form6)())
                       End Sub)
    End Sub

    <Fact>
    Public Sub InfoSplashClosesItselfAfterFiveSeconds()
        OnUi(Settings, Sub()
                           Dim launcher As New My_Database.Form1()
                           launcher.Show()
                           launcher.StButton5.PerformClick()
                           Assert.NotNull(OpenForm(Of Form5)())
                           Pump(3000)
                           Assert.NotNull(OpenForm(Of Form5)())
                           Pump(3000)
                           Assert.Null(OpenForm(Of Form5)())
                       End Sub)
    End Sub

    <Fact>
    Public Sub StatusShowsMemoryRangeModeAndRate()
        For Each item In {({"4000,2,120,;", "4000", "6000", "Advanced", "120"}), ({"2000,1,60,;", "2000", "4000", "Simple", "60"})}
            OnUi(item(0), Sub()
                              Dim launcher As New My_Database.Form1()
                              launcher.Show()
                              launcher.StButton6.PerformClick()
                              Dim status As Form7 = OpenForm(Of Form7)()
                              Assert.NotNull(status)
                              Assert.Equal("Memory start: " & item(1) & vbCrLf & "Memory end: " & item(2) & vbCrLf _
                                           & "Mode: " & item(3) & vbCrLf & "Instructions/minutes: " & item(4), status.Label1.Text)
                          End Sub)
        Next
    End Sub
End Class
