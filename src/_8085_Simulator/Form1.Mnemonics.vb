Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns a two-character hex opcode string into its mnemonic text. Keys are two uppercase
    ''' digits with a leading zero, so the value ten must arrive as "0A". A bare "A" matches no test
    ''' and returns "NOP". Nothing and "" also match nothing and return "NOP", because VB compares
    ''' Nothing as an empty string.
    ''' </summary>
    Public Function mne(ByVal opcode As String) As String
        ' Every unlisted code keeps this default, so a caller cannot tell "00" from an unknown
        ' byte. The codes with no entry are 08, 10, 18, 28, 38, CB, D9, DD, ED and FD.
        Dim mnemonic As String = "NOP"
        ' Each test is a separate If rather than ElseIf, so every call checks all keys. No key
        ' appears twice, so at most one assignment runs and the order of the blocks does not
        ' matter. A duplicated key would let the later block win.
        If (opcode = "00") Then
            ' Setting "NOP" here changes nothing, because it equals the default. "00" and an
            ' unlisted code such as "08" take the same path and give the same text, so removing
            ' this block would leave the result for "00" unchanged.
            mnemonic = "NOP"
        End If
        ' Register-pair forms step by 10 hex through B, D, H, SP: LXI sits at 01, 11, 21 and 31.
        ' INX, DAD and DCX follow the same step.
        If (opcode = "01") Then
            ' The = test compares whole strings, so a key padded with a space, such as "01 ",
            ' matches no test. It falls through to the default NOP like any unknown byte, and so
            ' does a three-character string.
            mnemonic = "LXI B"
        End If
        If (opcode = "02") Then
            ' Only the B and D pairs have STAX and LDAX forms, at 02, 12, 0A and 1A. In the H and
            ' SP rows the same columns hold SHLD, STA, LHLD and LDA, which take a direct address
            ' in place of a pair.
            mnemonic = "STAX B"
        End If
        If (opcode = "03") Then
            ' INX at 03 + 10n and DCX at 0B + 10n follow the LXI pair order B, D, H, SP. For
            ' example 2B = 0B + 20 hex returns DCX H, and 33 = 03 + 30 hex returns INX SP.
            mnemonic = "INX B"
        End If
        If (opcode = "04") Then
            ' INR, DCR and MVI repeat every 8 codes through B, C, D, E, H, L, M, A. For example 2C
            ' = 04 + 5*8 hex selects L.
            mnemonic = "INR B"
        End If
        If (opcode = "05") Then
            ' DCR's column starts at 05, one above INR's at 04, so for any register the DCR code
            ' is the INR code plus one. INR M at 34 pairs with DCR M at 35, and INR A at 3C pairs
            ' with DCR A at 3D.
            mnemonic = "DCR B"
        End If
        If (opcode = "06") Then
            ' The returned text never includes operand bytes. "06" gives "MVI B" with no data
            ' value, and "C3" gives "JMP" with no address, so the caller must append any operand
            ' it wants shown.
            mnemonic = "MVI B"
        End If
        If (opcode = "07") Then
            ' The column at 07 + 8n holds eight one-byte accumulator and flag operations rather
            ' than register forms: RLC, RRC, RAL, RAR, DAA, CMA, STC, CMC. For example 2F = 07 +
            ' 8*5 returns CMA.
            mnemonic = "RLC"
        End If
        If (opcode = "09") Then
            ' DAD codes step like INX, at 09 + 10n, so 29 returns DAD H and 39 returns DAD SP.
            mnemonic = "DAD B"
        End If
        If (opcode = "0A") Then
            mnemonic = "LDAX B"
        End If
        If (opcode = "0B") Then
            mnemonic = "DCX B"
        End If
        If (opcode = "0C") Then
            mnemonic = "INR C"
        End If
        If (opcode = "0D") Then
            mnemonic = "DCR C"
        End If
        If (opcode = "0E") Then
            mnemonic = "MVI C"
        End If
        If (opcode = "0F") Then
            mnemonic = "RRC"
        End If
        If (opcode = "11") Then
            mnemonic = "LXI D"
        End If
        If (opcode = "12") Then
            mnemonic = "STAX D"
        End If
        If (opcode = "13") Then
            mnemonic = "INX D"
        End If
        If (opcode = "14") Then
            mnemonic = "INR D"
        End If
        If (opcode = "15") Then
            mnemonic = "DCR D"
        End If
        If (opcode = "16") Then
            mnemonic = "MVI D"
        End If
        If (opcode = "17") Then
            mnemonic = "RAL"
        End If
        If (opcode = "19") Then
            mnemonic = "DAD D"
        End If
        If (opcode = "1A") Then
            mnemonic = "LDAX D"
        End If
        If (opcode = "1B") Then
            mnemonic = "DCX D"
        End If
        If (opcode = "1C") Then
            mnemonic = "INR E"
        End If
        If (opcode = "1D") Then
            mnemonic = "DCR E"
        End If
        If (opcode = "1E") Then
            mnemonic = "MVI E"
        End If
        If (opcode = "1F") Then
            mnemonic = "RAR"
        End If
        If (opcode = "20") Then
            ' RIM at 20 and SIM at 30 take two of the 00 + 8n slots, and 00 itself is NOP. The
            ' other slots in that column, 08, 10, 18, 28 and 38, have no entry and return the
            ' default.
            mnemonic = "RIM"
        End If
        If (opcode = "21") Then
            mnemonic = "LXI H"
        End If
        If (opcode = "22") Then
            ' SHLD at 22 and LHLD at 2A stand where STAX and LDAX would be for the H pair. Their
            ' text names no address.
            mnemonic = "SHLD"
        End If
        If (opcode = "23") Then
            mnemonic = "INX H"
        End If
        If (opcode = "24") Then
            mnemonic = "INR H"
        End If
        If (opcode = "25") Then
            mnemonic = "DCR H"
        End If
        If (opcode = "26") Then
            mnemonic = "MVI H"
        End If
        If (opcode = "27") Then
            mnemonic = "DAA"
        End If
        If (opcode = "29") Then
            mnemonic = "DAD H"
        End If
        If (opcode = "2A") Then
            mnemonic = "LHLD"
        End If
        If (opcode = "2B") Then
            mnemonic = "DCX H"
        End If
        If (opcode = "2C") Then
            mnemonic = "INR L"
        End If
        If (opcode = "2D") Then
            mnemonic = "DCR L"
        End If
        If (opcode = "2E") Then
            mnemonic = "MVI L"
        End If
        If (opcode = "2F") Then
            mnemonic = "CMA"
        End If
        If (opcode = "30") Then
            mnemonic = "SIM"
        End If
        If (opcode = "31") Then
            ' The fourth pair in the LXI, INX, DAD and DCX columns is SP. PSW appears only in the
            ' POP and PUSH entries at F1 and F5, which hold the fourth-pair position in their own
            ' rows, so the name of that pair depends on the instruction family.
            mnemonic = "LXI SP"
        End If
        If (opcode = "32") Then
            mnemonic = "STA"
        End If
        If (opcode = "33") Then
            mnemonic = "INX SP"
        End If
        If (opcode = "34") Then
            mnemonic = "INR M"
        End If
        If (opcode = "35") Then
            mnemonic = "DCR M"
        End If
        If (opcode = "36") Then
            ' In MVI M at 36, M is the memory operand addressed through HL, the same M as in INR M
            ' and MOV A,M. The letter has a different meaning in RM, JM and CM further down.
            mnemonic = "MVI M"
        End If
        If (opcode = "37") Then
            mnemonic = "STC"
        End If
        If (opcode = "39") Then
            mnemonic = "DAD SP"
        End If
        If (opcode = "3A") Then
            ' Each load sits 8 codes above its store: 02 to 0A, 12 to 1A, 22 to 2A and 32 to 3A.
            ' So LDA at 3A mirrors STA at 32.
            mnemonic = "LDA"
        End If
        If (opcode = "3B") Then
            mnemonic = "DCX SP"
        End If
        If (opcode = "3C") Then
            mnemonic = "INR A"
        End If
        If (opcode = "3D") Then
            mnemonic = "DCR A"
        End If
        If (opcode = "3E") Then
            mnemonic = "MVI A"
        End If
        If (opcode = "3F") Then
            mnemonic = "CMC"
        End If
        ' The MOV block follows 40 + 8*destination + source in hex, numbering B=0, C=1, D=2, E=3,
        ' H=4, L=5, M=6, A=7. For example 4A = 40 + 8*1 + 2 gives MOV C,D.
        If (opcode = "40") Then
            mnemonic = "MOV B,B"
        End If
        If (opcode = "41") Then
            mnemonic = "MOV B,C"
        End If
        If (opcode = "42") Then
            mnemonic = "MOV B,D"
        End If
        If (opcode = "43") Then
            mnemonic = "MOV B,E"
        End If
        If (opcode = "44") Then
            mnemonic = "MOV B,H"
        End If
        If (opcode = "45") Then
            mnemonic = "MOV B,L"
        End If
        If (opcode = "46") Then
            ' MOV text names the destination first and the source second, with a comma and no
            ' space between them. So "46" gives "MOV B,M", not "MOV M,B".
            mnemonic = "MOV B,M"
        End If
        If (opcode = "47") Then
            mnemonic = "MOV B,A"
        End If
        If (opcode = "48") Then
            mnemonic = "MOV C,B"
        End If
        If (opcode = "49") Then
            mnemonic = "MOV C,C"
        End If
        If (opcode = "4A") Then
            mnemonic = "MOV C,D"
        End If
        If (opcode = "4B") Then
            mnemonic = "MOV C,E"
        End If
        If (opcode = "4C") Then
            mnemonic = "MOV C,H"
        End If
        If (opcode = "4D") Then
            mnemonic = "MOV C,L"
        End If
        If (opcode = "4E") Then
            mnemonic = "MOV C,M"
        End If
        If (opcode = "4F") Then
            mnemonic = "MOV C,A"
        End If
        If (opcode = "50") Then
            mnemonic = "MOV D,B"
        End If
        If (opcode = "51") Then
            mnemonic = "MOV D,C"
        End If
        If (opcode = "52") Then
            mnemonic = "MOV D,D"
        End If
        If (opcode = "53") Then
            mnemonic = "MOV D,E"
        End If
        If (opcode = "54") Then
            mnemonic = "MOV D,H"
        End If
        If (opcode = "55") Then
            mnemonic = "MOV D,L"
        End If
        If (opcode = "56") Then
            mnemonic = "MOV D,M"
        End If
        If (opcode = "57") Then
            mnemonic = "MOV D,A"
        End If
        If (opcode = "58") Then
            mnemonic = "MOV E,B"
        End If
        If (opcode = "59") Then
            mnemonic = "MOV E,C"
        End If
        If (opcode = "5A") Then
            mnemonic = "MOV E,D"
        End If
        If (opcode = "5B") Then
            mnemonic = "MOV E,E"
        End If
        If (opcode = "5C") Then
            mnemonic = "MOV E,H"
        End If
        If (opcode = "5D") Then
            mnemonic = "MOV E,L"
        End If
        If (opcode = "5E") Then
            mnemonic = "MOV E,M"
        End If
        If (opcode = "5F") Then
            mnemonic = "MOV E,A"
        End If
        If (opcode = "60") Then
            mnemonic = "MOV H,B"
        End If
        If (opcode = "61") Then
            mnemonic = "MOV H,C"
        End If
        If (opcode = "62") Then
            mnemonic = "MOV H,D"
        End If
        If (opcode = "63") Then
            mnemonic = "MOV H,E"
        End If
        If (opcode = "64") Then
            mnemonic = "MOV H,H"
        End If
        If (opcode = "65") Then
            mnemonic = "MOV H,L"
        End If
        If (opcode = "66") Then
            mnemonic = "MOV H,M"
        End If
        If (opcode = "67") Then
            mnemonic = "MOV H,A"
        End If
        If (opcode = "68") Then
            mnemonic = "MOV L,B"
        End If
        If (opcode = "69") Then
            mnemonic = "MOV L,C"
        End If
        If (opcode = "6A") Then
            mnemonic = "MOV L,D"
        End If
        If (opcode = "6B") Then
            mnemonic = "MOV L,E"
        End If
        If (opcode = "6C") Then
            mnemonic = "MOV L,H"
        End If
        If (opcode = "6D") Then
            mnemonic = "MOV L,L"
        End If
        If (opcode = "6E") Then
            mnemonic = "MOV L,M"
        End If
        If (opcode = "6F") Then
            mnemonic = "MOV L,A"
        End If
        If (opcode = "70") Then
            ' The row from 70 to 77 has M as destination. With 76 taken by HLT, it holds seven MOV
            ' entries instead of eight.
            mnemonic = "MOV M,B"
        End If
        If (opcode = "71") Then
            mnemonic = "MOV M,C"
        End If
        If (opcode = "72") Then
            mnemonic = "MOV M,D"
        End If
        If (opcode = "73") Then
            mnemonic = "MOV M,E"
        End If
        If (opcode = "74") Then
            mnemonic = "MOV M,H"
        End If
        If (opcode = "75") Then
            mnemonic = "MOV M,L"
        End If
        ' This is the slot the MOV pattern would give to MOV M,M (40 + 8*6 + 6 = 76 hex). It
        ' returns "HLT" instead, so "76" never yields a MOV.
        If (opcode = "76") Then
            mnemonic = "HLT"
        End If
        If (opcode = "77") Then
            mnemonic = "MOV M,A"
        End If
        If (opcode = "78") Then
            mnemonic = "MOV A,B"
        End If
        If (opcode = "79") Then
            mnemonic = "MOV A,C"
        End If
        If (opcode = "7A") Then
            mnemonic = "MOV A,D"
        End If
        If (opcode = "7B") Then
            mnemonic = "MOV A,E"
        End If
        If (opcode = "7C") Then
            mnemonic = "MOV A,H"
        End If
        If (opcode = "7D") Then
            mnemonic = "MOV A,L"
        End If
        If (opcode = "7E") Then
            mnemonic = "MOV A,M"
        End If
        If (opcode = "7F") Then
            mnemonic = "MOV A,A"
        End If
        ' From 80 to BF each operation takes 8 consecutive codes in the same B..A register order:
        ' ADD, ADC, SUB, SBB, ANA, XRA, ORA, CMP. For example 9A = 98 + 2 gives SBB D.
        If (opcode = "80") Then
            ' ALU entries put the register letter after a single space, in the same form as INR
            ' and DCR. The register is therefore the last character of the text in this block.
            mnemonic = "ADD B"
        End If
        If (opcode = "81") Then
            mnemonic = "ADD C"
        End If
        If (opcode = "82") Then
            mnemonic = "ADD D"
        End If
        If (opcode = "83") Then
            mnemonic = "ADD E"
        End If
        If (opcode = "84") Then
            mnemonic = "ADD H"
        End If
        If (opcode = "85") Then
            mnemonic = "ADD L"
        End If
        If (opcode = "86") Then
            ' The M form of each ALU operation sits at offset 6 in its row of eight: 86, 8E, 96,
            ' 9E, A6, AE, B6 and BE.
            mnemonic = "ADD M"
        End If
        If (opcode = "87") Then
            mnemonic = "ADD A"
        End If
        If (opcode = "88") Then
            mnemonic = "ADC B"
        End If
        If (opcode = "89") Then
            mnemonic = "ADC C"
        End If
        If (opcode = "8A") Then
            mnemonic = "ADC D"
        End If
        If (opcode = "8B") Then
            mnemonic = "ADC E"
        End If
        If (opcode = "8C") Then
            mnemonic = "ADC H"
        End If
        If (opcode = "8D") Then
            mnemonic = "ADC L"
        End If
        If (opcode = "8E") Then
            mnemonic = "ADC M"
        End If
        If (opcode = "8F") Then
            mnemonic = "ADC A"
        End If
        If (opcode = "90") Then
            mnemonic = "SUB B"
        End If
        If (opcode = "91") Then
            mnemonic = "SUB C"
        End If
        If (opcode = "92") Then
            mnemonic = "SUB D"
        End If
        If (opcode = "93") Then
            mnemonic = "SUB E"
        End If
        If (opcode = "94") Then
            mnemonic = "SUB H"
        End If
        If (opcode = "95") Then
            mnemonic = "SUB L"
        End If
        If (opcode = "96") Then
            mnemonic = "SUB M"
        End If
        If (opcode = "97") Then
            mnemonic = "SUB A"
        End If
        If (opcode = "98") Then
            mnemonic = "SBB B"
        End If
        If (opcode = "99") Then
            mnemonic = "SBB C"
        End If
        If (opcode = "9A") Then
            mnemonic = "SBB D"
        End If
        If (opcode = "9B") Then
            mnemonic = "SBB E"
        End If
        If (opcode = "9C") Then
            mnemonic = "SBB H"
        End If
        If (opcode = "9D") Then
            mnemonic = "SBB L"
        End If
        If (opcode = "9E") Then
            mnemonic = "SBB M"
        End If
        If (opcode = "9F") Then
            mnemonic = "SBB A"
        End If
        If (opcode = "A0") Then
            mnemonic = "ANA B"
        End If
        If (opcode = "A1") Then
            mnemonic = "ANA C"
        End If
        If (opcode = "A2") Then
            mnemonic = "ANA D"
        End If
        If (opcode = "A3") Then
            mnemonic = "ANA E"
        End If
        If (opcode = "A4") Then
            mnemonic = "ANA H"
        End If
        If (opcode = "A5") Then
            mnemonic = "ANA L"
        End If
        If (opcode = "A6") Then
            mnemonic = "ANA M"
        End If
        If (opcode = "A7") Then
            mnemonic = "ANA A"
        End If
        If (opcode = "A8") Then
            mnemonic = "XRA B"
        End If
        If (opcode = "A9") Then
            mnemonic = "XRA C"
        End If
        If (opcode = "AA") Then
            mnemonic = "XRA D"
        End If
        If (opcode = "AB") Then
            mnemonic = "XRA E"
        End If
        If (opcode = "AC") Then
            mnemonic = "XRA H"
        End If
        If (opcode = "AD") Then
            mnemonic = "XRA L"
        End If
        If (opcode = "AE") Then
            mnemonic = "XRA M"
        End If
        If (opcode = "AF") Then
            ' Offset 7 is A, so each operation's A form ends its row. For example 87 gives ADD A,
            ' AF gives XRA A and BF gives CMP A.
            mnemonic = "XRA A"
        End If
        If (opcode = "B0") Then
            mnemonic = "ORA B"
        End If
        If (opcode = "B1") Then
            mnemonic = "ORA C"
        End If
        If (opcode = "B2") Then
            mnemonic = "ORA D"
        End If
        If (opcode = "B3") Then
            mnemonic = "ORA E"
        End If
        If (opcode = "B4") Then
            mnemonic = "ORA H"
        End If
        If (opcode = "B5") Then
            mnemonic = "ORA L"
        End If
        If (opcode = "B6") Then
            mnemonic = "ORA M"
        End If
        If (opcode = "B7") Then
            mnemonic = "ORA A"
        End If
        If (opcode = "B8") Then
            mnemonic = "CMP B"
        End If
        If (opcode = "B9") Then
            mnemonic = "CMP C"
        End If
        If (opcode = "BA") Then
            mnemonic = "CMP D"
        End If
        If (opcode = "BB") Then
            mnemonic = "CMP E"
        End If
        If (opcode = "BC") Then
            mnemonic = "CMP H"
        End If
        If (opcode = "BD") Then
            mnemonic = "CMP L"
        End If
        If (opcode = "BE") Then
            mnemonic = "CMP M"
        End If
        If (opcode = "BF") Then
            mnemonic = "CMP A"
        End If
        ' From C0 the conditional forms repeat every 8 codes through NZ, Z, NC, C, PO, PE, P, M.
        ' Returns sit at C0 + 8n, jumps at C2 + 8n and calls at C4 + 8n. For example E2 = C2 + 8*4
        ' gives JPO.
        If (opcode = "C0") Then
            mnemonic = "RNZ"
        End If
        If (opcode = "C1") Then
            ' POP sits at C1 + 10n and PUSH at C5 + 10n, through B, D, H and PSW. For example E5 =
            ' C5 + 20 hex returns PUSH H, and F1 returns POP PSW.
            mnemonic = "POP B"
        End If
        If (opcode = "C2") Then
            mnemonic = "JNZ"
        End If
        If (opcode = "C3") Then
            ' JMP at C3, RET at C9 and CALL at CD are the unconditional forms. They lie outside
            ' the C0, C2 and C4 + 8n columns, between the NZ and Z conditional entries.
            mnemonic = "JMP"
        End If
        If (opcode = "C4") Then
            mnemonic = "CNZ"
        End If
        If (opcode = "C5") Then
            mnemonic = "PUSH B"
        End If
        If (opcode = "C6") Then
            ' The immediate ALU forms sit at C6 + 8n, in the same operation order as the 80 to BF
            ' block: ADI, ACI, SUI, SBI, ANI, XRI, ORI, CPI. For example EE = C6 + 8*5 returns
            ' XRI, which pairs with the XRA row starting at A8.
            mnemonic = "ADI"
        End If
        If (opcode = "C7") Then
            ' RST n sits at C7 + 8n, so DF = C7 + 8*3 returns RST 3.
            mnemonic = "RST 0"
        End If
        If (opcode = "C8") Then
            mnemonic = "RZ"
        End If
        If (opcode = "C9") Then
            mnemonic = "RET"
        End If
        If (opcode = "CA") Then
            mnemonic = "JZ"
        End If
        If (opcode = "CC") Then
            mnemonic = "CZ"
        End If
        If (opcode = "CD") Then
            mnemonic = "CALL"
        End If
        If (opcode = "CE") Then
            mnemonic = "ACI"
        End If
        If (opcode = "CF") Then
            mnemonic = "RST 1"
        End If
        If (opcode = "D0") Then
            mnemonic = "RNC"
        End If
        If (opcode = "D1") Then
            mnemonic = "POP D"
        End If
        If (opcode = "D2") Then
            mnemonic = "JNC"
        End If
        If (opcode = "D3") Then
            ' OUT at D3 and IN at DB return a bare word. The port number that belongs with them is
            ' not part of the text.
            mnemonic = "OUT"
        End If
        If (opcode = "D4") Then
            mnemonic = "CNC"
        End If
        If (opcode = "D5") Then
            mnemonic = "PUSH D"
        End If
        If (opcode = "D6") Then
            mnemonic = "SUI"
        End If
        If (opcode = "D7") Then
            mnemonic = "RST 2"
        End If
        If (opcode = "D8") Then
            ' RC at D8, JC at DA and the call text "CC" at DC together form the carry row.
            mnemonic = "RC"
        End If
        If (opcode = "DA") Then
            mnemonic = "JC"
        End If
        If (opcode = "DB") Then
            mnemonic = "IN"
        End If
        ' The text "CC" here is the call-on-carry mnemonic, returned for the key "DC". The key
        ' "CC" itself returns "CZ".
        If (opcode = "DC") Then
            mnemonic = "CC"
        End If
        If (opcode = "DE") Then
            mnemonic = "SBI"
        End If
        If (opcode = "DF") Then
            mnemonic = "RST 3"
        End If
        If (opcode = "E0") Then
            mnemonic = "RPO"
        End If
        If (opcode = "E1") Then
            mnemonic = "POP H"
        End If
        If (opcode = "E2") Then
            mnemonic = "JPO"
        End If
        If (opcode = "E3") Then
            ' The exchange and transfer entries fill columns 3 and 9 of the E and F rows: XTHL at
            ' E3, XCHG at EB, PCHL at E9 and SPHL at F9. Their texts have no operand for a caller
            ' to append.
            mnemonic = "XTHL"
        End If
        If (opcode = "E4") Then
            mnemonic = "CPO"
        End If
        If (opcode = "E5") Then
            mnemonic = "PUSH H"
        End If
        If (opcode = "E6") Then
            mnemonic = "ANI"
        End If
        If (opcode = "E7") Then
            mnemonic = "RST 4"
        End If
        If (opcode = "E8") Then
            mnemonic = "RPE"
        End If
        If (opcode = "E9") Then
            mnemonic = "PCHL"
        End If
        If (opcode = "EA") Then
            mnemonic = "JPE"
        End If
        If (opcode = "EB") Then
            mnemonic = "XCHG"
        End If
        If (opcode = "EC") Then
            mnemonic = "CPE"
        End If
        If (opcode = "EE") Then
            mnemonic = "XRI"
        End If
        If (opcode = "EF") Then
            mnemonic = "RST 5"
        End If
        If (opcode = "F0") Then
            ' P is the plus condition, so RP, JP and CP at F0, F2 and F4 form one group. RPO, JPO
            ' and CPO at E0, E2 and E4 use the separate PO condition, even though their text
            ' starts with the same letter.
            mnemonic = "RP"
        End If
        If (opcode = "F1") Then
            mnemonic = "POP PSW"
        End If
        If (opcode = "F2") Then
            mnemonic = "JP"
        End If
        If (opcode = "F3") Then
            ' DI at F3 and EI at FB share the column that holds OUT, IN, XTHL and XCHG. Like those
            ' entries, they return a bare word.
            mnemonic = "DI"
        End If
        If (opcode = "F4") Then
            ' "CP" is the call on the P condition at F4. It differs from "CPI" at FE and "CPE" at
            ' EC, so matching by prefix instead of whole text would confuse the three.
            mnemonic = "CP"
        End If
        If (opcode = "F5") Then
            mnemonic = "PUSH PSW"
        End If
        If (opcode = "F6") Then
            mnemonic = "ORI"
        End If
        If (opcode = "F7") Then
            mnemonic = "RST 6"
        End If
        If (opcode = "F8") Then
            ' In RM, JM and CM at F8, FA and FC, the final M is the minus condition. It is not the
            ' memory operand that M names in entries such as "MOV A,M" or "ADD M".
            mnemonic = "RM"
        End If
        If (opcode = "F9") Then
            mnemonic = "SPHL"
        End If
        If (opcode = "FA") Then
            mnemonic = "JM"
        End If
        If (opcode = "FB") Then
            mnemonic = "EI"
        End If
        If (opcode = "FC") Then
            mnemonic = "CM"
        End If
        If (opcode = "FE") Then
            mnemonic = "CPI"
        End If
        If (opcode = "FF") Then
            ' The digit in the RST text is n from C7 + 8n, not the code itself. So FF gives RST 7
            ' and EF = C7 + 8*5 gives RST 5.
            mnemonic = "RST 7"
        End If
        ' The result is never Nothing or empty. It is either one of the table's texts or the "NOP"
        ' default, and it is at most eight characters long, as in "PUSH PSW".
        Return mnemonic
    End Function
End Class
End Namespace
