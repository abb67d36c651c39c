Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public LABELS(,) As String
    Public LABELSP As Long
    '******************************************
    '******************************************
    'flags

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal args As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        If args.RowIndex > -1 And args.ColumnIndex > -1 Then

            If (args.ColumnIndex = 1) Then
                If Len(list1(args.RowIndex).Labels) = 0 Then
                    Return
                End If
            Else
                If Len(list1(args.RowIndex).mnemonic) = 0 Then
                    Return
                End If
            End If
            If (args.ColumnIndex = 0 And args.RowIndex = 0) Then
                If (list1(0).address < VScrollBar1.Maximum And list1(0).address < VScrollBar1.Minimum) Then dv(1) Else list1(0).address = "0"
            ElseIf (args.ColumnIndex = 1) Then
                ' Labels are appended, never replaced. GETLABELCODE and GETLABEL return the first
                ' match, so a repeated name keeps its first address.
                LABELS(0, LABELSP) = list1(args.RowIndex).address
                LABELS(1, LABELSP) = list1(args.RowIndex).Labels
                LABELSP = LABELSP + 1

            ElseIf (args.ColumnIndex = 2) Then

                ' Operands are read from fixed positions at the end of the text, e.g. "LXI H 2050"
                ' (length 10) gives le = 7, T2 = "20", T1 = "50" and opcode text "LXI H".
                Dim le As Short
                le = Len(list1(args.RowIndex).mnemonic)
                le = le - 3 ' simulate less 3 chars
                If (le < 1) Then le = 1
                Dim T1, T2 As Short
                T1 = TOINT(Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2))
                T2 = TOINT(Mid(list1(args.RowIndex).mnemonic, le, 2)) '4 char before the 2 hex number

                ' The three-byte form is tried first. A two-byte or bare mnemonic only gets its
                ' own branch when this test fails.
                If (T1 >= 0 And T1 < 256 And T2 >= 0 And T2 < 256) And le >= 4 Then

                    If (TOINT(mech(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, le - 2))) > 0 And TOINT(mech(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, le - 2))) < 256) Then
                        ' Bytes are stored comma-separated with the low operand byte first, e.g.
                        ' "21,50,20". CORRECTA counts those commas to get the length.
                        list1(args.RowIndex).mcode = mech(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, le - 2)) & "," & Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2) & "," & Mid(list1(args.RowIndex).mnemonic, le, 2)
                        list1(args.RowIndex).mnemonic = Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, le - 2) & " " & GETLABEL(Mid(list1(args.RowIndex).mnemonic, le, 2) & Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2))
                    Else
                        MsgBox("The instruction you enterd is invalid", vbOKOnly)
                        list1(args.RowIndex).mnemonic = ""
                    End If
                ElseIf (TOINT(Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2)) >= 0 And TOINT(Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2)) < 256) And le >= 2 Then

                    If (TOINT(mech(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, le))) > 0 And TOINT(mech(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, le))) < 256) Then
                        list1(args.RowIndex).mcode = mech(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, le)) & "," & Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2)
                    Else
                        MsgBox("The instruction you enterd is invalid", vbOKOnly)
                        list1(args.RowIndex).mnemonic = ""
                    End If
                ElseIf (TOINT(mech(list1(args.RowIndex).mnemonic)) > 0) And (TOINT(mech(list1(args.RowIndex).mnemonic)) < 256) Then
                    list1(args.RowIndex).mcode = mech(list1(args.RowIndex).mnemonic)

                ElseIf (TOINT(mech(filterinstruction(list1(args.RowIndex).mnemonic))) > 0) And (TOINT(mech(filterinstruction(list1(args.RowIndex).mnemonic))) < 256) Then
                    Dim value, Buffer As String
                    value = ""
                    Buffer = list1(args.RowIndex).mnemonic
                    ' Keeps the last space-separated word of the line as the label name.
                    For Each Character As Char In Buffer
                        If (Character = CChar(" ")) Then
                            value = ""
                        Else
                            value &= Character
                        End If
                    Next

                    If (GETLABELCODE(value) <> "IV") Then
                        ' The label's address is split into the low byte, then the high byte, the
                        ' same order as a literal operand.
                        list1(args.RowIndex).mcode = mech(filterinstruction(list1(args.RowIndex).mnemonic)) & "," & Microsoft.VisualBasic.Right(GETLABELCODE(value), 2) & "," & Microsoft.VisualBasic.Left(GETLABELCODE(value), 2)
                    Else
                        MsgBox("The instruction you enterd is invalid", vbOKOnly)
                        list1(args.RowIndex).mnemonic = ""
                    End If

                End If
                ' The edited row's length may have changed, so all later addresses are recomputed.
                CORRECTADDRESS()
            ElseIf (args.ColumnIndex = 3) Then

            End If
            Button3_Click(sender, args)
        End If

        DataGridView1.Refresh()
    End Sub
    ''' <summary>
    ''' Each row's address is the previous row's address plus the previous row's byte count, e.g.
    ''' 2000 + 3 for "21,50,20" gives 2003. Every row after an edit is rewritten, because the edited
    ''' row's length may change.
    ''' </summary>
    Public Sub CORRECTADDRESS()
        Dim CH As Short

        Dim ADR As Long
        ADR = TOINT(list1(0).address)
        CH = 1
        While (CH < 12999)

            ADR = ADR + CORRECTA(list1(CH - 1).mcode)
            list1(CH).address = tohex(ADR)
            CH = CH + 1

        End While

    End Sub
    ''' <summary>
    ''' The byte count is the number of commas plus one, so an empty mcode still counts as one byte.
    ''' </summary>
    Public Function CORRECTA(ByVal ADC As String) As Short

        Dim char1 As Char
        CORRECTA = 0
        For Each char1 In ADC

            If (char1 = CChar(",")) Then
                CORRECTA = CORRECTA + 1
            End If

        Next

        CORRECTA = CORRECTA + 1
    End Function
    ''' <summary>
    ''' The search runs up to LABELSP inclusive, which is the next free slot. "IV" marks a name with
    ''' no label.
    ''' </summary>
    Public Function GETLABELCODE(ByVal ASS As String) As String
        Dim C As Short
        For C = 0 To LABELSP
            If (LABELS(1, C) = ASS) Then
                Return LABELS(0, C)
            End If
        Next
        Return "IV"
    End Function
    ''' <summary>
    ''' An unknown address comes back unchanged, so the raw hex operand stays in the grid.
    ''' </summary>
    Public Function GETLABEL(ByVal ASS As String) As String
        Dim C As Short
        For C = 0 To LABELSP
            If (LABELS(0, C) = ASS) Then
                Return LABELS(1, C)
            End If
        Next
        Return ASS
    End Function
    ''' <summary>
    ''' Scans all 256 opcodes through mne. A miss returns "00", so callers test &gt; 0 and opcode 00
    ''' is treated as not found.
    ''' </summary>
    Public Function mech(ByVal qw As String) As String
        Dim x As Long = 0
        Do
            If (mne(tohex(x)) = qw) Then
                Return tohex(x)
            End If

            x = x + 1
        Loop Until x > 255
        Return "00"
    End Function
    ''' <summary>
    ''' Disassembles memory from the address in row 0, one instruction per row. It stops early once
    ''' j passes the scrollbar maximum.
    ''' </summary>
    Private Sub dv(ByVal utype As Short)
        Dim j, x As Long
        Dim t, operand As String
        x = 0

        If (utype = 1) Then
            j = TOINT(list1(0).address)
            x = 0
            While (x < 12999)

                t = tohex(m(j))

                If (j > VScrollBar1.Maximum) Then
                    Return
                End If
                ' A zero byte leaves the row's mnemonic and mcode as they were.
                If TOINT(m(j)) <> 0 Then
                    list1(x).mnemonic = mne(tohex(m(j)))
                    list1(x).mcode = tohex(m(j))
                End If
                list1(x).address = tohex(j)
                ' These opcodes take a 16-bit operand. It is shown high byte first, but the
                ' operand is stored low byte first.
                If (t = "01" Or t = "11" Or t = "21" Or t = "2A" Or t = "22" Or t = "31" Or t = "32" Or t = "3A" Or _
                    t = "C2" Or t = "C3" Or t = "C4" Or t = "CA" Or t = "CC" Or t = "CD" Or t = "D2" Or _
                    t = "D4" Or t = "DA" Or t = "DC" Or t = "E2" Or t = "E4" Or t = "EA" Or t = "EC" Or _
                    t = "F2" Or t = "F4" Or t = "FA" Or t = "FC") Then

                    operand = tohex(m(j + 2)) & tohex(m(j + 1))
                    list1(x).mnemonic = list1(x).mnemonic & " " & GETLABEL(operand)
                    list1(x).mcode = tohex(m(j)) & "," & tohex(m(j + 1)) & "," & tohex(m(j + 2))
                    j = j + 2
                ElseIf (t = "06" Or t = "0E" Or t = "16" Or t = "1E" Or t = "26" Or t = "2E" Or t = "36" Or _
                        t = "3E" Or t = "C6" Or t = "CE" Or t = "D6" Or t = "DE" Or t = "E6" Or t = "EE" Or _
                        t = "F6" Or t = "FE") Then
                    operand = tohex(m(j + 1))
                    list1(x).mnemonic = list1(x).mnemonic & " " & operand
                    list1(x).mcode = tohex(m(j)) & "," & tohex(m(j + 1))
                    j = j + 1
                End If
                j = j + 1

                x = x + 1
            End While
            ' Only reached when all 12999 rows are filled. The early return above skips it.
            list1(x).mnemonic = "HLT"
            list1(x).mcode = "76"
            list1(x).address = tohex(j)

        End If

        DataGridView1.Refresh()

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The spinner value is instructions per minute, e.g. 120 gives a 500 ms tick.
        Timer2.Interval = 60000 / NumericUpDown1.Value

    End Sub

    Public Function DCX(ByVal Q As Long, ByVal W As Long, ByVal MODE As Boolean) As Long
        Dim valuex As String
        ' Joins the two bytes into one 16-bit pair, e.g. 20h and 00h give 2000h, then 1FFFh.
        valuex = tohex(Q) & tohex(W)
        DCX = TOINT(valuex)
        DCX = DCX - 1

        ' With MODE set, MM holds the byte at the new address for M operands.
        If MODE = True Then MM = m(DCX)

    End Function

    Public Function INX(ByVal Q As Long, ByVal W As Long, ByVal MODE As Boolean) As Long
        Dim ones As Long
        Dim valuex As String
        valuex = tohex(Q) & tohex(W)
        INX = TOINT(valuex)
        INX = INX + 1
        If INX > 65536 Then
            FC = True
        Else
            FC = False
        End If
        If INX = 0 Then
            FZ = True 'return to zero after incrementing to FFFF (the max value of 2 byte
        Else
            FZ = False
        End If
        If Len(tohex(W)) > 2 Then
            FA = True
        Else
            FA = False
        End If
        ' Each hex digit of valuex, the pair before the increment, becomes a digit string through
        ' tobcd. FS reads the first character, and FP counts the '1' characters.
        valuex = tobcd(Mid(valuex, 1, 1)) & tobcd(Mid(valuex, 2, 1)) & tobcd(Mid(valuex, 3, 1)) & tobcd(Mid(valuex, 4, 1))
        If Microsoft.VisualBasic.Left(valuex, 1) = 1 Then
            FS = True
        Else
            FS = False
        End If
        For Each character As Char In valuex
            If (character = CChar("1")) Then
                ones = ones + 1
            End If
        Next
        If (ones = 0 Or ones = 2 Or ones = 4 Or ones = 6 Or ones = 8) Then
            FP = True
        Else
            FP = False
        End If

        If MODE = True Then MM = m(INX)

    End Function

    Public Sub EXECUTEMODE()
        ' Runs instructions until executing becomes 0 or 1, then resets the display and the button
        ' image.
        While executing <> 0 And executing <> 1
            EXECUTEINST()

        End While
        executing = 0
        Main2.Text = "#"
        Main1.Text = "Micro 85 EB"
        Button4.BackgroundImage = Button8.BackgroundImage
    End Sub


End Class
End Namespace
