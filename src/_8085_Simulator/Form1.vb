Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public mmax As Long
    Public mmin As Long
    Public mstart As Long
    Public mstart1 As Long
    ''' <summary>
    ''' Memory is indexed by absolute address, in the range mmin..mmax. It holds every 16-bit
    ''' address and the 416 cells of the last page the map can show from FFFFh.
    ''' </summary>
    Public m(65535 + 416) As Long
    ''' <summary>
    ''' Marks addresses that have been written or that hold non-zero data.
    ''' </summary>
    Public musing(65535 + 416) As Boolean
    Public executing As Long
    Private list1(12999) As Person
    Public A As Long
    Public PSW As Long
    Public PCH As Long
    Public PCL As Long
    Public SPH As Long
    Public SPL As Long
    Public H As Long
    Public L As Long
    Public D As Long
    Public E As Long
    Public B As Long
    Public C As Long
    Public MM As Long
    Public FC As Boolean
    Public FA As Boolean
    Public FZ As Boolean
    Public FS As Boolean
    Public FP As Boolean
    Public STACKP As Long
    Public SIMPLEMODE As Boolean
    Public MSTATE As Boolean
    Public ESTATE As Boolean
    ''' <summary>
    ''' The window's size with the memory map and the instruction list shown.
    ''' </summary>
    Public FULLSIZE As Size

    Public Sub openfile(ByVal filePath As String)
        ' Any runtime error, such as a missing file or a bad field, is reported once at L0. State
        ' loaded before the error stays as it is.
        On Error GoTo L0
        Dim ch As Char
        Dim count As Short
        Dim addr As Long
        Dim reader As System.IO.StreamReader
        Dim content As String
        ' There is room for 100001 fields. More commas than that raise an error, which jumps to
        ' L0.
        Dim parts(100000) As String
        reader = System.IO.File.OpenText(filePath)
        content = reader.ReadToEnd()
        reader.Close()
        count = 0
        For Each ch In content
            If ch = "," Then
                count += 1
            ElseIf ch = ";" Then
                Exit For
            Else
                parts(count) &= ch
            End If
        Next
        ' The file must contain at least as many commas as the span from field 0 to field 1.
        ' Otherwise loading stops before any state is changed.
        If count < Val(parts(1)) - Val(parts(0)) Then
            MsgBox("The file you are trying to open is not in the correct format or not exit")
            Exit Sub
        End If
        Button5_Click(filePath, EventArgs.Empty)
        VScrollBar1.Minimum = Val(parts(0))
        VScrollBar1.Maximum = Val(parts(1))
        NumericUpDown1.Value = Val(parts(2))
        TextBox487.Text = parts(3)
        mstart1 = Val(parts(4))
        If Val(parts(5)) = 1 Then
            FC = True
        Else
            FC = False
        End If
        If Val(parts(6)) = 1 Then
            FZ = True
        Else
            FZ = False
        End If
        If Val(parts(7)) = 1 Then
            FS = True
        Else
            FS = False
        End If
        If Val(parts(8)) = 1 Then
            FP = True
        Else
            FP = False
        End If
        If Val(parts(9)) = 1 Then
            FA = True
        Else
            FA = False
        End If
        count = 9
        count += 1
        ' Field 10 is the accumulator.
        A = Val(parts(count))
        count += 1
        B = Val(parts(count))
        count += 1
        C = Val(parts(count))
        count += 1
        D = Val(parts(count))
        count += 1
        E = Val(parts(count))
        count += 1
        H = Val(parts(count))
        count += 1
        L = Val(parts(count))
        count += 1
        MM = Val(parts(count))
        count += 1
        PSW = Val(parts(count))
        count += 1
        PCH = Val(parts(count))
        count += 1
        PCL = Val(parts(count))
        count += 1
        SPH = Val(parts(count))
        count += 1
        SPL = Val(parts(count))
        count += 1
        addr = Val(parts(0))
        ' Memory bytes are read from field 23 onward into consecutive addresses starting at the
        ' lower bound in field 0. The first empty field ends the loop, and a ';' anywhere in the
        ' file ends parsing.
        Do While parts(count) <> ""
            m(addr) = TOINT(parts(count))
            ' Only bytes that are not zero are marked as in use. A field with a non-hex character
            ' becomes -1 from TOINT, so it is stored as -1 and marked as in use.
            If m(addr) <> 0 Then
                musing(addr) = True
            End If
            addr += 1
            count += 1
        Loop
        disassemble(1)
        upmem(mstart1)
        DataGridView1.Refresh()
        SETFO(TOINT(TextBox487.Text))
        Me.Text = filePath + "-8085 Simulator"
        Exit Sub
