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
