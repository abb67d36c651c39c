Imports _8085_Simulator

Public Class CpuTests
    Private Const Simple As String = "4000,1,120,;"

    Private Shared Sub Poke(f As Form1, address As Long, code As String)
        For Each text As String In code.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
            f.m(address) = Convert.ToInt64(text, 16)
            address += 1
        Next
    End Sub

    Private Shared Sub Run(f As Form1, code As String)
        Poke(f, &H4000, code)
        f.execute(&H4000)
    End Sub

    ' A B C D E H L, two hex digits each.
    Private Shared Function Regs(f As Form1) As String
        Return String.Join(" ", {f.A, f.B, f.C, f.D, f.E, f.H, f.L}.Select(Function(r) r.ToString("X2")))
    End Function

    Private Shared Function Flags(f As Form1) As String
        Return $"S{-CInt(f.FS)} Z{-CInt(f.FZ)} A{-CInt(f.FA)} P{-CInt(f.FP)} C{-CInt(f.FC)}"
    End Function

    ' Form1_Load skips mode 1 under the runner (see OpenSimulator): simple mode sets SIMPLEMODE as it does.
    Private Shared Function Shown() As Form1
        Dim f As Form1 = OpenSimulator()
        f.SIMPLEMODE = True
        Return f
    End Function

    <Fact>
    Public Sub DataMovesReachRegistersAndMemory()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         Poke(f, &H4130, "CD AB")
                         ' MVI B; MOV C,B; LXI H,4100; MVI M; MOV D,M; MOV M,C; MOV A,D; STA 4110; LDA 4100;
                         ' SHLD 4120; LHLD 4130; LXI D,4140; STAX D; LXI B,4130; LDAX B; XCHG; HLT
                         Run(f, "06 12 48 21 00 41 36 34 56 71 7A 32 10 41 3A 00 41 22 20 41 2A 30 41 11 40 41 12 01 30 41 0A EB 76")
                         Assert.Equal("CD 41 30 AB CD 41 40", Regs(f))
                         Assert.Equal({&H12L, &H34L, &H0L, &H41L, &H12L}, {f.m(&H4100), f.m(&H4110), f.m(&H4120), f.m(&H4121), f.m(&H4140)})
                         Assert.True(f.musing(&H4100) And f.musing(&H4121) And f.musing(&H4140))
                         Assert.Equal(&H12L, f.MM)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ArithmeticWithCarriesAndPairs()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         ' MVI A,20; MVI B,15; ADD B; ADI 0A; STC; ACI 01; MVI C,01; STC; SBB C; SUB C; SUI 0E;
                         ' SBB C; STC; SBI 0F; ADC B; INR D; DCR E; LXI H,10FF; INX H; LXI B,2000; DCX B; DAD B; DAD H;
                         ' LXI SP,FFFF; INX SP; DCX SP; DCX SP; DAD SP; HLT
                         Run(f, "3E 20 06 15 80 C6 0A 37 CE 01 0E 01 37 99 91 D6 0E 99 37 DE 0F 88 14 1D " &
                                "21 FF 10 23 01 00 20 0B 09 29 31 FF FF 33 3B 3B 39 76")
                         Assert.Equal("34 1F FF 01 FF 61 FC", Regs(f))
                         Assert.Equal(&HFFL, f.SPH)
                         Assert.Equal(&HFEL, f.SPL)
                         Assert.True(f.FC)
                         ' The pair helpers wrap: INX from FFFF gives 0000 with Z and CY, DCX from 0000 gives
                         ' FFFF and reads M there.
                         f.m(&HFFFF) = &H5A
                         Assert.Equal(0L, f.INX(&HFF, &HFF, False))
                         Assert.True(f.FZ And f.FC)
                         Assert.Equal(&HFFFFL, f.DCX(0, 0, True))
                         Assert.Equal(&H5AL, f.MM)
                     End Sub)
    End Sub

    <Fact>
    Public Sub LogicComparesAndRotates()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         ' MVI A,F0; MVI B,3C; STC; ANA B; XRI FF; MVI C,0F; ORA C; ANI F3; XRA B; CMA; ORI 81;
                         ' MOV D,A; RLC; MOV E,A; RRC; CMC; RAL; MOV H,A; RAR; MOV L,A; CMP B; CPI 90; HLT
                         Run(f, "3E F0 06 3C 37 A0 EE FF 0E 0F B1 E6 F3 A8 2F F6 81 57 07 5F 0F 3F 17 67 1F 6F B8 FE 90 76")
                         Assert.Equal("81 3C 0F 81 03 02 81", Regs(f))
                         Assert.True(f.FC And f.FS And Not f.FZ)
                         Run(f, "3E 81 FE 81 76")
                         Assert.True(f.FZ And Not f.FC)
                         Assert.Equal(&H81L, f.A)
                         ' ANI sets AC on the 8085 and clears CY.
                         Run(f, "37 3E F0 E6 30 76")
                         Assert.Equal("S0 Z0 A1 P1 C0", Flags(f))
                     End Sub)
    End Sub

    <Fact>
    Public Sub FlagsAtTheirEdges()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         Run(f, "3E FF C6 01 76")
                         Assert.Equal(0L, f.A)
                         Assert.Equal("S0 Z1 A1 P1 C1", Flags(f))
                         Assert.Equal(&H57L, f.PSW)
                         Run(f, "3E 00 D6 01 76")
                         Assert.Equal(&HFFL, f.A)
                         Assert.True(f.FS And f.FC And f.FP And Not f.FZ)
                         Run(f, "3E 00 F6 03 76")
                         Assert.True(f.FP)
                         Run(f, "3E 00 F6 07 76")
                         Assert.False(f.FP)
                         Run(f, "3E 0F C6 01 76")
                         Assert.Equal("S0 Z0 A1 P0 C0", Flags(f))
                         Assert.Equal(&H12L, f.PSW)
                         ' INR and DCR leave CY alone.
                         Run(f, "37 3E FF 3C 76")
                         Assert.Equal("S0 Z1 A1 P1 C1", Flags(f))
                         Run(f, "3E 09 C6 08 27 76")
                         Assert.Equal(&H17L, f.A)
                         Assert.False(f.FC)
                         Run(f, "3E 99 C6 01 27 76")
                         Assert.Equal(0L, f.A)
                         Assert.True(f.FC And f.FZ)
                         Run(f, "3E 99 C6 99 27 76")
                         Assert.Equal(&H98L, f.A)
                         Assert.True(f.FC)
                     End Sub)
    End Sub

    <Fact>
    Public Sub CallReturnPushPopThroughTheStack()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         ' LXI SP,5000; LXI B,1234; PUSH B; MVI A,80; ORA A; PUSH PSW; CALL 4020; POP PSW;
                         ' POP D; LXI H,ABCD; XTHL; LXI H,4800; SPHL; HLT. At 4020: XRA A; LXI B,0000; RET
                         Poke(f, &H4020, "AF 01 00 00 C9")
                         Run(f, "31 00 50 01 34 12 C5 3E 80 B7 F5 CD 20 40 F1 D1 21 CD AB E3 21 00 48 F9 76")
                         Assert.Equal("80 00 00 12 34 48 00", Regs(f))
                         Assert.Equal("S1 Z0 A0 P0 C0", Flags(f))
                         Assert.Equal(&H82L, f.PSW)
                         Assert.Equal({&HEL, &H40L, &H82L, &H80L, &H34L, &H12L, &HCDL, &HABL},
                                      Enumerable.Range(&H4FFA, 8).Select(Function(a) f.m(a)).ToArray())
                         Assert.True(f.musing(&H4FFA))
                         Assert.Equal(&H48L, f.SPH)
                         Assert.Equal(0L, f.SPL)
                     End Sub)
    End Sub

    <Fact>
    Public Sub ConditionalBranchTakenAndNotTaken()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         ' MVI B,05; XRA A; loop: INR A; DCR B; JNZ loop; CPI 05; JZ 4010; MVI C,FF; HLT;
                         ' 4010: JC 400D; MVI C,11; HLT
                         Run(f, "06 05 AF 3C 05 C2 03 40 FE 05 CA 10 40 0E FF 76 DA 0D 40 0E 11 76")
                         Assert.Equal("05 00 11 00 00 00 00", Regs(f))
                         Assert.True(f.FZ)
                     End Sub)
    End Sub

    <Fact>
    Public Sub RstAndPchlJump()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         ' LXI SP,5000; RST 7; LXI H,4010; PCHL; MVI C,FF; HLT; 4010: MVI B,77; HLT.
                         ' 0038: MVI A,55; RET
                         Poke(f, &H38, "3E 55 C9")
                         Poke(f, &H4010, "06 77 76")
                         Run(f, "31 00 50 FF 21 10 40 E9 0E FF 76")
                         Assert.Equal("55 77 00 00 00 40 10", Regs(f))
                         Assert.Equal({&H4L, &H40L}, {f.m(&H4FFE), f.m(&H4FFF)})
                         Assert.Equal(&H50L, f.SPH)
                         Assert.Equal(0L, f.SPL)
                     End Sub)
    End Sub

    <Fact>
    Public Sub HltEndsTheRunFromButton4()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         Poke(f, &H4000, "3E 11 76 3E 22 76")
                         f.executing = &H4000
                         f.EXECUTEINST()
                         Assert.Equal({&H40L, &H2L}, {f.PCH, f.PCL})
                         f.TextBox487.Text = "4000"
                         f.Button4.PerformClick()
                         Assert.Equal(&H11L, f.A)
                         Assert.Equal({0L, 0L, 0L}, {f.executing, f.PCH, f.PCL})
                         Assert.Equal("#", f.Main2.Text)
                         Assert.Equal("Micro 85 EB", f.Main1.Text)
                         Assert.True(f.Main2.Enabled)
                     End Sub)
    End Sub

    <Fact>
    Public Sub InOutSkipPortByteAndLoadsWrapAtFFFF()
        OnUi(Simple, Sub()
                         Dim f As Form1 = Shown()
                         f.m(&HFFFF) = &H11
                         f.m(0) = &H22
                         ' IN 04 (INR B if run); OUT 0C (INR C if run); LHLD FFFF; HLT
                         Run(f, "DB 04 D3 0C 2A FF FF 76")
                         Assert.Equal({0L, 0L, &H22L, &H11L}, {f.B, f.C, f.H, f.L})
                     End Sub)
    End Sub

    <Fact>
    Public Sub Timer2StepsTheRunAndTimer3ShowsRegisters()
        OnUi("4000,2,6000,;", Sub()
                                  Dim f As Form1 = OpenSimulator()
                                  Assert.Equal(10, f.Timer2.Interval)
                                  ' LXI H,4000; MVI B,03; STC; loop: INR A; DCR B; JNZ loop; HLT
                                  Poke(f, &H4000, "21 00 40 06 03 37 3C 05 C2 06 40 76")
                                  f.execute(&H4000)
                                  Assert.True(f.Timer2.Enabled)
                                  Dim limit As Date = Now.AddSeconds(10)
                                  Do While f.Timer2.Enabled And Now < limit
                                      Pump(20)
                                  Loop
                                  Assert.False(f.Timer2.Enabled)
                                  Assert.Equal("03 00 00 00 00 40 00", Regs(f))
                                  Assert.Equal("#", f.Main2.Text)
                                  Assert.Equal("Micro 85 EB", f.Main1.Text)
                                  Pump(300)
                                  Assert.Equal("FC=1", f.TextBox460.Text)
                                  Assert.Equal("A=03", f.TextBox465.Text)
                                  Assert.Equal("M=21", f.TextBox477.Text)
                              End Sub)
    End Sub
End Class