L0:
        MsgBox("The file you are trying to open is containing errors")
    End Sub

    Public Function GETFROMFILE(ByVal index As Short) As String
        On Error GoTo L0
        Dim ch As Char
        Dim count As Short
        Dim settingsPath As String
        Dim reader As System.IO.StreamReader
        Dim content As String
        ' There is room for six fields. A seventh comma raises an error, and the handler at L0
        ' ends the program.
        Dim parts(5) As String
        settingsPath = FileIO.SpecialDirectories.MyDocuments + "\8085SETTINGS.TXT"
        reader = System.IO.File.OpenText(settingsPath)
        content = reader.ReadToEnd()
        reader.Close()
        count = 0
        For Each ch In content
            If ch = "," Then
                count += 1
            ElseIf ch = ";" Then
                Exit For
            Else
                parts(count) &= ch
            End If
        Next
        ' index is 1-based. Settings fields are separated by commas and end at ';'.
        Return parts(index - 1)
' Failing to load the settings is fatal, because End terminates the whole application.
L0:
        MsgBox("FAILD TO LOAD INITIAL SETTINGS PROGRAME IS ABORTING")
        End
    End Function

    ''' <summary>
    ''' Returns the text before the first space, or the whole string if it has no space.
    ''' </summary>
    Function filterinstruction(ByVal instruction As String) As String
        Dim ch As Char
        filterinstruction = ""
        For Each ch In instruction
            If ch = " " Then Exit For
            filterinstruction += ch
        Next
        Return filterinstruction
    End Function
    Private Sub VScrollBar1_ValueChanged(sender As System.Object, ev As System.EventArgs) Handles VScrollBar1.ValueChanged
        mstart = VScrollBar1.Value
        upmem(mstart)
    End Sub
    ''' <summary>
    ''' Shows the 416 bytes from start in TextBox1..TextBox416, sixteen a row, with the row
    ''' addresses in TextBox417..TextBox442. Each cell takes its colour from the INDICATIONS legend:
    ''' TextBox483 where musing is set, TextBox484 at the address Timer2 is executing, TextBox485
    ''' otherwise. The cells' LostFocus handlers write back from mstart1.
    ''' </summary>
    Public Sub upmem(ByVal start As Long)
        Dim address As Long
        Dim cell As System.Windows.Forms.TextBox
        mstart1 = start
        For k As Integer = 1 To 416
            address = start + k - 1
            cell = TextBox(k)
            cell.Text = tohex(m(address))
            If Timer2.Enabled And address = executing Then
                cell.BackColor = TextBox484.BackColor
            ElseIf musing(address) Then
                cell.BackColor = TextBox483.BackColor
            Else
                cell.BackColor = TextBox485.BackColor
            End If
        Next
        For k As Integer = 417 To 442
            TextBox(k).Text = tohex(start + (k - 417) * 16)
        Next
    End Sub
    ''' <summary>
    ''' The text box named TextBoxk in the Controls collection of the panel that holds it. The
    ''' panels are searched, not the form, because the designer's VScrollBar1 settings raise
    ''' ValueChanged, and so upmem, before the panels are added to the form.
    ''' </summary>
    Public Function TextBox(ByVal k As Integer) As System.Windows.Forms.TextBox
        For Each panel As Control In {FlowLayoutPanel1, FlowLayoutPanel2, FlowLayoutPanel3, FlowLayoutPanel4}
            If panel.Controls.ContainsKey("TextBox" & k) Then Return panel.Controls("TextBox" & k)
        Next
        Return Nothing
    End Function
    Private Sub Timer1_Tick(sender As System.Object, ev As System.EventArgs) Handles Timer1.Tick
        Main2.Text = UCase(Main2.Text)
        ' Keeps the caret at position 30, which is the end of any entry up to that length, so
        ' typing always appends.
        If Main2.Focused Then Main2.Select(30, 0)
    End Sub

    Private Sub Form1_Load(sender As System.Object, ev As System.EventArgs) Handles MyBase.Load
        FULLSIZE = Me.Size
        MSTATE = True
        ESTATE = True
        ' Settings field 2 = 1 with no file argument selects the compact keypad-only layout.
        If Val(GETFROMFILE(2)) = 1 And Len(Command) < 6 Then

            Button1.Left += 33
            Button2.Left += 33
            Me.Width = 451
            Me.Height = 175
            Me.Top = Screen.PrimaryScreen.WorkingArea.Height / 2 - (Me.Height / 2)
            Me.Left = Screen.PrimaryScreen.WorkingArea.Width / 2 - (Me.Width / 2)
            Me.StartPosition = FormStartPosition.CenterParent
            SIMPLEMODE = True
            MSTATE = False
            ESTATE = False
            Button10.Visible = False
            Button11.Visible = False
        End If
        Dim filePath As String
        mmin = TOINT(GETFROMFILE(1))
        NumericUpDown1.Value = Val(GETFROMFILE(3))
        ' The span covers 8193 addresses, both ends included. For example, mmin 4000h (16384)
        ' gives mmax 6000h (24576).
        mmax = mmin + 8192
        For address As Long = mmin To mmax

            m(address) = 0

        Next address
        VScrollBar1.Minimum = mmin
        VScrollBar1.Maximum = mmax
        VScrollBar1.Value = mmin
        VScrollBar1_ValueChanged(sender, ev)
        For k = 417 To 459
            TextBox(k).ReadOnly = True
        Next k

        For k = 0 To 12999
            list1(k) = New Person(0, "", "", "")
        Next

        DataGridView1.DataSource = list1

        DataGridView1.Columns(0).HeaderText = "Address"
        DataGridView1.Columns(1).HeaderText = "Label"
        DataGridView1.Columns(2).HeaderText = "Mnemonic"
        DataGridView1.Columns(3).HeaderText = "M Code"
        DataGridView1.Columns(0).Width = 70
        STACKP = -1
        list1(0).address = tohex(VScrollBar1.Minimum)
        DataGridView1.Refresh()
        DataGridView1.Columns(0).ReadOnly = True
        DataGridView1.Columns(3).ReadOnly = True
        ' Mono binds an array's columns read-only; the Label and Mnemonic columns are typed into.
        DataGridView1.Columns(1).ReadOnly = False
        DataGridView1.Columns(2).ReadOnly = False

        disassemble(1)
        ' The command line is taken to be a quoted path. Mid drops the first and last characters,
        ' so "C:\p\a.txt" with its quotes becomes C:\p\a.txt.
        If Len(Command) > 6 Then
            filePath = Mid(Command(), 2, Len(Command()) - 2)
            Me.Text = filePath
            openfile(filePath)
        End If
        STACKP = &H4300
    End Sub
    ''' <summary>
    ''' Only uppercase A–F are accepted, so lowercase digits give -1. Main2 is kept uppercase by
    ''' Timer1 for this reason.
    ''' </summary>
    Private Function VALUE(ByVal ch As Char) As Short
        If ch = "A" Then
            VALUE = 10
        ElseIf ch = "B" Then
            VALUE = 11
        ElseIf ch = "C" Then
            VALUE = 12
        ElseIf ch = "D" Then
            VALUE = 13
        ElseIf ch = "E" Then
            VALUE = 14
        ElseIf ch = "F" Then
            VALUE = 15
        ElseIf ch = "1" Or ch = "2" Or ch = "3" Or ch = "4" Or ch = "5" Or ch = "6" Or ch = "7" Or ch = "8" Or ch = "9" Or ch = "0" Then
            VALUE = Val(ch)
        Else
            VALUE = -1
        End If
    End Function
    ''' <summary>
    ''' Any character that is not an uppercase hex digit makes the result -1. An empty string gives
    ''' 0. For example, "4300" gives 17152.
    ''' </summary>
    Function TOINT(Hex As String) As Long
        Dim ch As Char
        Dim digit As String
        For Each ch In Hex
            If VALUE(ch) = -1 Then
                Return -1
            End If
        Next
        TOINT = 0
        For Each digit In Hex
            TOINT = (TOINT * 16) + VALUE(digit)
        Next
    End Function
    ''' <summary>
    ''' Values below 16 get one leading zero to make two digits, for example 10 gives "0A". Larger
    ''' values are not padded, for example 300 gives "12C".
    ''' </summary>
    Function tohex(ByVal number As Long) As String
        tohex = ""
        If number < 16 Then tohex = "0"
        tohex += Hex(number)
        Return tohex
    End Function
    Sub execute(ByVal start As Long)
        Main2.Enabled = False
        Main2.Text = "Executing..."

        Button4.BackgroundImage = Button7.BackgroundImage
        executing = start
        ' When SIMPLEMODE is set, EXECUTEMODE runs before this method returns. Otherwise Timer2 is
        ' only started, so the lines below reset the display while execution is still pending.
        If SIMPLEMODE Then
            EXECUTEMODE()
        Else
            Timer2.Enabled = True
        End If
        Main2.Enabled = True
        Main2.Text = "#"
        disassemble(1)
        STACKP = -1
    End Sub
    Private Sub Main2_KeyDown(ByVal sender As System.Object, ByVal ke As System.Windows.Forms.KeyEventArgs) Handles Main2.KeyDown
        Dim add, mstart, mstart1, mend, mend1 As Long
        If ke.KeyCode = Keys.Enter Then
            ' Stops the Enter key from reaching the text box.
            ke.SuppressKeyPress = True
            If Strings.Right(Main2.Text, 1) = "." Then

                Main2.Text = "#"
                Main1.Text = "Micro 85 EB"
            ElseIf Strings.Left(Main2.Text, 3) = "#SU" Then
                ' The last four characters give the address. Addresses outside mmin..mmax return
                ' to the prompt.
                mstart1 = TOINT(Strings.Right(Main2.Text, 4))
                If mstart1 < mmin Or mstart1 > mmax Then
                    Main2.Text = "#"
                    Main1.Text = "Micro 85 EB"
                Else
                    Main2.Text = Strings.Right(Main2.Text, 4) + " " + tohex(m(mstart1)) + "-"
                    Main1.Text = "Edit Memory"
                End If

            ElseIf Mid(Main2.Text, 8, 1) = "-" Then
                mstart1 = TOINT(Strings.Left(Main2.Text, 4))
                mend = TOINT(Strings.Right(Main2.Text, Len(Main2.Text) - 8))
                ' Len < 9 means nothing was typed after "AAAA DD-". Enter then keeps the byte and
                ' moves on to the next address.
                If mend = -1 Or Len(Main2.Text) < 9 Then
                    Main2.Text = tohex(mstart1 + 1) + " " + tohex(m(mstart1 + 1)) + "-"
                    ' The grid is refreshed from the start of the page holding the new address.
                    ' For example, "4305 ..." gives "43" + "00", which is 4300h.
                    upmem(TOINT(Strings.Left(Main2.Text, 2) + "00"))
                Else
                    m(mstart1) = TOINT(Strings.Right(Main2.Text, Len(Main2.Text) - 8))
                    musing(mstart1) = True
                    Main2.Text = tohex(mstart1 + 1) + " " + tohex(m(mstart1 + 1)) + "-"
                    upmem(TOINT(Strings.Left(Main2.Text, 2) + "00"))
                End If
            ElseIf Main2.Text = "#R" Then
                Main2.Text = "A=" + tohex(A) + "-"
            ElseIf Strings.Left(Main2.Text, 2) = "A=" Then
                ' Right(…, 2) needs two hex digits after '-'. With only one digit typed, the '-'
                ' is included, TOINT returns -1, and the register keeps its old value.
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    A = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "PSW=" + tohex(PSW) + "-"
            ElseIf Strings.Left(Main2.Text, 4) = "PSW=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    PSW = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "PCH=" + tohex(PCH) + "-"
            ElseIf Strings.Left(Main2.Text, 4) = "PCH=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    PCH = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "PCL=" + tohex(PCL) + "-"
            ElseIf Strings.Left(Main2.Text, 4) = "PCL=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    PCL = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "SPH=" + tohex(SPH) + "-"
            ElseIf Strings.Left(Main2.Text, 4) = "SPH=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    SPH = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "SPL=" + tohex(SPL) + "-"
            ElseIf Strings.Left(Main2.Text, 4) = "SPL=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    SPL = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "H=" + tohex(H) + "-"
            ElseIf Strings.Left(Main2.Text, 2) = "H=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    H = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "L=" + tohex(L) + "-"
            ElseIf Strings.Left(Main2.Text, 2) = "L=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    L = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "D=" + tohex(D) + "-"
            ElseIf Strings.Left(Main2.Text, 2) = "D=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    D = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "E=" + tohex(E) + "-"
            ElseIf Strings.Left(Main2.Text, 2) = "E=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    E = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "B=" + tohex(B) + "-"
            ElseIf Strings.Left(Main2.Text, 2) = "B=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    B = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "C=" + tohex(C) + "-"
            ElseIf Strings.Left(Main2.Text, 2) = "C=" Then
                If TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                    C = TOINT(Strings.Right(Main2.Text, 2))
                End If
                Main2.Text = "#"
                Main1.Text = "Micro 85 EB"
            ElseIf Strings.Left(Main2.Text, 2) = "#G" And TOINT(Strings.Right(Main2.Text, 4)) <> -1 Then
                execute(TOINT(Strings.Right(Main2.Text, 4)))
                Main2.Text = "#"
                Main1.Text = "Go Execute"
            ElseIf Strings.Left(Main2.Text, 3) = "#M " And TOINT(Mid(Main2.Text, 4, 4)) <> -1 And TOINT(Mid(Main2.Text, 9, 4)) <> -1 And TOINT(Strings.Right(Main2.Text, 4)) <> -1 Then
                ' The expected format is "#M SSSS EEEE DDDD". The range from SSSS to EEEE, both
                ' included, is copied to DDDD in ascending order, from the bytes as they were
                ' before the move, so a destination inside the range gets the range unchanged.
                mstart = TOINT(Mid(Main2.Text, 4, 4))
                mstart1 = TOINT(Mid(Main2.Text, 9, 4))
                mend1 = TOINT(Strings.Right(Main2.Text, 4))
                Main1.Text = "Move Block"
                mend = mend1
                Dim source() As Long = m.Clone()
                For add = mstart To mstart1
                    Main2.Text = "ADDRESS-" + tohex(mend)
                    m(mend) = source(add)
                    musing(mend) = True
                    mend += 1
                Next
                Main2.Text = "#"
                Main1.Text = "Micro 85 EB"
                upmem(mend1)
            ElseIf Strings.Left(Main2.Text, 3) = "#F " And TOINT(Mid(Main2.Text, 4, 4)) <> -1 And TOINT(Mid(Main2.Text, 9, 4)) <> -1 And TOINT(Strings.Right(Main2.Text, 2)) <> -1 Then
                ' The expected format is "#F SSSS EEEE DD". Every address from SSSS to EEEE, both
                ' included, is set to DD.
                mstart = TOINT(Mid(Main2.Text, 4, 4))
                mstart1 = TOINT(Mid(Main2.Text, 9, 4))
                mend1 = TOINT(Strings.Right(Main2.Text, 2))
                Main1.Text = "Fill Block"
                For mend = mstart To mstart1
                    Main2.Text = "ADDRESS-" + tohex(mend)
                    m(mend) = mend1
                    musing(mend) = True
                Next
                Main2.Text = "#"
                Main1.Text = "Micro 85 EB"
                upmem(mstart)
            Else
                Main2.Text = "#"
                Main1.Text = "Micro 85 EB"
            End If

        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button4.Click
        execute(TOINT(TextBox487.Text))
    End Sub

    ''' <summary>
    ''' Runs one instruction a tick in advanced mode. When executing reaches 0 or 1 the run ends
    ''' as EXECUTEMODE ends.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Timer2.Tick
        EXECUTEINST()
        upmem(mstart1)
        SETFO(executing)
        If executing = 0 Or executing = 1 Then
            Timer2.Enabled = False
            EXECUTEMODE()
        End If
    End Sub

    ''' <summary>
    ''' Selects the row of the instruction list that holds the given address.
    ''' </summary>
    Public Sub SETFO(ByVal address As Long)
        Dim text As String = tohex(address)
        For k As Integer = 0 To 12999
            If list1(k).address = text Then
                DataGridView1.ClearSelection()
                DataGridView1.Rows(k).Selected = True
                Exit Sub
            End If
        Next
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Timer3.Tick
        TextBox460.Text = "FC=" & If(FC, 1, 0)
        TextBox461.Text = "FS=" & If(FS, 1, 0)
        TextBox462.Text = "FZ=" & If(FZ, 1, 0)
        TextBox463.Text = "FP=" & If(FP, 1, 0)
        TextBox464.Text = "FA=" & If(FA, 1, 0)
        TextBox465.Text = "A=" & tohex(A)
        TextBox466.Text = "PSW=" & tohex(PSW)
        TextBox467.Text = "PCH=" & tohex(PCH)
        TextBox468.Text = "PCL=" & tohex(PCL)
        TextBox469.Text = "SPH=" & tohex(SPH)
        TextBox470.Text = "SPL=" & tohex(SPL)
        TextBox471.Text = "H=" & tohex(H)
        TextBox472.Text = "L=" & tohex(L)
        TextBox473.Text = "D=" & tohex(D)
        TextBox474.Text = "E=" & tohex(E)
        TextBox475.Text = "B=" & tohex(B)
        TextBox476.Text = "C=" & tohex(C)
        TextBox477.Text = "M=" & tohex(MM)
    End Sub

    ''' <summary>
    ''' RES: a run stops, the registers and flags go to 0 and the kit shows its prompt.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button1.Click
        Timer2.Enabled = False
        A = 0 : B = 0 : C = 0 : D = 0 : E = 0 : H = 0 : L = 0 : MM = 0
        PSW = 0 : PCH = 0 : PCL = 0 : SPH = 0 : SPL = 0
        FC = False : FA = False : FZ = False : FS = False : FP = False
        ' With executing at 0, EXECUTEMODE only runs its closing lines: the prompt and Button4's
        ' stopped picture.
        executing = 0
        EXECUTEMODE()
        upmem(mstart1)
    End Sub

    ''' <summary>
    ''' INT: stops a program that Timer2 is running where it is, keeping registers and memory.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button2.Click
        If Timer2.Enabled Then
            Timer2.Enabled = False
            executing = 0
            EXECUTEMODE()
        End If
    End Sub

    ''' <summary>
    ''' Clears memory mmin..mmax, the used marks, the instruction list and the labels.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button5.Click
        For address As Long = mmin To mmax
            m(address) = 0
        Next
        Array.Clear(musing, 0, musing.Length)
        For Each row As Person In list1
            row.Labels = ""
            row.mnemonic = ""
            row.mcode = ""
        Next
        Array.Clear(LABELS, 0, LABELS.Length)
        LABELSP = 0
        disassemble(1)
        DataGridView1.Refresh()
        upmem(mstart1)
    End Sub

    ''' <summary>
    ''' Stores the machine code of every row that has some into memory from that row's address.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button3.Click
        Dim address As Long
        For Each row As Person In list1
            If Len(row.mcode) > 0 Then
                address = TOINT(row.address)
                For Each code As String In Split(row.mcode, ",")
                    m(address) = TOINT(code)
                    musing(address) = True
                    address += 1
                Next
            End If
        Next
        upmem(mstart1)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button6.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then savefile(SaveFileDialog1.FileName)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button9.Click
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then openfile(OpenFileDialog1.FileName)
    End Sub

    ''' <summary>
    ''' Writes the record that openfile reads: the address range, the rate, the start address, the
    ''' map's page, the flags as 1 or 0, the registers, then the memory bytes in hex, and ';'.
    ''' </summary>
    Public Sub savefile(ByVal filePath As String)
        Dim fields As New List(Of String)
        fields.AddRange({VScrollBar1.Minimum, VScrollBar1.Maximum, NumericUpDown1.Value, TextBox487.Text, mstart1})
        For Each flag As Boolean In {FC, FZ, FS, FP, FA}
            fields.Add(If(flag, 1, 0))
        Next
        For Each register As Long In {A, B, C, D, E, H, L, MM, PSW, PCH, PCL, SPH, SPL}
            fields.Add(register)
        Next
        For address As Long = VScrollBar1.Minimum To VScrollBar1.Maximum
            fields.Add(tohex(m(address)))
        Next
        System.IO.File.WriteAllText(filePath, String.Join(",", fields) & ",;")
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button10.Click
        MSTATE = Not MSTATE
        Button10.BackgroundImage = If(MSTATE, Button13.BackgroundImage, Button12.BackgroundImage)
        Timer4.Enabled = True
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Button11.Click
        ESTATE = Not ESTATE
        Button11.BackgroundImage = If(ESTATE, Button15.BackgroundImage, Button14.BackgroundImage)
        Timer4.Enabled = True
    End Sub

    ''' <summary>
    ''' Moves the window's width toward the full width or the keypad's 451 (MSTATE) and its height
    ''' toward the full height or the keypad's 175 (ESTATE), a step a tick.
    ''' </summary>
    Private Sub Timer4_Tick(ByVal sender As System.Object, ByVal ev As System.EventArgs) Handles Timer4.Tick
        Dim width As Integer = If(MSTATE, FULLSIZE.Width, 451)
        Dim height As Integer = If(ESTATE, FULLSIZE.Height, 175)
        Me.Width += Math.Max(-20, Math.Min(20, width - Me.Width))
        Me.Height += Math.Max(-20, Math.Min(20, height - Me.Height))
        If Me.Width = width And Me.Height = height Then Timer4.Enabled = False
    End Sub
End Class
End Namespace
