Option Strict On
Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The byte reaches m only when focus leaves this box, because the handler runs on LostFocus.
    ''' Until then m keeps the old value. mstart1 is read at that moment, so the target is whatever
    ''' mstart1 holds when the edit is committed, not when the box was last filled. TextBox1 has
    ''' offset 0 and writes mstart1 itself.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        ' TOINT is the same parser the CPU code uses on the grid's hex opcodes and addresses, so
        ' "FF" gives 255 and is stored, while "100" gives 256 and fails. VB's And evaluates both
        ' comparisons, so TOINT runs twice in this test and once more in the store.
        If (TOINT(TextBox1.Text) > 0 And TOINT(TextBox1.Text) < 256) Then
            ' Under Option Strict On the index needs an explicit conversion, which CInt gives. A
            ' sum outside the Integer range makes CInt throw OverflowException rather than wrap.
            ' The byte goes straight into m, not through WRITEMEM, so unlike stores made by
            ' EXECUTEINST the address is not masked with &HFFFF.
            m(CInt(mstart1)) = TOINT(TextBox1.Text)
            ' Setting musing here matches what WRITEMEM does for executed stores, so a byte typed
            ' by hand and a byte stored by a running program are flagged the same way. The index
            ' is written out again rather than shared with the store above, so both lines must
            ' carry the same offset or one address is written and another is marked.
            musing(CInt(mstart1)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 1: with mstart1 at 2000h this box edits 2001h. EXECUTEINST fetches m(executing + 1)
    ''' as lo, so when an opcode is typed into TextBox1, the byte entered here is its first operand
    ''' byte.
    ''' </summary>
    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.LostFocus
        If (TOINT(TextBox2.Text) > 0 And TOINT(TextBox2.Text) < 256) Then
            m(CInt(mstart1 + 1)) = TOINT(TextBox2.Text)
            musing(CInt(mstart1 + 1)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 2 is the hi byte for an instruction that starts in TextBox1. EXECUTEINST builds adr
    ''' as hi * 256 + lo, so typing C3, 50 and 20 into TextBox1 to TextBox3 gives a jump to 2050h,
    ''' with the low byte entered first.
    ''' </summary>
    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        If (TOINT(TextBox3.Text) > 0 And TOINT(TextBox3.Text) < 256) Then
            m(CInt(mstart1 + 2)) = TOINT(TextBox3.Text)
            musing(CInt(mstart1 + 2)) = True
        End If
    End Sub

    ''' <summary>
    ''' After a three-byte instruction in the first three boxes, OPLENGTH moves executing on by 3,
    ''' so the next opcode fetched is the byte from this box, at offset 3.
    ''' </summary>
    Private Sub TextBox4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox4.LostFocus
        If (TOINT(TextBox4.Text) > 0 And TOINT(TextBox4.Text) < 256) Then
            m(CInt(mstart1 + 3)) = TOINT(TextBox4.Text)
            musing(CInt(mstart1 + 3)) = True
        End If
    End Sub

    Private Sub TextBox5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox5.LostFocus
        ' Only this box's own Text is read. The sender argument is not used, so the test and the
        ' store below must both name TextBox5 itself.
        If (TOINT(TextBox5.Text) > 0 And TOINT(TextBox5.Text) < 256) Then
            m(CInt(mstart1 + 4)) = TOINT(TextBox5.Text)
            musing(CInt(mstart1 + 4)) = True
        End If
    End Sub

    ''' <summary>
    ''' The Handles clause is what ties this box to offset 5. VB allows Handles only on a control
    ''' declared WithEvents in Form1.
    ''' </summary>
    Private Sub TextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox6.LostFocus
        If (TOINT(TextBox6.Text) > 0 And TOINT(TextBox6.Text) < 256) Then
            m(CInt(mstart1 + 5)) = TOINT(TextBox6.Text)
            musing(CInt(mstart1 + 5)) = True
        End If
    End Sub

    ''' <summary>
    ''' These handlers only copy a box's text into memory, never memory back into a box. A byte that
    ''' a running program later changes at this address is not shown here by this code.
    ''' </summary>
    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox7.LostFocus
        If (TOINT(TextBox7.Text) > 0 And TOINT(TextBox7.Text) < 256) Then
            m(CInt(mstart1 + 6)) = TOINT(TextBox7.Text)
            musing(CInt(mstart1 + 6)) = True
        End If
    End Sub

    Private Sub TextBox8_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox8.LostFocus
        If (TOINT(TextBox8.Text) > 0 And TOINT(TextBox8.Text) < 256) Then
            m(CInt(mstart1 + 7)) = TOINT(TextBox8.Text)
            musing(CInt(mstart1 + 7)) = True
        End If
    End Sub

    Private Sub TextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox9.LostFocus
        If (TOINT(TextBox9.Text) > 0 And TOINT(TextBox9.Text) < 256) Then
            ' This handler leaves MM unchanged. EXECUTEINST recomputes MM from m(H * 256 + L)
            ' after each instruction, so if HL points at this cell, MM picks up the new byte when
            ' the next instruction runs.
            m(CInt(mstart1 + 8)) = TOINT(TextBox9.Text)
            musing(CInt(mstart1 + 8)) = True
        End If
    End Sub

    ''' <summary>
    ''' Worked two-byte case: 3E in TextBox10 and 05 in TextBox11 form MVI A with 05h. SETREG(7, lo)
    ''' puts 05h in A. OPLENGTH gives 2 for 3E, so the next opcode is read from TextBox12's cell at
    ''' offset 11.
    ''' </summary>
    Private Sub TextBox10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox10.LostFocus
        If (TOINT(TextBox10.Text) > 0 And TOINT(TextBox10.Text) < 256) Then
            m(CInt(mstart1 + 9)) = TOINT(TextBox10.Text)
            musing(CInt(mstart1 + 9)) = True
        End If
    End Sub

    Private Sub TextBox11_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox11.LostFocus
        If (TOINT(TextBox11.Text) > 0 And TOINT(TextBox11.Text) < 256) Then
            m(CInt(mstart1 + 10)) = TOINT(TextBox11.Text)
            musing(CInt(mstart1 + 10)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 11 is 0Bh, so with mstart1 at 2000h the byte lands at 200Bh. Box numbers are decimal
    ''' while the grid shows addresses in hex; TextBox17, for example, is 2010h.
    ''' </summary>
    Private Sub TextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.LostFocus
        If (TOINT(TextBox12.Text) > 0 And TOINT(TextBox12.Text) < 256) Then
            m(CInt(mstart1 + 11)) = TOINT(TextBox12.Text)
            musing(CInt(mstart1 + 11)) = True
        End If
    End Sub

    Private Sub TextBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        If (TOINT(TextBox13.Text) > 0 And TOINT(TextBox13.Text) < 256) Then
            ' The disassembly rows in list1 are not rebuilt here. disassemble has to run again
            ' from m before the grid shows this byte as an opcode or an operand.
            m(CInt(mstart1 + 12)) = TOINT(TextBox13.Text)
            musing(CInt(mstart1 + 12)) = True
        End If
    End Sub

    ''' <summary>
    ''' Typing 76 here stores HLT. When EXECUTEINST reaches it, executing is set to 0, which ends
    ''' the loop in EXECUTEMODE.
    ''' </summary>
    Private Sub TextBox14_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox14.LostFocus
        If (TOINT(TextBox14.Text) > 0 And TOINT(TextBox14.Text) < 256) Then
            m(CInt(mstart1 + 13)) = TOINT(TextBox14.Text)
            musing(CInt(mstart1 + 13)) = True
        End If
    End Sub

    ''' <summary>
    ''' FF passes the range test, since it is 255, and decodes as RST 7. EXECUTEINST pushes the
    ''' address after it and sets executing to op And 38h, that is 38h.
    ''' </summary>
    Private Sub TextBox15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox15.LostFocus
        If (TOINT(TextBox15.Text) > 0 And TOINT(TextBox15.Text) < 256) Then
            m(CInt(mstart1 + 14)) = TOINT(TextBox15.Text)
            musing(CInt(mstart1 + 14)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 15 is 0Fh, the last of the first sixteen cells. TextBox17 at offset 16 (10h) starts
    ''' the next block of sixteen.
    ''' </summary>
    Private Sub TextBox16_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox16.LostFocus
        If (TOINT(TextBox16.Text) > 0 And TOINT(TextBox16.Text) < 256) Then
            m(CInt(mstart1 + 15)) = TOINT(TextBox16.Text)
            musing(CInt(mstart1 + 15)) = True
        End If
    End Sub

    Private Sub TextBox17_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox17.LostFocus
        If (TOINT(TextBox17.Text) > 0 And TOINT(TextBox17.Text) < 256) Then
            m(CInt(mstart1 + 16)) = TOINT(TextBox17.Text)
            musing(CInt(mstart1 + 16)) = True
        End If
    End Sub

    Private Sub TextBox18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox18.LostFocus
        ' A value that fails this test shows no message, unlike the grid's invalid-instruction
        ' MsgBox. The handler simply returns.
        If (TOINT(TextBox18.Text) > 0 And TOINT(TextBox18.Text) < 256) Then
            m(CInt(mstart1 + 17)) = TOINT(TextBox18.Text)
            musing(CInt(mstart1 + 17)) = True
        End If
    End Sub

    Private Sub TextBox19_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox19.LostFocus
        If (TOINT(TextBox19.Text) > 0 And TOINT(TextBox19.Text) < 256) Then
            m(CInt(mstart1 + 18)) = TOINT(TextBox19.Text)
            musing(CInt(mstart1 + 18)) = True
        End If
    End Sub

    ''' <summary>
    ''' Worked stack case: if SP held mstart1 + 21, a CALL or PUSH would write its high byte at
    ''' offset 20 (SP - 1) and its low byte at offset 19 (SP - 2). Those are the bytes stored from
    ''' TextBox21 and TextBox20.
    ''' </summary>
    Private Sub TextBox20_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox20.LostFocus
        If (TOINT(TextBox20.Text) > 0 And TOINT(TextBox20.Text) < 256) Then
            m(CInt(mstart1 + 19)) = TOINT(TextBox20.Text)
            musing(CInt(mstart1 + 19)) = True
        End If
    End Sub

    Private Sub TextBox21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox21.LostFocus
        If (TOINT(TextBox21.Text) > 0 And TOINT(TextBox21.Text) < 256) Then
            m(CInt(mstart1 + 20)) = TOINT(TextBox21.Text)
            musing(CInt(mstart1 + 20)) = True
        End If
    End Sub

    Private Sub TextBox22_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox22.LostFocus
        If (TOINT(TextBox22.Text) > 0 And TOINT(TextBox22.Text) < 256) Then
            m(CInt(mstart1 + 21)) = TOINT(TextBox22.Text)
            musing(CInt(mstart1 + 21)) = True
        End If
    End Sub

    ''' <summary>
    ''' Typing 3A, 60 and 20 into TextBox23 to TextBox25 gives LDA. When it runs, EXECUTEINST sets A
    ''' = m(adr) with adr = 20h * 256 + 60h, that is 2060h.
    ''' </summary>
    Private Sub TextBox23_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox23.LostFocus
        If (TOINT(TextBox23.Text) > 0 And TOINT(TextBox23.Text) < 256) Then
            m(CInt(mstart1 + 22)) = TOINT(TextBox23.Text)
            musing(CInt(mstart1 + 22)) = True
        End If
    End Sub

    Private Sub TextBox24_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox24.LostFocus
        If (TOINT(TextBox24.Text) > 0 And TOINT(TextBox24.Text) < 256) Then
            m(CInt(mstart1 + 23)) = TOINT(TextBox24.Text)
            musing(CInt(mstart1 + 23)) = True
        End If
    End Sub

    Private Sub TextBox25_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox25.LostFocus
        If (TOINT(TextBox25.Text) > 0 And TOINT(TextBox25.Text) < 256) Then
            m(CInt(mstart1 + 24)) = TOINT(TextBox25.Text)
            musing(CInt(mstart1 + 24)) = True
        End If
    End Sub

    ''' <summary>
    ''' The byte is not decoded or checked as an instruction. Any value from 1 to 255 is kept,
    ''' including the codes EXECUTEINST's Case Else passes over, which only advance executing by
    ''' their OPLENGTH.
    ''' </summary>
    Private Sub TextBox26_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox26.LostFocus
        If (TOINT(TextBox26.Text) > 0 And TOINT(TextBox26.Text) < 256) Then
            m(CInt(mstart1 + 25)) = TOINT(TextBox26.Text)
            musing(CInt(mstart1 + 25)) = True
        End If
    End Sub

    Private Sub TextBox27_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox27.LostFocus
        If (TOINT(TextBox27.Text) > 0 And TOINT(TextBox27.Text) < 256) Then
            ' The index is worked out from mstart1 on every call. If mstart1 changes between two
            ' edits of this box, the two entries land at different addresses and the first byte
            ' stays where it was.
            m(CInt(mstart1 + 26)) = TOINT(TextBox27.Text)
            musing(CInt(mstart1 + 26)) = True
        End If
    End Sub

    Private Sub TextBox28_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox28.LostFocus
        If (TOINT(TextBox28.Text) > 0 And TOINT(TextBox28.Text) < 256) Then
            m(CInt(mstart1 + 27)) = TOINT(TextBox28.Text)
            musing(CInt(mstart1 + 27)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 28 is 1Ch, so mstart1 at 2000h gives 201Ch.
    ''' </summary>
    Private Sub TextBox29_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.LostFocus
        If (TOINT(TextBox29.Text) > 0 And TOINT(TextBox29.Text) < 256) Then
            m(CInt(mstart1 + 28)) = TOINT(TextBox29.Text)
            musing(CInt(mstart1 + 28)) = True
        End If
    End Sub

    ''' <summary>
    ''' Entering 32 here, with 70 and 20 in the next two boxes, stores A at 2070h when the program
    ''' runs. WRITEMEM then marks musing for 2070h just as these handlers do for their cells.
    ''' </summary>
    Private Sub TextBox30_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox30.LostFocus
        If (TOINT(TextBox30.Text) > 0 And TOINT(TextBox30.Text) < 256) Then
            m(CInt(mstart1 + 29)) = TOINT(TextBox30.Text)
            musing(CInt(mstart1 + 29)) = True
        End If
    End Sub

    Private Sub TextBox31_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.LostFocus
        If (TOINT(TextBox31.Text) > 0 And TOINT(TextBox31.Text) < 256) Then
            m(CInt(mstart1 + 30)) = TOINT(TextBox31.Text)
            musing(CInt(mstart1 + 30)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 31 is 1Fh, the last of the first thirty-two cells. With mstart1 at 2000h this box
    ''' edits 201Fh.
    ''' </summary>
    Private Sub TextBox32_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox32.LostFocus
        If (TOINT(TextBox32.Text) > 0 And TOINT(TextBox32.Text) < 256) Then
            m(CInt(mstart1 + 31)) = TOINT(TextBox32.Text)
            musing(CInt(mstart1 + 31)) = True
        End If
    End Sub

    Private Sub TextBox33_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox33.LostFocus
        If (TOINT(TextBox33.Text) > 0 And TOINT(TextBox33.Text) < 256) Then
            m(CInt(mstart1 + 32)) = TOINT(TextBox33.Text)
            musing(CInt(mstart1 + 32)) = True
        End If
    End Sub

    Private Sub TextBox34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.LostFocus
        ' The bounds, greater than 0 and less than 256, are written out in each handler, and none
        ' of them calls a shared check. Changing the accepted range means editing every handler in
        ' the file.
        If (TOINT(TextBox34.Text) > 0 And TOINT(TextBox34.Text) < 256) Then
            m(CInt(mstart1 + 33)) = TOINT(TextBox34.Text)
            musing(CInt(mstart1 + 33)) = True
        End If
    End Sub

    Private Sub TextBox35_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox35.LostFocus
        If (TOINT(TextBox35.Text) > 0 And TOINT(TextBox35.Text) < 256) Then
            m(CInt(mstart1 + 34)) = TOINT(TextBox35.Text)
            musing(CInt(mstart1 + 34)) = True
        End If
    End Sub

    Private Sub TextBox36_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox36.LostFocus
        If (TOINT(TextBox36.Text) > 0 And TOINT(TextBox36.Text) < 256) Then
            m(CInt(mstart1 + 35)) = TOINT(TextBox36.Text)
            musing(CInt(mstart1 + 35)) = True
        End If
    End Sub

    Private Sub TextBox37_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.LostFocus
        If (TOINT(TextBox37.Text) > 0 And TOINT(TextBox37.Text) < 256) Then
            m(CInt(mstart1 + 36)) = TOINT(TextBox37.Text)
            musing(CInt(mstart1 + 36)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 37 is 25h, so mstart1 at 2000h gives 2025h.
    ''' </summary>
    Private Sub TextBox38_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox38.LostFocus
        If (TOINT(TextBox38.Text) > 0 And TOINT(TextBox38.Text) < 256) Then
            m(CInt(mstart1 + 37)) = TOINT(TextBox38.Text)
            musing(CInt(mstart1 + 37)) = True
        End If
    End Sub

    Private Sub TextBox39_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox39.LostFocus
        If (TOINT(TextBox39.Text) > 0 And TOINT(TextBox39.Text) < 256) Then
            m(CInt(mstart1 + 38)) = TOINT(TextBox39.Text)
            musing(CInt(mstart1 + 38)) = True
        End If
    End Sub

    ''' <summary>
    ''' Worked register case: 21, 50 and 20 in TextBox40 to TextBox42 set H to 20h and L to 50h
    ''' through SETPAIR(2, adr). A 7E in TextBox43 then copies m(2050h) into A through GETREG(6).
    ''' </summary>
    Private Sub TextBox40_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox40.LostFocus
        If (TOINT(TextBox40.Text) > 0 And TOINT(TextBox40.Text) < 256) Then
            m(CInt(mstart1 + 39)) = TOINT(TextBox40.Text)
            musing(CInt(mstart1 + 39)) = True
        End If
    End Sub

    Private Sub TextBox41_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox41.LostFocus
        If (TOINT(TextBox41.Text) > 0 And TOINT(TextBox41.Text) < 256) Then
            m(CInt(mstart1 + 40)) = TOINT(TextBox41.Text)
            musing(CInt(mstart1 + 40)) = True
        End If
    End Sub

    Private Sub TextBox42_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.LostFocus
        If (TOINT(TextBox42.Text) > 0 And TOINT(TextBox42.Text) < 256) Then
            m(CInt(mstart1 + 41)) = TOINT(TextBox42.Text)
            musing(CInt(mstart1 + 41)) = True
        End If
    End Sub

    Private Sub TextBox43_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox43.LostFocus
        If (TOINT(TextBox43.Text) > 0 And TOINT(TextBox43.Text) < 256) Then
            m(CInt(mstart1 + 42)) = TOINT(TextBox43.Text)
            musing(CInt(mstart1 + 42)) = True
        End If
    End Sub

    Private Sub TextBox44_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox44.LostFocus
        If (TOINT(TextBox44.Text) > 0 And TOINT(TextBox44.Text) < 256) Then
            m(CInt(mstart1 + 43)) = TOINT(TextBox44.Text)
            musing(CInt(mstart1 + 43)) = True
        End If
    End Sub

    Private Sub TextBox45_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox45.LostFocus
        If (TOINT(TextBox45.Text) > 0 And TOINT(TextBox45.Text) < 256) Then
            m(CInt(mstart1 + 44)) = TOINT(TextBox45.Text)
            musing(CInt(mstart1 + 44)) = True
        End If
    End Sub

    ''' <summary>
    ''' If INR M (34) runs with HL pointing at this cell, SETREG(6, ...) changes the byte through
    ''' WRITEMEM. The box keeps the text typed into it, because nothing here reads m back.
    ''' </summary>
    Private Sub TextBox46_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox46.LostFocus
        If (TOINT(TextBox46.Text) > 0 And TOINT(TextBox46.Text) < 256) Then
            m(CInt(mstart1 + 45)) = TOINT(TextBox46.Text)
            musing(CInt(mstart1 + 45)) = True
        End If
    End Sub

    Private Sub TextBox47_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox47.LostFocus
        If (TOINT(TextBox47.Text) > 0 And TOINT(TextBox47.Text) < 256) Then
            m(CInt(mstart1 + 46)) = TOINT(TextBox47.Text)
            musing(CInt(mstart1 + 46)) = True
        End If
    End Sub

    Private Sub TextBox48_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox48.LostFocus
        If (TOINT(TextBox48.Text) > 0 And TOINT(TextBox48.Text) < 256) Then
            m(CInt(mstart1 + 47)) = TOINT(TextBox48.Text)
            musing(CInt(mstart1 + 47)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 48 is 30h, so mstart1 at 2000h gives 2030h.
    ''' </summary>
    Private Sub TextBox49_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox49.LostFocus
        If (TOINT(TextBox49.Text) > 0 And TOINT(TextBox49.Text) < 256) Then
            m(CInt(mstart1 + 48)) = TOINT(TextBox49.Text)
            musing(CInt(mstart1 + 48)) = True
        End If
    End Sub

    Private Sub TextBox50_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox50.LostFocus
        If (TOINT(TextBox50.Text) > 0 And TOINT(TextBox50.Text) < 256) Then
            m(CInt(mstart1 + 49)) = TOINT(TextBox50.Text)
            musing(CInt(mstart1 + 49)) = True
        End If
    End Sub

    Private Sub TextBox51_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox51.LostFocus
        If (TOINT(TextBox51.Text) > 0 And TOINT(TextBox51.Text) < 256) Then
            m(CInt(mstart1 + 50)) = TOINT(TextBox51.Text)
            musing(CInt(mstart1 + 50)) = True
        End If
    End Sub

    Private Sub TextBox52_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox52.LostFocus
        If (TOINT(TextBox52.Text) > 0 And TOINT(TextBox52.Text) < 256) Then
            m(CInt(mstart1 + 51)) = TOINT(TextBox52.Text)
            musing(CInt(mstart1 + 51)) = True
        End If
    End Sub

    Private Sub TextBox53_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox53.LostFocus
        If (TOINT(TextBox53.Text) > 0 And TOINT(TextBox53.Text) < 256) Then
            m(CInt(mstart1 + 52)) = TOINT(TextBox53.Text)
            musing(CInt(mstart1 + 52)) = True
        End If
    End Sub

    Private Sub TextBox54_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox54.LostFocus
        If (TOINT(TextBox54.Text) > 0 And TOINT(TextBox54.Text) < 256) Then
            m(CInt(mstart1 + 53)) = TOINT(TextBox54.Text)
            musing(CInt(mstart1 + 53)) = True
        End If
    End Sub

    ''' <summary>
    ''' Typing CD, 80 and 20 into TextBox55 to TextBox57 calls 2080h. OPLENGTH has already moved
    ''' executing past the operand before PUSHWORD runs, so the return address pushed is offset 57,
    ''' TextBox58's cell.
    ''' </summary>
    Private Sub TextBox55_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox55.LostFocus
        If (TOINT(TextBox55.Text) > 0 And TOINT(TextBox55.Text) < 256) Then
            m(CInt(mstart1 + 54)) = TOINT(TextBox55.Text)
            musing(CInt(mstart1 + 54)) = True
        End If
    End Sub

    Private Sub TextBox56_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox56.LostFocus
        If (TOINT(TextBox56.Text) > 0 And TOINT(TextBox56.Text) < 256) Then
            m(CInt(mstart1 + 55)) = TOINT(TextBox56.Text)
            musing(CInt(mstart1 + 55)) = True
        End If
    End Sub

    Private Sub TextBox57_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox57.LostFocus
        If (TOINT(TextBox57.Text) > 0 And TOINT(TextBox57.Text) < 256) Then
            m(CInt(mstart1 + 56)) = TOINT(TextBox57.Text)
            musing(CInt(mstart1 + 56)) = True
        End If
    End Sub

    Private Sub TextBox58_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox58.LostFocus
        If (TOINT(TextBox58.Text) > 0 And TOINT(TextBox58.Text) < 256) Then
            m(CInt(mstart1 + 57)) = TOINT(TextBox58.Text)
            musing(CInt(mstart1 + 57)) = True
        End If
    End Sub

    Private Sub TextBox59_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox59.LostFocus
        If (TOINT(TextBox59.Text) > 0 And TOINT(TextBox59.Text) < 256) Then
            m(CInt(mstart1 + 58)) = TOINT(TextBox59.Text)
            musing(CInt(mstart1 + 58)) = True
        End If
    End Sub

    Private Sub TextBox60_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox60.LostFocus
        If (TOINT(TextBox60.Text) > 0 And TOINT(TextBox60.Text) < 256) Then
            m(CInt(mstart1 + 59)) = TOINT(TextBox60.Text)
            musing(CInt(mstart1 + 59)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 60 is 3Ch, so mstart1 at 2000h gives 203Ch.
    ''' </summary>
    Private Sub TextBox61_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox61.LostFocus
        If (TOINT(TextBox61.Text) > 0 And TOINT(TextBox61.Text) < 256) Then
            m(CInt(mstart1 + 60)) = TOINT(TextBox61.Text)
            musing(CInt(mstart1 + 60)) = True
        End If
    End Sub

    ''' <summary>
    ''' Each TextBoxN handler in this file writes to address mstart1 + (N - 1), so the offset is
    ''' always one less than the box number. Here TextBox62 goes to offset 61; with mstart1 at 8192
    ''' that is address 8253. Renaming, renumbering or copying a handler needs the text box and the
    ''' offset literal changed together, or two boxes end up sharing one address.
    ''' </summary>
    Private Sub TextBox62_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox62.LostFocus
        ' Only values 1 through 255 are stored. Zero, negatives and anything above 255 are
        ' ignored: the byte already at that address stays, and the box keeps showing the rejected
        ' text, so the grid and simulated memory can show different values until an accepted entry
        ' is made.
        If (TOINT(TextBox62.Text) > 0 And TOINT(TextBox62.Text) < 256) Then
            ' The text is converted again instead of reusing the tested value. The stored byte
            ' matches the range just checked only while TOINT returns the same result for the same
            ' text.
            m(CInt(mstart1 + 61)) = TOINT(TextBox62.Text)
            ' musing is set only when a value is accepted and is never cleared here. An address
            ' stays marked as in use even if a later entry in the same box is rejected.
            musing(CInt(mstart1 + 61)) = True
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the handler above, one address further on: TextBox63 writes offset 62.
    ''' </summary>
    Private Sub TextBox63_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox63.LostFocus
        ' The test runs on every LostFocus, not only after typing. Tabbing into a box that shows a
        ' valid byte and out again rewrites that byte and sets musing, even with no edit.
        If (TOINT(TextBox63.Text) > 0 And TOINT(TextBox63.Text) < 256) Then
            ' Nothing here refreshes the box from m, so its text can be older than memory. Leaving
            ' the box writes that text over whatever m holds, undoing any change a running program
            ' made at this address.
            m(CInt(mstart1 + 62)) = TOINT(TextBox63.Text)
            musing(CInt(mstart1 + 62)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 63 is 3Fh, the last of the first sixty-four cells. With mstart1 at 2000h this box
    ''' edits 203Fh.
    ''' </summary>
    Private Sub TextBox64_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox64.LostFocus
        If (TOINT(TextBox64.Text) > 0 And TOINT(TextBox64.Text) < 256) Then
            m(CInt(mstart1 + 63)) = TOINT(TextBox64.Text)
            musing(CInt(mstart1 + 63)) = True
        End If
    End Sub

    Private Sub TextBox65_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox65.LostFocus
        If (TOINT(TextBox65.Text) > 0 And TOINT(TextBox65.Text) < 256) Then
            m(CInt(mstart1 + 64)) = TOINT(TextBox65.Text)
            musing(CInt(mstart1 + 64)) = True
        End If
    End Sub

    Private Sub TextBox66_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox66.LostFocus
        If (TOINT(TextBox66.Text) > 0 And TOINT(TextBox66.Text) < 256) Then
            m(CInt(mstart1 + 65)) = TOINT(TextBox66.Text)
            musing(CInt(mstart1 + 65)) = True
        End If
    End Sub

    Private Sub TextBox67_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox67.LostFocus
        If (TOINT(TextBox67.Text) > 0 And TOINT(TextBox67.Text) < 256) Then
            m(CInt(mstart1 + 66)) = TOINT(TextBox67.Text)
            musing(CInt(mstart1 + 66)) = True
        End If
    End Sub

    Private Sub TextBox68_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox68.LostFocus
        If (TOINT(TextBox68.Text) > 0 And TOINT(TextBox68.Text) < 256) Then
            m(CInt(mstart1 + 67)) = TOINT(TextBox68.Text)
            musing(CInt(mstart1 + 67)) = True
        End If
    End Sub

    Private Sub TextBox69_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox69.LostFocus
        If (TOINT(TextBox69.Text) > 0 And TOINT(TextBox69.Text) < 256) Then
            m(CInt(mstart1 + 68)) = TOINT(TextBox69.Text)
            musing(CInt(mstart1 + 68)) = True
        End If
    End Sub

    Private Sub TextBox70_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox70.LostFocus
        If (TOINT(TextBox70.Text) > 0 And TOINT(TextBox70.Text) < 256) Then
            m(CInt(mstart1 + 69)) = TOINT(TextBox70.Text)
            musing(CInt(mstart1 + 69)) = True
        End If
    End Sub

    Private Sub TextBox71_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox71.LostFocus
        If (TOINT(TextBox71.Text) > 0 And TOINT(TextBox71.Text) < 256) Then
            m(CInt(mstart1 + 70)) = TOINT(TextBox71.Text)
            musing(CInt(mstart1 + 70)) = True
        End If
    End Sub

    ''' <summary>
    ''' Worked branch case: C2, 10 and 20 typed from this box on give JNZ 2010h. CONDITION(0) is Not
    ''' FZ, so the jump is taken only when FZ is False. Otherwise executing stays at offset 74,
    ''' TextBox75's cell.
    ''' </summary>
    Private Sub TextBox72_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox72.LostFocus
        If (TOINT(TextBox72.Text) > 0 And TOINT(TextBox72.Text) < 256) Then
            m(CInt(mstart1 + 71)) = TOINT(TextBox72.Text)
            musing(CInt(mstart1 + 71)) = True
        End If
    End Sub

    Private Sub TextBox73_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox73.LostFocus
        If (TOINT(TextBox73.Text) > 0 And TOINT(TextBox73.Text) < 256) Then
            m(CInt(mstart1 + 72)) = TOINT(TextBox73.Text)
            musing(CInt(mstart1 + 72)) = True
        End If
    End Sub

    Private Sub TextBox74_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox74.LostFocus
        If (TOINT(TextBox74.Text) > 0 And TOINT(TextBox74.Text) < 256) Then
            m(CInt(mstart1 + 73)) = TOINT(TextBox74.Text)
            musing(CInt(mstart1 + 73)) = True
        End If
    End Sub

    Private Sub TextBox75_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox75.LostFocus
        If (TOINT(TextBox75.Text) > 0 And TOINT(TextBox75.Text) < 256) Then
            m(CInt(mstart1 + 74)) = TOINT(TextBox75.Text)
            musing(CInt(mstart1 + 74)) = True
        End If
    End Sub

    Private Sub TextBox76_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox76.LostFocus
        If (TOINT(TextBox76.Text) > 0 And TOINT(TextBox76.Text) < 256) Then
            m(CInt(mstart1 + 75)) = TOINT(TextBox76.Text)
            musing(CInt(mstart1 + 75)) = True
        End If
    End Sub

    Private Sub TextBox77_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox77.LostFocus
        If (TOINT(TextBox77.Text) > 0 And TOINT(TextBox77.Text) < 256) Then
            m(CInt(mstart1 + 76)) = TOINT(TextBox77.Text)
            musing(CInt(mstart1 + 76)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 77 is 4Dh, so mstart1 at 2000h gives 204Dh.
    ''' </summary>
    Private Sub TextBox78_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox78.LostFocus
        If (TOINT(TextBox78.Text) > 0 And TOINT(TextBox78.Text) < 256) Then
            m(CInt(mstart1 + 77)) = TOINT(TextBox78.Text)
            musing(CInt(mstart1 + 77)) = True
        End If
    End Sub

    Private Sub TextBox79_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox79.LostFocus
        If (TOINT(TextBox79.Text) > 0 And TOINT(TextBox79.Text) < 256) Then
            m(CInt(mstart1 + 78)) = TOINT(TextBox79.Text)
            musing(CInt(mstart1 + 78)) = True
        End If
    End Sub

    Private Sub TextBox80_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox80.LostFocus
        If (TOINT(TextBox80.Text) > 0 And TOINT(TextBox80.Text) < 256) Then
            m(CInt(mstart1 + 79)) = TOINT(TextBox80.Text)
            musing(CInt(mstart1 + 79)) = True
        End If
    End Sub

    Private Sub TextBox81_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox81.LostFocus
        If (TOINT(TextBox81.Text) > 0 And TOINT(TextBox81.Text) < 256) Then
            m(CInt(mstart1 + 80)) = TOINT(TextBox81.Text)
            musing(CInt(mstart1 + 80)) = True
        End If
    End Sub

    Private Sub TextBox82_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox82.LostFocus
        If (TOINT(TextBox82.Text) > 0 And TOINT(TextBox82.Text) < 256) Then
            m(CInt(mstart1 + 81)) = TOINT(TextBox82.Text)
            musing(CInt(mstart1 + 81)) = True
        End If
    End Sub

    Private Sub TextBox83_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox83.LostFocus
        If (TOINT(TextBox83.Text) > 0 And TOINT(TextBox83.Text) < 256) Then
            m(CInt(mstart1 + 82)) = TOINT(TextBox83.Text)
            musing(CInt(mstart1 + 82)) = True
        End If
    End Sub

    ''' <summary>
    ''' 05 here is DCR B, a one-byte instruction, so the next opcode comes from TextBox85's cell.
    ''' EXECUTEINST adds FFh to B and sets Z, S and P through SETZSP.
    ''' </summary>
    Private Sub TextBox84_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox84.LostFocus
        If (TOINT(TextBox84.Text) > 0 And TOINT(TextBox84.Text) < 256) Then
            m(CInt(mstart1 + 83)) = TOINT(TextBox84.Text)
            musing(CInt(mstart1 + 83)) = True
        End If
    End Sub

    Private Sub TextBox85_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox85.LostFocus
        If (TOINT(TextBox85.Text) > 0 And TOINT(TextBox85.Text) < 256) Then
            m(CInt(mstart1 + 84)) = TOINT(TextBox85.Text)
            musing(CInt(mstart1 + 84)) = True
        End If
    End Sub

    Private Sub TextBox86_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox86.LostFocus
        If (TOINT(TextBox86.Text) > 0 And TOINT(TextBox86.Text) < 256) Then
            m(CInt(mstart1 + 85)) = TOINT(TextBox86.Text)
            musing(CInt(mstart1 + 85)) = True
        End If
    End Sub

    Private Sub TextBox87_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox87.LostFocus
        If (TOINT(TextBox87.Text) > 0 And TOINT(TextBox87.Text) < 256) Then
            m(CInt(mstart1 + 86)) = TOINT(TextBox87.Text)
            musing(CInt(mstart1 + 86)) = True
        End If
    End Sub

    Private Sub TextBox88_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox88.LostFocus
        If (TOINT(TextBox88.Text) > 0 And TOINT(TextBox88.Text) < 256) Then
            m(CInt(mstart1 + 87)) = TOINT(TextBox88.Text)
            musing(CInt(mstart1 + 87)) = True
        End If
    End Sub

    Private Sub TextBox89_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox89.LostFocus
        If (TOINT(TextBox89.Text) > 0 And TOINT(TextBox89.Text) < 256) Then
            m(CInt(mstart1 + 88)) = TOINT(TextBox89.Text)
            musing(CInt(mstart1 + 88)) = True
        End If
    End Sub

    Private Sub TextBox90_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox90.LostFocus
        If (TOINT(TextBox90.Text) > 0 And TOINT(TextBox90.Text) < 256) Then
            m(CInt(mstart1 + 89)) = TOINT(TextBox90.Text)
            musing(CInt(mstart1 + 89)) = True
        End If
    End Sub

    Private Sub TextBox91_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox91.LostFocus
        If (TOINT(TextBox91.Text) > 0 And TOINT(TextBox91.Text) < 256) Then
            m(CInt(mstart1 + 90)) = TOINT(TextBox91.Text)
            musing(CInt(mstart1 + 90)) = True
        End If
    End Sub

    ''' <summary>
    ''' The offset rule still holds: TextBox92 writes offset 91.
    ''' </summary>
    Private Sub TextBox92_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox92.LostFocus
        ' Offset 91 is 5Bh, so mstart1 at 2000h makes this 205Bh.
        If (TOINT(TextBox92.Text) > 0 And TOINT(TextBox92.Text) < 256) Then
            ' CInt wraps the whole sum, so mstart1 plus 91 is formed first in mstart1's own type
            ' and only then turned into the Integer index.
            m(CInt(mstart1 + 91)) = TOINT(TextBox92.Text)
            musing(CInt(mstart1 + 91)) = True
        End If
    End Sub

    Private Sub TextBox93_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox93.LostFocus
        If (TOINT(TextBox93.Text) > 0 And TOINT(TextBox93.Text) < 256) Then
            m(CInt(mstart1 + 92)) = TOINT(TextBox93.Text)
            musing(CInt(mstart1 + 92)) = True
        End If
    End Sub

    Private Sub TextBox94_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox94.LostFocus
        If (TOINT(TextBox94.Text) > 0 And TOINT(TextBox94.Text) < 256) Then
            m(CInt(mstart1 + 93)) = TOINT(TextBox94.Text)
            musing(CInt(mstart1 + 93)) = True
        End If
    End Sub

    Private Sub TextBox95_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox95.LostFocus
        If (TOINT(TextBox95.Text) > 0 And TOINT(TextBox95.Text) < 256) Then
            m(CInt(mstart1 + 94)) = TOINT(TextBox95.Text)
            musing(CInt(mstart1 + 94)) = True
        End If
    End Sub

    Private Sub TextBox96_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox96.LostFocus
        If (TOINT(TextBox96.Text) > 0 And TOINT(TextBox96.Text) < 256) Then
            m(CInt(mstart1 + 95)) = TOINT(TextBox96.Text)
            musing(CInt(mstart1 + 95)) = True
        End If
    End Sub

    Private Sub TextBox97_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox97.LostFocus
        If (TOINT(TextBox97.Text) > 0 And TOINT(TextBox97.Text) < 256) Then
            m(CInt(mstart1 + 96)) = TOINT(TextBox97.Text)
            musing(CInt(mstart1 + 96)) = True
        End If
    End Sub

    Private Sub TextBox98_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox98.LostFocus
        If (TOINT(TextBox98.Text) > 0 And TOINT(TextBox98.Text) < 256) Then
            m(CInt(mstart1 + 97)) = TOINT(TextBox98.Text)
            musing(CInt(mstart1 + 97)) = True
        End If
    End Sub

    Private Sub TextBox99_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox99.LostFocus
        If (TOINT(TextBox99.Text) > 0 And TOINT(TextBox99.Text) < 256) Then
            m(CInt(mstart1 + 98)) = TOINT(TextBox99.Text)
            musing(CInt(mstart1 + 98)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 99 is 63h, so TextBox100 is at 2063h when mstart1 is 2000h. From TextBox11 (offset
    ''' 0Ah) onward, the decimal box number and the hex address no longer look alike.
    ''' </summary>
    Private Sub TextBox100_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox100.LostFocus
        If (TOINT(TextBox100.Text) > 0 And TOINT(TextBox100.Text) < 256) Then
            m(CInt(mstart1 + 99)) = TOINT(TextBox100.Text)
            musing(CInt(mstart1 + 99)) = True
        End If
    End Sub

    Private Sub TextBox101_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox101.LostFocus
        If (TOINT(TextBox101.Text) > 0 And TOINT(TextBox101.Text) < 256) Then
            m(CInt(mstart1 + 100)) = TOINT(TextBox101.Text)
            musing(CInt(mstart1 + 100)) = True
        End If
    End Sub

    Private Sub TextBox102_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox102.LostFocus
        If (TOINT(TextBox102.Text) > 0 And TOINT(TextBox102.Text) < 256) Then
            m(CInt(mstart1 + 101)) = TOINT(TextBox102.Text)
            musing(CInt(mstart1 + 101)) = True
        End If
    End Sub

    Private Sub TextBox103_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox103.LostFocus
        If (TOINT(TextBox103.Text) > 0 And TOINT(TextBox103.Text) < 256) Then
            m(CInt(mstart1 + 102)) = TOINT(TextBox103.Text)
            musing(CInt(mstart1 + 102)) = True
        End If
    End Sub

    Private Sub TextBox104_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox104.LostFocus
        If (TOINT(TextBox104.Text) > 0 And TOINT(TextBox104.Text) < 256) Then
            m(CInt(mstart1 + 103)) = TOINT(TextBox104.Text)
            musing(CInt(mstart1 + 103)) = True
        End If
    End Sub

    Private Sub TextBox105_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox105.LostFocus
        If (TOINT(TextBox105.Text) > 0 And TOINT(TextBox105.Text) < 256) Then
            m(CInt(mstart1 + 104)) = TOINT(TextBox105.Text)
            musing(CInt(mstart1 + 104)) = True
        End If
    End Sub

    Private Sub TextBox106_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox106.LostFocus
        If (TOINT(TextBox106.Text) > 0 And TOINT(TextBox106.Text) < 256) Then
            m(CInt(mstart1 + 105)) = TOINT(TextBox106.Text)
            musing(CInt(mstart1 + 105)) = True
        End If
    End Sub

    Private Sub TextBox107_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox107.LostFocus
        If (TOINT(TextBox107.Text) > 0 And TOINT(TextBox107.Text) < 256) Then
            m(CInt(mstart1 + 106)) = TOINT(TextBox107.Text)
            musing(CInt(mstart1 + 106)) = True
        End If
    End Sub

    Private Sub TextBox108_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox108.LostFocus
        If (TOINT(TextBox108.Text) > 0 And TOINT(TextBox108.Text) < 256) Then
            m(CInt(mstart1 + 107)) = TOINT(TextBox108.Text)
            musing(CInt(mstart1 + 107)) = True
        End If
    End Sub

    Private Sub TextBox109_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox109.LostFocus
        If (TOINT(TextBox109.Text) > 0 And TOINT(TextBox109.Text) < 256) Then
            m(CInt(mstart1 + 108)) = TOINT(TextBox109.Text)
            musing(CInt(mstart1 + 108)) = True
        End If
    End Sub

    Private Sub TextBox110_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox110.LostFocus
        If (TOINT(TextBox110.Text) > 0 And TOINT(TextBox110.Text) < 256) Then
            m(CInt(mstart1 + 109)) = TOINT(TextBox110.Text)
            musing(CInt(mstart1 + 109)) = True
        End If
    End Sub

    Private Sub TextBox111_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox111.LostFocus
        If (TOINT(TextBox111.Text) > 0 And TOINT(TextBox111.Text) < 256) Then
            m(CInt(mstart1 + 110)) = TOINT(TextBox111.Text)
            musing(CInt(mstart1 + 110)) = True
        End If
    End Sub

    ''' <summary>
    ''' E9 here is PCHL, which sets executing to H * 256 + L. Control then goes to whatever address
    ''' HL holds, which may be one of these cells.
    ''' </summary>
    Private Sub TextBox112_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox112.LostFocus
        If (TOINT(TextBox112.Text) > 0 And TOINT(TextBox112.Text) < 256) Then
            m(CInt(mstart1 + 111)) = TOINT(TextBox112.Text)
            musing(CInt(mstart1 + 111)) = True
        End If
    End Sub

    Private Sub TextBox113_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox113.LostFocus
        If (TOINT(TextBox113.Text) > 0 And TOINT(TextBox113.Text) < 256) Then
            m(CInt(mstart1 + 112)) = TOINT(TextBox113.Text)
            musing(CInt(mstart1 + 112)) = True
        End If
    End Sub

    Private Sub TextBox114_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox114.LostFocus
        If (TOINT(TextBox114.Text) > 0 And TOINT(TextBox114.Text) < 256) Then
            m(CInt(mstart1 + 113)) = TOINT(TextBox114.Text)
            musing(CInt(mstart1 + 113)) = True
        End If
    End Sub

    Private Sub TextBox115_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox115.LostFocus
        If (TOINT(TextBox115.Text) > 0 And TOINT(TextBox115.Text) < 256) Then
            m(CInt(mstart1 + 114)) = TOINT(TextBox115.Text)
            musing(CInt(mstart1 + 114)) = True
        End If
    End Sub

    Private Sub TextBox116_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox116.LostFocus
        If (TOINT(TextBox116.Text) > 0 And TOINT(TextBox116.Text) < 256) Then
            m(CInt(mstart1 + 115)) = TOINT(TextBox116.Text)
            musing(CInt(mstart1 + 115)) = True
        End If
    End Sub

    Private Sub TextBox117_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox117.LostFocus
        If (TOINT(TextBox117.Text) > 0 And TOINT(TextBox117.Text) < 256) Then
            m(CInt(mstart1 + 116)) = TOINT(TextBox117.Text)
            musing(CInt(mstart1 + 116)) = True
        End If
    End Sub

    Private Sub TextBox118_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox118.LostFocus
        If (TOINT(TextBox118.Text) > 0 And TOINT(TextBox118.Text) < 256) Then
            m(CInt(mstart1 + 117)) = TOINT(TextBox118.Text)
            musing(CInt(mstart1 + 117)) = True
        End If
    End Sub

    Private Sub TextBox119_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox119.LostFocus
        If (TOINT(TextBox119.Text) > 0 And TOINT(TextBox119.Text) < 256) Then
            m(CInt(mstart1 + 118)) = TOINT(TextBox119.Text)
            musing(CInt(mstart1 + 118)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 119 is 77h, so mstart1 at 2000h gives 2077h.
    ''' </summary>
    Private Sub TextBox120_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox120.LostFocus
        If (TOINT(TextBox120.Text) > 0 And TOINT(TextBox120.Text) < 256) Then
            m(CInt(mstart1 + 119)) = TOINT(TextBox120.Text)
            musing(CInt(mstart1 + 119)) = True
        End If
    End Sub

    Private Sub TextBox121_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox121.LostFocus
        If (TOINT(TextBox121.Text) > 0 And TOINT(TextBox121.Text) < 256) Then
            m(CInt(mstart1 + 120)) = TOINT(TextBox121.Text)
            musing(CInt(mstart1 + 120)) = True
        End If
    End Sub

    Private Sub TextBox122_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox122.LostFocus
        If (TOINT(TextBox122.Text) > 0 And TOINT(TextBox122.Text) < 256) Then
            m(CInt(mstart1 + 121)) = TOINT(TextBox122.Text)
            musing(CInt(mstart1 + 121)) = True
        End If
    End Sub

    Private Sub TextBox123_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox123.LostFocus
        If (TOINT(TextBox123.Text) > 0 And TOINT(TextBox123.Text) < 256) Then
            m(CInt(mstart1 + 122)) = TOINT(TextBox123.Text)
            musing(CInt(mstart1 + 122)) = True
        End If
    End Sub

    Private Sub TextBox124_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox124.LostFocus
        If (TOINT(TextBox124.Text) > 0 And TOINT(TextBox124.Text) < 256) Then
            m(CInt(mstart1 + 123)) = TOINT(TextBox124.Text)
            musing(CInt(mstart1 + 123)) = True
        End If
    End Sub

    Private Sub TextBox125_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox125.LostFocus
        If (TOINT(TextBox125.Text) > 0 And TOINT(TextBox125.Text) < 256) Then
            m(CInt(mstart1 + 124)) = TOINT(TextBox125.Text)
            musing(CInt(mstart1 + 124)) = True
        End If
    End Sub

    Private Sub TextBox126_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox126.LostFocus
        If (TOINT(TextBox126.Text) > 0 And TOINT(TextBox126.Text) < 256) Then
            m(CInt(mstart1 + 125)) = TOINT(TextBox126.Text)
            musing(CInt(mstart1 + 125)) = True
        End If
    End Sub

    Private Sub TextBox127_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox127.LostFocus
        If (TOINT(TextBox127.Text) > 0 And TOINT(TextBox127.Text) < 256) Then
            m(CInt(mstart1 + 126)) = TOINT(TextBox127.Text)
            musing(CInt(mstart1 + 126)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 127 is 7Fh. TextBox129 at offset 128 (80h) starts the upper half of a 256-byte page
    ''' when mstart1 is a multiple of 100h.
    ''' </summary>
    Private Sub TextBox128_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox128.LostFocus
        If (TOINT(TextBox128.Text) > 0 And TOINT(TextBox128.Text) < 256) Then
            m(CInt(mstart1 + 127)) = TOINT(TextBox128.Text)
            musing(CInt(mstart1 + 127)) = True
        End If
    End Sub

    Private Sub TextBox129_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox129.LostFocus
        If (TOINT(TextBox129.Text) > 0 And TOINT(TextBox129.Text) < 256) Then
            m(CInt(mstart1 + 128)) = TOINT(TextBox129.Text)
            musing(CInt(mstart1 + 128)) = True
        End If
    End Sub

    Private Sub TextBox130_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox130.LostFocus
        If (TOINT(TextBox130.Text) > 0 And TOINT(TextBox130.Text) < 256) Then
            m(CInt(mstart1 + 129)) = TOINT(TextBox130.Text)
            musing(CInt(mstart1 + 129)) = True
        End If
    End Sub

    Private Sub TextBox131_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox131.LostFocus
        If (TOINT(TextBox131.Text) > 0 And TOINT(TextBox131.Text) < 256) Then
            m(CInt(mstart1 + 130)) = TOINT(TextBox131.Text)
            musing(CInt(mstart1 + 130)) = True
        End If
    End Sub

    Private Sub TextBox132_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox132.LostFocus
        If (TOINT(TextBox132.Text) > 0 And TOINT(TextBox132.Text) < 256) Then
            m(CInt(mstart1 + 131)) = TOINT(TextBox132.Text)
            musing(CInt(mstart1 + 131)) = True
        End If
    End Sub

    Private Sub TextBox133_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox133.LostFocus
        If (TOINT(TextBox133.Text) > 0 And TOINT(TextBox133.Text) < 256) Then
            m(CInt(mstart1 + 132)) = TOINT(TextBox133.Text)
            musing(CInt(mstart1 + 132)) = True
        End If
    End Sub

    Private Sub TextBox134_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox134.LostFocus
        If (TOINT(TextBox134.Text) > 0 And TOINT(TextBox134.Text) < 256) Then
            m(CInt(mstart1 + 133)) = TOINT(TextBox134.Text)
            musing(CInt(mstart1 + 133)) = True
        End If
    End Sub

    ''' <summary>
    ''' EB is XCHG, which swaps D with H and E with L. It has no operand, so the next opcode is the
    ''' byte of the following box.
    ''' </summary>
    Private Sub TextBox135_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox135.LostFocus
        If (TOINT(TextBox135.Text) > 0 And TOINT(TextBox135.Text) < 256) Then
            m(CInt(mstart1 + 134)) = TOINT(TextBox135.Text)
            musing(CInt(mstart1 + 134)) = True
        End If
    End Sub

    Private Sub TextBox136_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox136.LostFocus
        If (TOINT(TextBox136.Text) > 0 And TOINT(TextBox136.Text) < 256) Then
            m(CInt(mstart1 + 135)) = TOINT(TextBox136.Text)
            musing(CInt(mstart1 + 135)) = True
        End If
    End Sub

    Private Sub TextBox137_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox137.LostFocus
        If (TOINT(TextBox137.Text) > 0 And TOINT(TextBox137.Text) < 256) Then
            m(CInt(mstart1 + 136)) = TOINT(TextBox137.Text)
            musing(CInt(mstart1 + 136)) = True
        End If
    End Sub

    Private Sub TextBox138_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox138.LostFocus
        If (TOINT(TextBox138.Text) > 0 And TOINT(TextBox138.Text) < 256) Then
            m(CInt(mstart1 + 137)) = TOINT(TextBox138.Text)
            musing(CInt(mstart1 + 137)) = True
        End If
    End Sub

    Private Sub TextBox139_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox139.LostFocus
        If (TOINT(TextBox139.Text) > 0 And TOINT(TextBox139.Text) < 256) Then
            m(CInt(mstart1 + 138)) = TOINT(TextBox139.Text)
            musing(CInt(mstart1 + 138)) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox140 through TextBox155 cover offsets 139 to 154.
    ''' </summary>
    Private Sub TextBox140_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox140.LostFocus
        ' Offset 139 is 8Bh, so mstart1 at 2000h gives 208Bh.
        If (TOINT(TextBox140.Text) > 0 And TOINT(TextBox140.Text) < 256) Then
            m(CInt(mstart1 + 139)) = TOINT(TextBox140.Text)
            musing(CInt(mstart1 + 139)) = True
        End If
    End Sub

    Private Sub TextBox141_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox141.LostFocus
        If (TOINT(TextBox141.Text) > 0 And TOINT(TextBox141.Text) < 256) Then
            m(CInt(mstart1 + 140)) = TOINT(TextBox141.Text)
            musing(CInt(mstart1 + 140)) = True
        End If
    End Sub

    Private Sub TextBox142_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox142.LostFocus
        If (TOINT(TextBox142.Text) > 0 And TOINT(TextBox142.Text) < 256) Then
            m(CInt(mstart1 + 141)) = TOINT(TextBox142.Text)
            musing(CInt(mstart1 + 141)) = True
        End If
    End Sub

    Private Sub TextBox143_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox143.LostFocus
        If (TOINT(TextBox143.Text) > 0 And TOINT(TextBox143.Text) < 256) Then
            m(CInt(mstart1 + 142)) = TOINT(TextBox143.Text)
            musing(CInt(mstart1 + 142)) = True
        End If
    End Sub

    Private Sub TextBox144_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox144.LostFocus
        If (TOINT(TextBox144.Text) > 0 And TOINT(TextBox144.Text) < 256) Then
            m(CInt(mstart1 + 143)) = TOINT(TextBox144.Text)
            musing(CInt(mstart1 + 143)) = True
        End If
    End Sub

    Private Sub TextBox145_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox145.LostFocus
        If (TOINT(TextBox145.Text) > 0 And TOINT(TextBox145.Text) < 256) Then
            m(CInt(mstart1 + 144)) = TOINT(TextBox145.Text)
            musing(CInt(mstart1 + 144)) = True
        End If
    End Sub

    Private Sub TextBox146_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox146.LostFocus
        If (TOINT(TextBox146.Text) > 0 And TOINT(TextBox146.Text) < 256) Then
            m(CInt(mstart1 + 145)) = TOINT(TextBox146.Text)
            musing(CInt(mstart1 + 145)) = True
        End If
    End Sub

    Private Sub TextBox147_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox147.LostFocus
        If (TOINT(TextBox147.Text) > 0 And TOINT(TextBox147.Text) < 256) Then
            m(CInt(mstart1 + 146)) = TOINT(TextBox147.Text)
            musing(CInt(mstart1 + 146)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 147 is 93h, so mstart1 at 2000h gives 2093h.
    ''' </summary>
    Private Sub TextBox148_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox148.LostFocus
        If (TOINT(TextBox148.Text) > 0 And TOINT(TextBox148.Text) < 256) Then
            m(CInt(mstart1 + 147)) = TOINT(TextBox148.Text)
            musing(CInt(mstart1 + 147)) = True
        End If
    End Sub

    Private Sub TextBox149_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox149.LostFocus
        If (TOINT(TextBox149.Text) > 0 And TOINT(TextBox149.Text) < 256) Then
            m(CInt(mstart1 + 148)) = TOINT(TextBox149.Text)
            musing(CInt(mstart1 + 148)) = True
        End If
    End Sub

    Private Sub TextBox150_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox150.LostFocus
        If (TOINT(TextBox150.Text) > 0 And TOINT(TextBox150.Text) < 256) Then
            m(CInt(mstart1 + 149)) = TOINT(TextBox150.Text)
            musing(CInt(mstart1 + 149)) = True
        End If
    End Sub

    Private Sub TextBox151_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox151.LostFocus
        If (TOINT(TextBox151.Text) > 0 And TOINT(TextBox151.Text) < 256) Then
            m(CInt(mstart1 + 150)) = TOINT(TextBox151.Text)
            musing(CInt(mstart1 + 150)) = True
        End If
    End Sub

    Private Sub TextBox152_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox152.LostFocus
        If (TOINT(TextBox152.Text) > 0 And TOINT(TextBox152.Text) < 256) Then
            m(CInt(mstart1 + 151)) = TOINT(TextBox152.Text)
            musing(CInt(mstart1 + 151)) = True
        End If
    End Sub

    Private Sub TextBox153_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox153.LostFocus
        If (TOINT(TextBox153.Text) > 0 And TOINT(TextBox153.Text) < 256) Then
            m(CInt(mstart1 + 152)) = TOINT(TextBox153.Text)
            musing(CInt(mstart1 + 152)) = True
        End If
    End Sub

    ''' <summary>
    ''' Offset 153 is 99h, so mstart1 at 2000h makes this 2099h.
    ''' </summary>
    Private Sub TextBox154_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox154.LostFocus
        If (TOINT(TextBox154.Text) > 0 And TOINT(TextBox154.Text) < 256) Then
            m(CInt(mstart1 + 153)) = TOINT(TextBox154.Text)
            musing(CInt(mstart1 + 153)) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox155 is the last cell handled here, at offset 154. Across the file the handlers cover
    ''' mstart1 through mstart1 + 154, which is 155 addresses. Both m and musing must have an
    ''' element at index mstart1 + 154 for every value mstart1 can take.
    ''' </summary>
    Private Sub TextBox155_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox155.LostFocus
        ' Offset 154 is 9Ah, so with mstart1 at 2000h the cells end at 209Ah. A three-byte opcode
        ' typed here reads its operands from m at offsets 155 and 156, which no handler in this
        ' file writes.
        If (TOINT(TextBox155.Text) > 0 And TOINT(TextBox155.Text) < 256) Then
            m(CInt(mstart1 + 154)) = TOINT(TextBox155.Text)
            ' Any code that scans musing sees this last address as in use after any accepted
            ' value, including one stored just by leaving an unchanged box.
            musing(CInt(mstart1 + 154)) = True
        End If
    End Sub

End Class
End Namespace
