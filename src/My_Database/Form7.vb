Namespace My_Database
''' <summary>
''' Status window: the current settings. The simulator's memory runs from the start address to
''' start + 8192.
''' </summary>
Public Class Form7

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim mmin As Long = CLng("&H" & Form1.GETFROMFILE(1))

        Label1.Text = "Memory start: " & Hex(mmin) & vbCrLf _
            & "Memory end: " & Hex(mmin + 8192) & vbCrLf _
            & "Mode: " & If(Val(Form1.GETFROMFILE(2)) = 1, "Simple", "Advanced") & vbCrLf _
            & "Instructions/minutes: " & Form1.GETFROMFILE(3)
    End Sub
End Class
End Namespace
