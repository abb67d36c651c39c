Imports System.IO

Namespace My_Database
''' <summary>
''' Settings window: the memory start address (settings field 1, hex 0000 to DFFF, so that the
''' simulator's 8192 bytes end at FFFF at most) and the instructions per minute (field 3). Save
''' writes the record back with field 2, the mode, kept.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NumericUpDown2.Value = CLng("&H" & Form1.GETFROMFILE(1))
        NumericUpDown1.Value = Val(Form1.GETFROMFILE(3))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim record As String

        record = Hex(NumericUpDown2.Value) & "," & Form1.GETFROMFILE(2) & "," & NumericUpDown1.Value & "," & ";"
        Try
            File.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "8085SETTINGS.TXT", record)
            Me.Close()
        Catch ex As Exception
            MsgBox("File could not be created or written to." + vbCrLf + vbCrLf + "Exception: " + ex.Message)
        End Try
    End Sub
End Class
End Namespace
