Imports System.IO
Imports My_Database

Public Class LauncherTests
    Private Const Settings As String = "4000,2,120,;"

    Private Shared Function SimulatorProcesses() As Process()
        Return Process.GetProcessesByName("Simulator.exe")
    End Function

    Private Shared Sub EndSimulators()
        For Each running As Process In SimulatorProcesses()
            running.Kill()
        Next
    End Sub

    <Fact>
    Public Sub SimpleWritesModeOneAndStartsTheSimulator()
        OnUi(Settings, Sub()
                           Dim launcher As New Form1()
                           launcher.Show()
                           launcher.StButton2.PerformClick()
                           Assert.Equal("4000,1,120,;", File.ReadAllText(SettingsPath))
                       End Sub)
        Threading.Thread.Sleep(1000)
        Assert.NotEmpty(SimulatorProcesses())
        EndSimulators()
    End Sub
End Class
