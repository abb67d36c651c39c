Imports _8085_Simulator

Public Class InstructionListTests
    Private Const Advanced As String = "4000,2,120,;"

    Private Shared Function Rows(ByVal f As Form1) As Person()
        Return CType(f.DataGridView1.DataSource, Person())
    End Function

    Private Shared Sub Type(ByVal f As Form1, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        f.DataGridView1.Rows(row).Cells(column).Value = text
    End Sub

    Private Shared Function Bytes(ByVal f As Form1, ByVal start As Integer, ByVal count As Integer) As Long()
        Return Enumerable.Range(start, count).Select(Function(a) f.m(a)).ToArray()
    End Function

    <Fact>
    Public Sub TypedInstructionsAreAssembledAddressedAndLoaded()
        OnUi(Advanced, Sub()
                           Dim f As Form1 = OpenSimulator()
                           Type(f, 0, 2, "MVI A 05")
                           Type(f, 1, 2, "LXI H 2050")
                           Type(f, 2, 2, "ANA H")
                           Type(f, 3, 2, "HLT")
                           Dim list As Person() = Rows(f)
                           Assert.Equal({"3E,05", "21,50,20", "A4", "76"}, list.Take(4).Select(Function(p) p.mcode).ToArray())
                           Assert.Equal({"4000", "4002", "4005", "4006", "4007"}, list.Take(5).Select(Function(p) p.address).ToArray())
                           Assert.Equal("LXI H 2050", list(1).mnemonic)
                           Assert.Equal(New Long() {&H3E, 5, &H21, &H50, &H20, &HA4, &H76}, Bytes(f, &H4000, 7))
                           Assert.True(Enumerable.Range(&H4000, 7).All(Function(a) f.musing(a)))
                           Assert.False(f.musing(&H4007))

                           For a As Integer = &H4000 To &H4006
                               f.m(a) = 0
                           Next
                           f.Button3.PerformClick()
                           Assert.Equal(New Long() {&H3E, 5, &H21, &H50, &H20, &HA4, &H76}, Bytes(f, &H4000, 7))
                           Assert.Equal("3E", f.TextBox(1).Text)
                       End Sub)
    End Sub

    <Fact>
    Public Sub JumpToALabelTakesTheLabelsAddress()
        OnUi(Advanced, Sub()
                           Dim f As Form1 = OpenSimulator()
                           Type(f, 0, 2, "MVI A 05")
                           Type(f, 1, 1, "LOOP")
                           Type(f, 1, 2, "DCR A")
                           Type(f, 2, 2, "JMP LOOP")
                           Dim list As Person() = Rows(f)
                           Assert.Equal("C3,02,40", list(2).mcode)
                           Assert.Equal("JMP LOOP", list(2).mnemonic)
                           Assert.Equal("4006", list(3).address)
                           Assert.Equal(New Long() {&H3D, &HC3, 2, &H40}, Bytes(f, &H4002, 4))
                           ' A longer instruction above the label moves it, and the label with it.
                           Type(f, 0, 2, "LXI H 2050")
                           Type(f, 3, 2, "JMP LOOP")
                           Assert.Equal("C3,03,40", list(3).mcode)
                       End Sub)
    End Sub

    <Fact>
    Public Sub InvalidInstructionIsReportedAndCleared()
        OnUi(Advanced, Sub()
                           Dim f As Form1 = OpenSimulator()
                           Type(f, 0, 2, "MVI A 05")
                           Assert.Single(Dismissing(Sub() Type(f, 1, 2, "XYZ 12")))
                           ' An unknown label is refused the same way.
                           Assert.Single(Dismissing(Sub() Type(f, 2, 2, "JMP NOWHERE")))
                           Dim list As Person() = Rows(f)
                           Assert.Equal("", list(1).mnemonic)
                           Assert.Equal("", list(1).mcode)
                           Assert.Equal("", list(2).mnemonic)
                           Assert.Equal("4003", list(2).address)
                           Assert.Equal(0, f.m(&H4002))
                           Assert.False(f.musing(&H4002))
                       End Sub)
    End Sub

    <Fact>
    Public Sub GoShowsMemoryAsMnemonicsWithOperands()
        OnUi(Advanced, Sub()
                           Dim f As Form1 = OpenSimulator()
                           Dim program As Long() = {&H3E, 5, &H21, &H50, &H20, &HD3, 1, &H76}
                           For i As Integer = 0 To program.Length - 1
                               f.m(&H4000 + i) = program(i)
                           Next
                           f.TextBox487.Text = "4007"
                           f.Button4.PerformClick()
                           Dim list As Person() = Rows(f)
                           Assert.Equal({"MVI A 05", "LXI H 2050", "OUT 01", "HLT", ""}, list.Take(5).Select(Function(p) p.mnemonic).ToArray())
                           Assert.Equal({"3E,05", "21,50,20", "D3,01", "76", ""}, list.Take(5).Select(Function(p) p.mcode).ToArray())
                           Assert.Equal({"4000", "4002", "4005", "4007", "4008"}, list.Take(5).Select(Function(p) p.address).ToArray())
                       End Sub)
    End Sub
End Class
