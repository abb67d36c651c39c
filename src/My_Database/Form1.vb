' Keeps a small settings record in the user's Documents folder and starts the simulator from it.
' The record is comma-separated fields ending at a semicolon. GETFROMFILE parses the record, and
' StButton2 and StButton3 use it to rewrite the record with its second field set to "1" or "2"
' before running Simulator.exe. The other buttons only open other forms.
Imports SemitransparentForm
Imports Microsoft.VisualBasic
Imports System.IO

Namespace My_Database
Public Class Form1

    Private Sub StButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton1.Click

    End Sub
    ''' <summary>
    ''' Takes a 1-based field number and re-reads the whole file on each call. For "A,B,C,;" with
    ''' index 3, the fields are A, B, C and "", and it returns "C".
    ''' </summary>
    Function GETFROMFILE(ByVal index As Short) As String
        ' A missing file, more than six fields or an index below 1 all raise an error, which jumps
        ' to ABORT.
        On Error GoTo ABORT
        Dim text As String
        Dim FILEPATH As String
        Dim reader As StreamReader
        Dim c As Char
        Dim fieldIndex As Short
        Dim fields() As String = {"", "", "", "", "", ""}

        FILEPATH = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "8085SETTINGS.TXT"


        reader = File.OpenText(FILEPATH)
        text = reader.ReadToEnd()
        reader.Close()

        For Each c In text

            If c = "," Then
                fieldIndex = fieldIndex + 1
            ElseIf c = ";" Then
                ' Characters after the first semicolon are ignored.
                Exit For
            Else
                fields(fieldIndex) = fields(fieldIndex) & c
            End If
        Next c
        Return fields(index - 1)
        Exit Function
ABORT:
        MsgBox("FAILD TO LOAD INITIAL SETTINGS PROGRAME IS ABORTING")
        End
    End Function

    Private Sub StButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton2.Click
        Dim FILEPATH As String
        Dim record As String
        Dim os As StreamWriter

        FILEPATH = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "8085SETTINGS.TXT"


        ' Keeps fields 1 and 3, sets field 2 to "1", and leaves an empty fourth field before the
        ' semicolon. Both reads must happen before CreateText, because CreateText empties the
        ' file.
        record = GETFROMFILE(1) & "," & "1" & "," & GETFROMFILE(3) & "," & ";"
        Try
            os = File.CreateText(FILEPATH)
            os.Write(record)
            os.Flush()
            os.Close()
        Catch ex As Exception
            MsgBox("File could not be created or written to." + vbCrLf _
               + "Please verify that the filename is correct, and that you have write permissions for the desired directory." + vbCrLf _
               + vbCrLf + "Exception: " + ex.Message)

            ' If the write fails, the simulator is not started.
            Exit Sub
        End Try

        ' Simulator.exe must be in the same folder as this executable.
        Process.Start(Application.StartupPath() & "\Simulator.exe")

    End Sub

    Private Sub StButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton4.Click
        Form6.Show()

    End Sub

    Private Sub Form1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub StButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton5.Click
        Form5.Opacity = 1
        Form5.Show()

    End Sub

    Private Sub StButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton3.Click

        Dim FILEPATH As String
        Dim record As String
        Dim os As StreamWriter

        FILEPATH = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & "8085SETTINGS.TXT"


        ' The same rewrite as StButton2, but with field 2 set to "2".
        record = GETFROMFILE(1) & "," & "2" & "," & GETFROMFILE(3) & "," & ";"
        Try
            os = File.CreateText(FILEPATH)
            os.Write(record)
            os.Flush()
            os.Close()
        Catch ex As Exception
            MsgBox("File could not be created or written to." + vbCrLf _
               + "Please verify that the filename is correct, and that you have write permissions for the desired directory." + vbCrLf _
               + vbCrLf + "Exception: " + ex.Message)

            Exit Sub

        End Try

        Process.Start(Application.StartupPath() & "\Simulator.exe")
    End Sub


    Private Sub StButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StButton6.Click
        Form7.Show()
    End Sub

    Private Sub Form1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus

    End Sub
End Class
End Namespace
