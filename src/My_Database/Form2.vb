' Form2 has only empty handlers, so its events do nothing.
Namespace My_Database
Public Class Form2
    ''' <summary>
    ''' This has no Handles clause, so no event runs it.
    ''' </summary>
    Private Sub StButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
