' Closes the form by itself after Timer1 fires five times: loading resets the counter and starts
' the timer, and each tick adds one until the fifth.
Namespace My_Database
Public Class Form5
    Public ticks As Short
    Private Sub StButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ticks = 0
        Me.Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ticks = ticks + 1
        If ticks = 5 Then
            ' Stopping the timer before Close keeps further ticks from running this handler.
            Me.Timer1.Enabled = False
            Me.Close()
        End If
    End Sub
End Class
End Namespace
