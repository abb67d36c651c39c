' Turns instruction text typed into grid rows into comma-separated byte text, and runs bytes one
' instruction at a time. Editing a cell calls DataGridView1_CellValueChanged, which looks up
' opcodes through machinecode, records labels in LABELS and then has CORRECTADDRESS recompute
' every row address from the byte counts. disassemble goes the other way, filling list1 rows from
' m starting at row 0's address. EXECUTEMODE calls EXECUTEINST in a loop, and EXECUTEINST decodes
' the opcode at executing through the register, pair, stack, ALU and flag helpers below. All of
' these share the form's fields, so each step reads and leaves the same register and flag state.
Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Column k pairs an address text in row 0 with a label name in row 1, and GETLABEL,
    ''' GETLABELCODE and CORRECTADDRESS scan columns 0 through LABELSP inclusive.
    ''' </summary>
    Public LABELS(1, 12999) As String
    ''' <summary>
    ''' Next free column of LABELS. Entries are only appended, so entering a label twice leaves two
    ''' columns, and the earlier one wins in both lookups.
    ''' </summary>
    Public LABELSP As Long

    Private Sub DataGridView1_CellValueChanged(ByVal sender As Object, ByVal args As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        ' Negative indices come from header cells, and only the final refresh runs for them.
        If args.RowIndex > -1 And args.ColumnIndex > -1 Then

            ' An empty label cell in column 1, or an empty mnemonic for any other column, ends the
            ' handler before any lookup, CORRECTADDRESS or refresh.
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
                ' Row 0's address cell decides where disassembly starts. When the test against the
                ' scroll bar range holds, disassemble(1) refills the rows, and otherwise the
                ' address text is set back to "0".
                If (list1(0).address < VScrollBar1.Maximum And list1(0).address < VScrollBar1.Minimum) Then disassemble(1) Else list1(0).address = "0"
            ElseIf (args.ColumnIndex = 1) Then
                ' The label is stored with the row's current address. CORRECTADDRESS later updates
                ' that address when earlier rows change length.
                LABELS(0, LABELSP) = list1(args.RowIndex).address
                LABELS(1, LABELSP) = list1(args.RowIndex).Labels
                LABELSP = LABELSP + 1

            ElseIf (args.ColumnIndex = 2) Then

                ' Operands are read from fixed positions at the end of the text, e.g. "LXI H 2050"
                ' (length 10) gives highat = 7, high = "20", low = "50" and opcode text "LXI H".
                Dim highat As Short
                highat = Len(list1(args.RowIndex).mnemonic)
                highat = highat - 3 ' simulate less 3 chars
                ' Mid needs a start of at least 1, so short text such as "NOP" (length 3, highat
                ' 0) is clamped rather than passed as zero.
                If (highat < 1) Then highat = 1
                Dim low, high As Short
                low = TOINT(Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2))
                high = TOINT(Mid(list1(args.RowIndex).mnemonic, highat, 2)) '4 char before the 2 hex number

                ' The three-byte form is tried first. If its operand bytes parse but the opcode
                ' lookup fails, the row is reported invalid and the shorter forms are not tried.
                If (low >= 0 And low < 256 And high >= 0 And high < 256) And highat >= 4 Then

                    ' machinecode gives "00" for a name it cannot find, so the lower bound of this
                    ' test turns an unknown name into the invalid branch.
                    If (TOINT(machinecode(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, highat - 2))) > 0 And TOINT(machinecode(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, highat - 2))) < 256) Then
                        ' Bytes are stored comma-separated with the low operand byte first, e.g.
                        ' "21,50,20". CODELENGTH counts those commas to get the length.
                        list1(args.RowIndex).mcode = machinecode(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, highat - 2)) & "," & Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2) & "," & Mid(list1(args.RowIndex).mnemonic, highat, 2)
                        ' The operand is rebuilt as high then low, e.g. "2050", and replaced by a
                        ' label name when one is stored at that address. "JMP 2050" with LOOP at
                        ' "2050" becomes "JMP LOOP".
                        list1(args.RowIndex).mnemonic = Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, highat - 2) & " " & GETLABEL(Mid(list1(args.RowIndex).mnemonic, highat, 2) & Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2))
                    Else
                        MsgBox("The instruction you enterd is invalid", vbOKOnly)
                        list1(args.RowIndex).mnemonic = ""
                    End If
                ElseIf (TOINT(Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2)) >= 0 And TOINT(Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2)) < 256) And highat >= 2 Then

                    If (TOINT(machinecode(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, highat))) > 0 And TOINT(machinecode(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, highat))) < 256) Then
                        list1(args.RowIndex).mcode = machinecode(Microsoft.VisualBasic.Left(list1(args.RowIndex).mnemonic, highat)) & "," & Microsoft.VisualBasic.Right(list1(args.RowIndex).mnemonic, 2)
                    Else
                        MsgBox("The instruction you enterd is invalid", vbOKOnly)
                        list1(args.RowIndex).mnemonic = ""
                    End If
                ElseIf (TOINT(machinecode(list1(args.RowIndex).mnemonic)) > 0) And (TOINT(machinecode(list1(args.RowIndex).mnemonic)) < 256) Then
                    list1(args.RowIndex).mcode = machinecode(list1(args.RowIndex).mnemonic)

                ElseIf (TOINT(machinecode(filterinstruction(list1(args.RowIndex).mnemonic))) > 0) And (TOINT(machinecode(filterinstruction(list1(args.RowIndex).mnemonic))) < 256) Then
                    Dim labelname As String
                    labelname = ""
                    ' Keeps only the characters after the last space, e.g. "JMP LOOP" gives
                    ' "LOOP".
                    For Each Character As Char In list1(args.RowIndex).mnemonic
                        If (Character = " "c) Then
                            labelname = ""
                        Else
                            labelname &= Character
                        End If
                    Next

                    ' GETLABELCODE returns "IV" when no stored label has this name.
                    If (GETLABELCODE(labelname) <> "IV") Then
                        ' The label's four-character address is split into low byte (right two)
                        ' then high byte (left two), so "2050" gives "...,50,20".
                        list1(args.RowIndex).mcode = machinecode(filterinstruction(list1(args.RowIndex).mnemonic)) & "," & Microsoft.VisualBasic.Right(GETLABELCODE(labelname), 2) & "," & Microsoft.VisualBasic.Left(GETLABELCODE(labelname), 2)
                    Else
                        MsgBox("The instruction you enterd is invalid", vbOKOnly)
                        list1(args.RowIndex).mnemonic = ""
                    End If

                End If
                ' Any mnemonic edit can change the row's byte count, so every later address is
                ' recomputed.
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
    ''' row's length may change, and so are the addresses of the labels entered on those rows.
    ''' </summary>
    Public Sub CORRECTADDRESS()
        Dim row As Short

        Dim address As Long
        ' Row 0's address is the base and is never rewritten here.
        address = TOINT(list1(0).address)
        row = 1
        ' Every row up to 12998 is rewritten, empty ones included. An empty mcode has no commas,
        ' so CODELENGTH counts it as one byte.
        While (row < 12999)

            address = address + CODELENGTH(list1(row - 1).mcode)
            ' A label entered on this row moves with the row.
            For k As Short = 0 To LABELSP
                If LABELS(0, k) = list1(row).address And LABELS(1, k) = list1(row).Labels Then LABELS(0, k) = tohex(address)
            Next
            list1(row).address = tohex(address)
            row = row + 1

        End While

    End Sub
    ''' <summary>
    ''' Counts commas plus one: "21,50,20" gives 3 and "" gives 1.
    ''' </summary>
    Public Function CODELENGTH(ByVal mcode As String) As Short

        Dim ch As Char
        CODELENGTH = 0
        For Each ch In mcode

            If (ch = ","c) Then
                CODELENGTH = CODELENGTH + 1
            End If

        Next

        CODELENGTH = CODELENGTH + 1
    End Function
    ''' <summary>
    ''' Lookup by name, returning the address of the first matching column.
    ''' </summary>
    Public Function GETLABELCODE(ByVal name As String) As String
        Dim k As Short
        For k = 0 To LABELSP
            If (LABELS(1, k) = name) Then
                Return LABELS(0, k)
            End If
        Next
        Return "IV"
    End Function
    ''' <summary>
    ''' Reverse lookup by address. When no label matches, the address text itself is returned, so
    ''' callers can splice the result in either way.
    ''' </summary>
    Public Function GETLABEL(ByVal address As String) As String
        Dim k As Short
        For k = 0 To LABELSP
            If (LABELS(0, k) = address) Then
                Return LABELS(1, k)
            End If
        Next
        Return address
    End Function
    ''' <summary>
    ''' Linear search over codes 0 to 255, comparing mne of each code's tohex text with the whole
    ''' mnemonic exactly, spacing included. The first match wins, and "00" is returned when none
    ''' matches.
    ''' </summary>
    Public Function machinecode(ByVal mnemonic As String) As String
        Dim code As Long = 0
        Do
            If (mne(tohex(code)) = mnemonic) Then
                Return tohex(code)
            End If

            code = code + 1
        Loop Until code > 255
        Return "00"
    End Function
    Private Sub disassemble(ByVal utype As Short)
        Dim j, x As Long
        Dim t, operand As String
        x = 0

        ' Only utype 1 fills rows; any other value just refreshes the grid.
        If (utype = 1) Then
            j = TOINT(list1(0).address)
            x = 0
            While (x < 12999)

                ' t keeps the opcode as tohex text for the operand-length lists below.
                t = tohex(m(j))

                ' Leaving here past the scroll bar maximum skips both the closing HLT row and the
                ' refresh.
                If (j > VScrollBar1.Maximum) Then
                    Return
                End If
                ' A zero byte leaves the row's old mnemonic and mcode in place; only its address
                ' is updated.
                If TOINT(m(j)) <> 0 Then
                    list1(x).mnemonic = mne(tohex(m(j)))
                    list1(x).mcode = tohex(m(j))
                End If
                list1(x).address = tohex(j)
                ' Opcodes with a 16-bit operand. The operand text is read high byte first for
                ' display and label lookup, while mcode keeps memory order. Bytes C3,50,20 give
                ' operand "2050" and mcode "C3,50,20".
                If (t = "01" Or t = "11" Or t = "21" Or t = "2A" Or t = "22" Or t = "31" Or t = "32" Or t = "3A" Or _
                    t = "C2" Or t = "C3" Or t = "C4" Or t = "CA" Or t = "CC" Or t = "CD" Or t = "D2" Or _
                    t = "D4" Or t = "DA" Or t = "DC" Or t = "E2" Or t = "E4" Or t = "EA" Or t = "EC" Or _
                    t = "F2" Or t = "F4" Or t = "FA" Or t = "FC") Then

                    operand = tohex(m(j + 2)) & tohex(m(j + 1))
                    list1(x).mnemonic = list1(x).mnemonic & " " & GETLABEL(operand)
                    list1(x).mcode = tohex(m(j)) & "," & tohex(m(j + 1)) & "," & tohex(m(j + 2))
                    ' Together with the step below, j moves past the opcode and both operand
                    ' bytes.
                    j = j + 2
                ElseIf (t = "06" Or t = "0E" Or t = "16" Or t = "1E" Or t = "26" Or t = "2E" Or t = "36" Or _
                        t = "3E" Or t = "C6" Or t = "CE" Or t = "D6" Or t = "DE" Or t = "E6" Or t = "EE" Or _
                        t = "F6" Or t = "FE" Or t = "D3" Or t = "DB") Then
                    operand = tohex(m(j + 1))
                    list1(x).mnemonic = list1(x).mnemonic & " " & operand
                    list1(x).mcode = tohex(m(j)) & "," & tohex(m(j + 1))
                    j = j + 1
                End If
                j = j + 1

                x = x + 1
            End While
            ' After the loop fills its rows, a HLT row is written at the next row and address.
            list1(x).mnemonic = "HLT"
            list1(x).mcode = "76"
            list1(x).address = tohex(j)

        End If

        DataGridView1.Refresh()

    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal args As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The interval is in milliseconds, so Value counts steps per minute: 120 gives 500 ms.
        Timer2.Interval = 60000 / NumericUpDown1.Value

    End Sub

    ''' <summary>
    ''' The pair is rebuilt through hex text, and the decrement wraps 0000 to FFFF. No flags change
    ''' here.
    ''' </summary>
    Public Function DCX(ByVal high As Long, ByVal low As Long, ByVal loadm As Boolean) As Long
        Dim pair As String
        pair = tohex(high) & tohex(low)
        DCX = TOINT(pair)
        DCX = (DCX - 1) And &HFFFF

        ' With loadm set, MM holds the byte at the new address for M operands.
        If loadm = True Then MM = m(DCX)

    End Function

    Public Function INX(ByVal high As Long, ByVal low As Long, ByVal loadm As Boolean) As Long
        Dim ones As Long
        Dim pair As String
        pair = tohex(high) & tohex(low)
        ' The value is taken as a 16-bit number from the hex text of both bytes.
        INX = TOINT(pair)
        INX = INX + 1
        ' FC is set only when the pair wraps from FFFF, and FZ only when the result is then 0000.
        If INX > 65535 Then
            FC = True
        Else
            FC = False
        End If
        INX = INX And &HFFFF
        If INX = 0 Then
            FZ = True 'return to zero after incrementing to FFFF (the max value of 2 byte
        Else
            FZ = False
        End If
        If Len(tohex(low)) > 2 Then
            FA = True
        Else
            FA = False
        End If
        ' Each hex digit of the pair before the increment becomes a digit string through tobcd.
        ' FS reads the first character, and FP counts the '1' characters.
        pair = tobcd(Mid(pair, 1, 1)) & tobcd(Mid(pair, 2, 1)) & tobcd(Mid(pair, 3, 1)) & tobcd(Mid(pair, 4, 1))
        If Microsoft.VisualBasic.Left(pair, 1) = 1 Then
            FS = True
        Else
            FS = False
        End If
        For Each character As Char In pair
            If (character = "1"c) Then
                ones = ones + 1
            End If
        Next
        If (ones = 0 Or ones = 2 Or ones = 4 Or ones = 6 Or ones = 8) Then
            FP = True
        Else
            FP = False
        End If

        ' Only when loadm is set is MM reloaded from the new address; EXECUTEINST passes True for
        ' HL only.
        If loadm = True Then MM = m(INX)

    End Function

    Public Sub EXECUTEMODE()
        ' Runs until executing is 0 or 1. HLT sets 0, and any jump, call or return to 0000 or 0001
        ' also ends the run. The loop runs on the calling thread, so the form is not repainted
        ' until it stops.
        While executing <> 0 And executing <> 1
            EXECUTEINST()

        End While
        executing = 0
        Main2.Text = "#"
        Main1.Text = "Micro 85 EB"
        Button4.BackgroundImage = Button8.BackgroundImage
    End Sub

    ''' <summary>
    ''' Executes the one instruction at executing and leaves executing at the next instruction, or at
    ''' the target of a jump, call, return, RST or PCHL. HLT sets executing to 0, which ends the run.
    ''' Afterwards PSW, MM, PCH and PCL agree with the flags, HL and executing.
    ''' </summary>
    Public Sub EXECUTEINST()
        Dim op, lo, hi, adr, v As Long
        Dim carry As Boolean
        ' All three bytes are read before dispatch, with wraparound past FFFF. adr is
        ' little-endian: lo 50h and hi 20h give 2050h.
        op = m(executing)
        lo = m((executing + 1) And &HFFFF)
        hi = m((executing + 2) And &HFFFF)
        adr = hi * 256 + lo
        ' executing already points past the instruction before it runs, so CALL and RST push the
        ' return address directly, and jumps just overwrite it.
        executing = (executing + OPLENGTH(op)) And &HFFFF

        Select Case op
            ' Select Case takes the first match, so 76h is HLT here rather than MOV M,M in the
            ' range below.
            Case &H76
                executing = 0
            Case &H40 To &H7F
                ' Destination in bits 5-3 and source in bits 2-0. 78h gives destination 7 and
                ' source 0, i.e. MOV A,B.
                SETREG((op \ 8) And 7, GETREG(op And 7))
            Case &H80 To &HBF
                ' 90h gives kind 2 (SUB) with source 0 (B).
                ALU((op \ 8) And 7, GETREG(op And 7))
            Case &HC6, &HCE, &HD6, &HDE, &HE6, &HEE, &HF6, &HFE
                ' Immediate forms use the same kind bits with the byte after the opcode. FEh gives
                ' 254\8 = 31, And 7 = 7, i.e. CMP.
                ALU((op \ 8) And 7, lo)
            Case &H6, &HE, &H16, &H1E, &H26, &H2E, &H36, &H3E
                SETREG((op \ 8) And 7, lo)
            Case &H4, &HC, &H14, &H1C, &H24, &H2C, &H34, &H3C
                v = (GETREG((op \ 8) And 7) + 1) And &HFF
                ' INR leaves FC alone. FA is set when the low nibble wraps to 0, e.g. 0Fh to 10h.
                FA = (v And &HF) = 0
                SETZSP(v)
                SETREG((op \ 8) And 7, v)
            Case &H5, &HD, &H15, &H1D, &H25, &H2D, &H35, &H3D
                ' Adds FFh as the 8085 does, so AC is the carry out of bit 3 (no borrow from bit 4).
                v = (GETREG((op \ 8) And 7) + &HFF) And &HFF
                ' 10h to 0Fh gives FA False, while 05h to 04h gives True.
                FA = (v And &HF) <> &HF
                SETZSP(v)
                SETREG((op \ 8) And 7, v)

            Case &H1, &H11, &H21, &H31
                ' op\16 picks the pair: 01h gives 0, 11h gives 1, 21h gives 2 and 31h gives 3.
                SETPAIR(op \ 16, adr)
            Case &H3, &H13, &H23, &H33
                v = GETPAIR(op \ 16)
                ' INX and DCX go through the functions above, and only the HL forms (23h, 2Bh)
                ' reload MM. The INX function also sets FC, FZ, FA, FS and FP, which reach PSW at
                ' the end.
                SETPAIR(op \ 16, INX(v \ 256, v Mod 256, op = &H23))
            Case &HB, &H1B, &H2B, &H3B
                v = GETPAIR(op \ 16)
                SETPAIR(op \ 16, DCX(v \ 256, v Mod 256, op = &H2B))
            Case &H9, &H19, &H29, &H39
                ' DAD changes only FC: HL FFFFh plus BC 0001h gives HL 0000h with FC set.
                v = GETPAIR(2) + GETPAIR(op \ 16)
                FC = v > &HFFFF
                SETPAIR(2, v And &HFFFF)

            Case &H2, &H12
                WRITEMEM(GETPAIR(op \ 16), A)
            Case &HA, &H1A
                A = m(GETPAIR(op \ 16))
            Case &H32
                WRITEMEM(adr, A)
            Case &H3A
                A = m(adr)
            Case &H22
                WRITEMEM(adr, L)
                ' The low byte goes to adr and the high byte to adr+1; WRITEMEM wraps both.
                WRITEMEM(adr + 1, H)
            Case &H2A
                L = m(adr)
                H = m((adr + 1) And &HFFFF)
            Case &HEB
                v = H
                H = D
                D = v
                v = L
                L = E
                E = v

            Case &H7
                FC = A > &H7F
                ' Bit 7 goes to both FC and bit 0: 81h gives 03h with FC set.
                A = ((A * 2) Or (A \ 128)) And &HFF
            Case &HF
                FC = (A And 1) = 1
                ' Bit 0 goes to both FC and bit 7: 81h gives C0h with FC set.
                A = (A \ 2) Or ((A And 1) * 128)
            Case &H17
                ' The old FC is saved before FC is overwritten, which rotating through the carry
                ' needs.
                v = If(FC, 1, 0)
                FC = A > &H7F
                A = ((A * 2) And &HFF) Or v
            Case &H1F
                v = If(FC, 128, 0)
                FC = (A And 1) = 1
                A = (A \ 2) Or v
            Case &H27
                v = 0
                ' For A = 9Bh, the low nibble B is above 9, so v = 06h. A is above 99h, so v
                ' becomes 66h, and 9Bh + 66h leaves 01h with carry.
                If (A And &HF) > 9 Or FA Then v = 6
                carry = FC Or A > &H99
                If carry Then v = v + &H60
                A = ADDER(A, v, False)
                ' ADDER's own FC is replaced, so a carry that was already set stays set.
                FC = carry
                SETZSP(A)
            Case &H2F
                ' Complementing A changes no flag.
                A = A Xor &HFF
            Case &H37
                FC = True
            Case &H3F
                FC = Not FC

            Case &HC3
                executing = adr
            Case &HC2, &HCA, &HD2, &HDA, &HE2, &HEA, &HF2, &HFA
                ' Bits 5-3 select the condition: C2h gives 0 (NZ) and CAh gives 1 (Z).
                If CONDITION((op \ 8) And 7) Then executing = adr
            Case &HCD
                PUSHWORD(executing)
                executing = adr
            Case &HC4, &HCC, &HD4, &HDC, &HE4, &HEC, &HF4, &HFC
                If CONDITION((op \ 8) And 7) Then
                    PUSHWORD(executing)
                    executing = adr
                End If
            Case &HC9
                executing = POPWORD()
            Case &HC0, &HC8, &HD0, &HD8, &HE0, &HE8, &HF0, &HF8
                If CONDITION((op \ 8) And 7) Then executing = POPWORD()
            Case &HC7, &HCF, &HD7, &HDF, &HE7, &HEF, &HF7, &HFF
                PUSHWORD(executing)
                ' The target is bits 5-3 times 8: CFh And 38h gives 0008h.
                executing = op And &H38
            Case &HE9
                executing = GETPAIR(2)

            Case &HC5, &HD5, &HE5
                ' (op\16) And 3 maps C5h, D5h and E5h to pairs 0 to 2. F5h is handled apart
                ' because its word is A with the flag byte, not SP.
                PUSHWORD(GETPAIR((op \ 16) And 3))
            Case &HF5
                PUSHWORD(A * 256 + FLAGBYTE())
            Case &HC1, &HD1, &HE1
                SETPAIR((op \ 16) And 3, POPWORD())
            Case &HF1
                v = POPWORD()
                A = v \ 256
                SETFLAGS(v Mod 256)
            Case &HE3
                v = GETPAIR(3)
                ' Both stack bytes are read before either is written, so the old top of stack is
                ' not lost.
                lo = m(v)
                hi = m((v + 1) And &HFFFF)
                WRITEMEM(v, L)
                WRITEMEM(v + 1, H)
                L = lo
                H = hi
            Case &HF9
                SETPAIR(3, GETPAIR(2))

            Case Else
                ' NOP, EI, DI, RIM, SIM, IN, OUT and the unnamed codes change nothing here; their
                ' length is already counted by OPLENGTH.
        End Select

        ' These values are recomputed after every instruction, whatever ran.
        PSW = FLAGBYTE()
        MM = m(H * 256 + L)
        PCH = executing \ 256
        PCL = executing Mod 256
    End Sub

    ''' <summary>
    ''' Returns a hex digit as four binary digits, e.g. "A" gives "1010" and "3" gives "0011".
    ''' </summary>
    Public Function tobcd(ByVal digit As String) As String
        Return Convert.ToString(TOINT(digit) And &HF, 2).PadLeft(4, "0"c)
    End Function

    ''' <summary>
    ''' Bytes taken by an opcode: 3 for a 16-bit operand, 2 for MVI, the immediates, IN and OUT.
    ''' </summary>
    Private Function OPLENGTH(ByVal op As Long) As Long
        Select Case op
            Case &H1, &H11, &H21, &H31, &H22, &H2A, &H32, &H3A, &HC3, &HCD, _
                 &HC2, &HCA, &HD2, &HDA, &HE2, &HEA, &HF2, &HFA, _
                 &HC4, &HCC, &HD4, &HDC, &HE4, &HEC, &HF4, &HFC
                Return 3
            Case &H6, &HE, &H16, &H1E, &H26, &H2E, &H36, &H3E, _
                 &HC6, &HCE, &HD6, &HDE, &HE6, &HEE, &HF6, &HFE, &HD3, &HDB
                Return 2
            Case Else
                Return 1
        End Select
    End Function

    ''' <summary>
    ''' Register by its 3-bit code: B=0, C=1, D=2, E=3, H=4, L=5, M=6, A=7.
    ''' </summary>
    Private Function GETREG(ByVal code As Long) As Long
        Select Case code
            Case 0
                Return B
            Case 1
                Return C
            Case 2
                Return D
            Case 3
                Return E
            Case 4
                Return H
            Case 5
                Return L
            Case 6
                ' Code 6 reads m at the address in H and L.
                Return m(H * 256 + L)
            Case Else
                Return A
        End Select
    End Function

    Private Sub SETREG(ByVal code As Long, ByVal v As Long)
        Select Case code
            Case 0
                B = v
            Case 1
                C = v
            Case 2
                D = v
            Case 3
                E = v
            Case 4
                H = v
            Case 5
                L = v
            Case 6
                ' Code 6 stores through WRITEMEM, so the address wraps and musing is marked.
                WRITEMEM(H * 256 + L, v)
            Case Else
                A = v
        End Select
    End Sub

    ''' <summary>
    ''' Register pair by its 2-bit code: BC=0, DE=1, HL=2, SP=3.
    ''' </summary>
    Private Function GETPAIR(ByVal pair As Long) As Long
        Select Case pair
            Case 0
                Return B * 256 + C
            Case 1
                Return D * 256 + E
            Case 2
                Return H * 256 + L
            Case Else
                Return SPH * 256 + SPL
        End Select
    End Function

    ''' <summary>
    ''' v is split as v\256 for the high byte and v Mod 256 for the low byte.
    ''' </summary>
    Private Sub SETPAIR(ByVal pair As Long, ByVal v As Long)
        Select Case pair
            Case 0
                B = v \ 256
                C = v Mod 256
            Case 1
                D = v \ 256
                E = v Mod 256
            Case 2
                H = v \ 256
                L = v Mod 256
            Case Else
                SPH = v \ 256
                SPL = v Mod 256
        End Select
    End Sub

    ''' <summary>
    ''' Every store made by EXECUTEINST and its helpers comes through here, so the address wraps to
    ''' 16 bits and musing(adr) is set.
    ''' </summary>
    Private Sub WRITEMEM(ByVal adr As Long, ByVal v As Long)
        adr = adr And &HFFFF
        m(adr) = v
        musing(adr) = True
    End Sub

    ''' <summary>
    ''' SP 2000h pushing 1234h stores 12h at 1FFFh and 34h at 1FFEh, leaving SP 1FFEh. At SP 0000h
    ''' the bytes land at FFFFh and FFFEh.
    ''' </summary>
    Private Sub PUSHWORD(ByVal v As Long)
        Dim sp As Long = GETPAIR(3)
        WRITEMEM(sp - 1, v \ 256)
        WRITEMEM(sp - 2, v Mod 256)
        SETPAIR(3, (sp - 2) And &HFFFF)
    End Sub

    Private Function POPWORD() As Long
        Dim sp As Long = GETPAIR(3)
        ' The inverse of PUSHWORD: the low byte comes from SP and the high byte from SP+1.
        POPWORD = m(sp) + m((sp + 1) And &HFFFF) * 256
        SETPAIR(3, (sp + 2) And &HFFFF)
    End Function

    ''' <summary>
    ''' Arithmetic and logic group by its 3-bit code: ADD=0, ADC=1, SUB=2, SBB=3, ANA=4, XRA=5,
    ''' ORA=6, CMP=7. CMP sets the flags of SUB and leaves A as it is.
    ''' </summary>
    Private Sub ALU(ByVal kind As Long, ByVal v As Long)
        Dim result As Long
        Select Case kind
            Case 0, 1
                ' FC is added in only for kind 1 (ADC).
                result = ADDER(A, v, (kind = 1) And FC)
            Case 2, 3, 7
                ' A plus the complement of v, as the 8085 subtracts: CY is then the borrow, and AC
                ' is the carry out of bit 3, i.e. set when there is no borrow from bit 4 (Intel).
                result = ADDER(A, v Xor &HFF, Not ((kind = 3) And FC))
                ' ADDER's FC means no borrow, so it is inverted. SUB of 03h from 05h adds FCh + 1
                ' for 102h, so ADDER sets FC, the result is 02h and FC becomes False.
                FC = Not FC
            Case 4
                result = A And v
                ' ANA sets FA; XRA and ORA clear it. All three clear FC.
                FA = True
                FC = False
            Case 5
                result = A Xor v
                FA = False
                FC = False
            Case Else
                result = A Or v
                FA = False
                FC = False
        End Select
        SETZSP(result)
        ' For CMP only the flags keep the result.
        If kind <> 7 Then A = result
    End Sub

    ''' <summary>
    ''' Returns the low byte of x + y + carry, setting CY from bit 7 and AC from bit 3.
    ''' </summary>
    Private Function ADDER(ByVal x As Long, ByVal y As Long, ByVal carry As Boolean) As Long
        Dim cin As Long = If(carry, 1, 0)
        ' FA comes from the low nibbles alone: 0Fh + 01h gives 10h, so FA is set.
        FA = (x And &HF) + (y And &HF) + cin > &HF
        FC = x + y + cin > &HFF
        Return (x + y + cin) And &HFF
    End Function

    Private Sub SETZSP(ByVal result As Long)
        Dim ones As Long = 0
        Dim bits As Long = result
        ' Counts the one bits, e.g. 03h has two ones, so FP is set.
        While bits > 0
            ones = ones + (bits And 1)
            bits = bits \ 2
        End While
        FZ = result = 0
        FS = result > &H7F
        FP = ones Mod 2 = 0
    End Sub

    ''' <summary>
    ''' Condition by its 3-bit code: NZ=0, Z=1, NC=2, C=3, PO=4, PE=5, P=6, M=7.
    ''' </summary>
    Private Function CONDITION(ByVal code As Long) As Boolean
        Select Case code
            Case 0
                Return Not FZ
            Case 1
                Return FZ
            Case 2
                Return Not FC
            Case 3
                Return FC
            Case 4
                Return Not FP
            Case 5
                Return FP
            Case 6
                Return Not FS
            Case Else
                Return FS
        End Select
    End Function

    ''' <summary>
    ''' The flag byte: S bit 7, Z bit 6, AC bit 4, P bit 2, CY bit 0, with bit 1 always 1.
    ''' </summary>
    Private Function FLAGBYTE() As Long
        FLAGBYTE = 2
        If FS Then FLAGBYTE += 128
        If FZ Then FLAGBYTE += 64
        If FA Then FLAGBYTE += 16
        If FP Then FLAGBYTE += 4
        If FC Then FLAGBYTE += 1
    End Function

    ''' <summary>
    ''' Bits 7, 6, 4, 2 and 0 are read and the rest are ignored. A popped 00h therefore comes back
    ''' as 02h from FLAGBYTE.
    ''' </summary>
    Private Sub SETFLAGS(ByVal flags As Long)
        FS = (flags And 128) <> 0
        FZ = (flags And 64) <> 0
        FA = (flags And 16) <> 0
        FP = (flags And 4) <> 0
        FC = (flags And 1) <> 0
    End Sub


End Class
End Namespace
