Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler, like every TextBoxN handler below it, writes the box's value into the cell at
    ''' offset N minus one from mstart1. TextBox250 therefore writes offset 249 and TextBox419
    ''' writes offset 418, so this run of handlers covers 170 consecutive cells. If any one mapping
    ''' is renumbered, that box edits its neighbour's cell and the two boxes stop matching.
    ''' </summary>
    Private Sub TextBox250_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox250.LostFocus

        ' Only whole values 1 to 255 are accepted. Zero, negative numbers and anything from 256 up
        ' fail the test, so nothing is written. On rejection, m and musing keep their earlier
        ' contents and the box keeps the text the user typed, so the box and the cell can differ
        ' until something else refreshes the box. Because And evaluates both operands, TOINT runs
        ' on both sides of the test here and once more for the store, parsing the same text three
        ' times.
        If TOINT(TextBox250.Text) > 0 And TOINT(TextBox250.Text) < 256 Then
            ' The index is mstart1 plus a fixed offset. With mstart1 = 0 this writes m(249); with
            ' mstart1 = 256 it writes m(505). No bound is checked in this handler, so mstart1 +
            ' 249 has to lie inside m whenever this box can lose focus.
            m(mstart1 + 249) = TOINT(TextBox250.Text)

            ' The used flag is set only after the value has been stored and only on the accepted
            ' branch. These handlers set musing only to True, so leaving a box with a rejected
            ' value, including 0, never marks the cell as unused.
            musing(mstart1 + 249) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 250. With mstart1 = 256, this box writes m(506) and marks musing(506).
    ''' </summary>
    Private Sub TextBox251_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox251.LostFocus

        ' For a box value of 255, both comparisons hold and the store runs. For 256, the second
        ' comparison fails, so m(mstart1 + 250) keeps its previous value.
        If TOINT(TextBox251.Text) > 0 And TOINT(TextBox251.Text) < 256 Then
            m(mstart1 + 250) = TOINT(TextBox251.Text)

            ' This line comes after the store, so if the index on m is out of range, the exception
            ' leaves the handler before musing is touched. A cell whose write failed is therefore
            ' never flagged.
            musing(mstart1 + 250) = True
        End If

    End Sub

    ''' <summary>
    ''' The Handles clause ties TextBox252 to offset 251, the cell just after TextBox251's. With
    ''' mstart1 = 512, it stores into m(763) and flags musing(763).
    ''' </summary>
    Private Sub TextBox252_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox252.LostFocus

        ' A value of 1 is the smallest that passes. A value of 0 fails the first comparison, and
        ' the second comparison is still evaluated.
        If TOINT(TextBox252.Text) > 0 And TOINT(TextBox252.Text) < 256 Then
            ' mstart1 is read when focus leaves the box, not while the user types. If mstart1
            ' changes in between, the value lands at the new base plus 251.
            m(mstart1 + 251) = TOINT(TextBox252.Text)

            ' If the cell is already marked True, setting it again leaves it True. Leaving this
            ' box twice with the same accepted value therefore changes nothing the second time.
            musing(mstart1 + 251) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 252. With mstart1 = 0, the target is m(252).
    ''' </summary>
    Private Sub TextBox253_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox253.LostFocus

        ' With mstart1 = 768, a value of 128 passes both comparisons and is headed for m(1020).
        If TOINT(TextBox253.Text) > 0 And TOINT(TextBox253.Text) < 256 Then
            ' The stored value comes from a fresh TOINT call on the same text that was just
            ' tested. What lands in the cell is the value that passed the range test.
            m(mstart1 + 252) = TOINT(TextBox253.Text)

            ' musing(mstart1 + 252) pairs with m(mstart1 + 252). Changing one offset without the
            ' other would flag a cell that holds none of this box's data.
            musing(mstart1 + 252) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox254 maps to offset 253. With mstart1 = 256, that is m(509), three cells before the
    ''' m(512) that TextBox257 reaches with the same base.
    ''' </summary>
    Private Sub TextBox254_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox254.LostFocus

        ' Neither sender nor e is read, so the box being tested is fixed by name. If this method
        ' were attached to another control, it would still read TextBox254.
        If TOINT(TextBox254.Text) > 0 And TOINT(TextBox254.Text) < 256 Then
            m(mstart1 + 253) = TOINT(TextBox254.Text)

            musing(mstart1 + 253) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox255 writes offset 254. With mstart1 = 512, it targets m(766) and musing(766).
    ''' </summary>
    Private Sub TextBox255_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox255.LostFocus

        ' A negative value such as -5 fails the first comparison. Nothing in the handler reports
        ' the rejection, so the only visible result is that the cell keeps its old value.
        If TOINT(TextBox255.Text) > 0 And TOINT(TextBox255.Text) < 256 Then
            m(mstart1 + 254) = TOINT(TextBox255.Text)

            musing(mstart1 + 254) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 255 is the last offset below 256. With mstart1 = 0, this box writes m(255).
    ''' </summary>
    Private Sub TextBox256_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox256.LostFocus

        ' The same 1 to 255 test as above applies. A 0 typed here leaves m(mstart1 + 255) and its
        ' used flag unchanged.
        If TOINT(TextBox256.Text) > 0 And TOINT(TextBox256.Text) < 256 Then
            ' With mstart1 = 768, this store writes m(1023).
            m(mstart1 + 255) = TOINT(TextBox256.Text)

            ' No other box in this run writes offset 255, so the flag for m(mstart1 + 255) is
            ' raised only here.
            musing(mstart1 + 255) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 256 is the first offset in this run that reaches 256 or more cells past mstart1. With
    ''' mstart1 = 0, this box writes m(256); with mstart1 = 256, it writes m(512).
    ''' </summary>
    Private Sub TextBox257_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox257.LostFocus

        ' For a value of 200, both comparisons hold. With mstart1 = 768, the value goes to
        ' m(1024), one cell past the one TextBox256 reaches with that base.
        If TOINT(TextBox257.Text) > 0 And TOINT(TextBox257.Text) < 256 Then
            ' The only things that separate this write from the one in TextBox256 are the box read
            ' and the offset.
            m(mstart1 + 256) = TOINT(TextBox257.Text)

            ' musing is indexed exactly like m, so the two arrays must stay in step for every cell
            ' a box can reach.
            musing(mstart1 + 256) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox258 writes offset 257. mstart1 = 0 gives m(257), and mstart1 = 256 gives m(513).
    ''' </summary>
    Private Sub TextBox258_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox258.LostFocus

        ' The two comparisons form a closed window: 255 is in, while 256 and 0 are out. So 255
        ' whole-number values can reach the cell.
        If TOINT(TextBox258.Text) > 0 And TOINT(TextBox258.Text) < 256 Then
            ' No other box in this run uses offset 257, so two boxes here never overwrite each
            ' other's cell.
            m(mstart1 + 257) = TOINT(TextBox258.Text)

            musing(mstart1 + 257) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox259 targets offset 258. With mstart1 = 512, the cell is m(770).
    ''' </summary>
    Private Sub TextBox259_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox259.LostFocus

        ' A value of 42 passes and is stored as 42. Nothing here scales or masks the value before
        ' the store.
        If TOINT(TextBox259.Text) > 0 And TOINT(TextBox259.Text) < 256 Then
            m(mstart1 + 258) = TOINT(TextBox259.Text)

            musing(mstart1 + 258) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox260 targets offset 259. With mstart1 = 768, it writes m(1027) and flags musing(1027).
    ''' </summary>
    Private Sub TextBox260_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox260.LostFocus

        If TOINT(TextBox260.Text) > 0 And TOINT(TextBox260.Text) < 256 Then
            m(mstart1 + 259) = TOINT(TextBox260.Text)

            musing(mstart1 + 259) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox261 uses offset 260. With mstart1 = 0, the cell is m(260), eleven cells past
    ''' TextBox250's m(249).
    ''' </summary>
    Private Sub TextBox261_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox261.LostFocus

        If TOINT(TextBox261.Text) > 0 And TOINT(TextBox261.Text) < 256 Then
            m(mstart1 + 260) = TOINT(TextBox261.Text)

            musing(mstart1 + 260) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox262 uses offset 261. With mstart1 = 256, the target is m(517).
    ''' </summary>
    Private Sub TextBox262_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox262.LostFocus

        ' The range test depends only on the box text, never on mstart1. A value can therefore
        ' pass here and still fail at the store if mstart1 + 261 lies outside m.
        If TOINT(TextBox262.Text) > 0 And TOINT(TextBox262.Text) < 256 Then
            m(mstart1 + 261) = TOINT(TextBox262.Text)

            musing(mstart1 + 261) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox263 uses offset 262. With mstart1 = 512, the target is m(774).
    ''' </summary>
    Private Sub TextBox263_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox263.LostFocus

        If TOINT(TextBox263.Text) > 0 And TOINT(TextBox263.Text) < 256 Then
            m(mstart1 + 262) = TOINT(TextBox263.Text)

            musing(mstart1 + 262) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox264 uses offset 263. With mstart1 = 768, the target is m(1031).
    ''' </summary>
    Private Sub TextBox264_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox264.LostFocus

        If TOINT(TextBox264.Text) > 0 And TOINT(TextBox264.Text) < 256 Then
            m(mstart1 + 263) = TOINT(TextBox264.Text)

            musing(mstart1 + 263) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox265 uses offset 264, fifteen cells after TextBox250's offset. With mstart1 = 0, it
    ''' writes m(264).
    ''' </summary>
    Private Sub TextBox265_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox265.LostFocus

        If TOINT(TextBox265.Text) > 0 And TOINT(TextBox265.Text) < 256 Then
            m(mstart1 + 264) = TOINT(TextBox265.Text)

            musing(mstart1 + 264) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox266 uses offset 265. With mstart1 = 256, it writes m(521).
    ''' </summary>
    Private Sub TextBox266_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox266.LostFocus

        If TOINT(TextBox266.Text) > 0 And TOINT(TextBox266.Text) < 256 Then
            m(mstart1 + 265) = TOINT(TextBox266.Text)

            musing(mstart1 + 265) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox267 uses offset 266. mstart1 = 512 gives m(778).
    ''' </summary>
    Private Sub TextBox267_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox267.LostFocus

        If TOINT(TextBox267.Text) > 0 And TOINT(TextBox267.Text) < 256 Then
            m(mstart1 + 266) = TOINT(TextBox267.Text)

            musing(mstart1 + 266) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox268 uses offset 267. mstart1 = 768 gives m(1035).
    ''' </summary>
    Private Sub TextBox268_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox268.LostFocus

        If TOINT(TextBox268.Text) > 0 And TOINT(TextBox268.Text) < 256 Then
            m(mstart1 + 267) = TOINT(TextBox268.Text)

            musing(mstart1 + 267) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox269 uses offset 268. mstart1 = 0 gives m(268).
    ''' </summary>
    Private Sub TextBox269_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox269.LostFocus

        If TOINT(TextBox269.Text) > 0 And TOINT(TextBox269.Text) < 256 Then
            m(mstart1 + 268) = TOINT(TextBox269.Text)

            musing(mstart1 + 268) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 269. With mstart1 = 256, the cell is m(525).
    ''' </summary>
    Private Sub TextBox270_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox270.LostFocus

        ' Whether the store runs is decided by the text alone. Typing 255 here and 255 into
        ' TextBox269 fills two adjacent cells with the same value.
        If TOINT(TextBox270.Text) > 0 And TOINT(TextBox270.Text) < 256 Then
            ' With mstart1 = 0, this store reaches m(269), twenty cells after TextBox250's cell.
            m(mstart1 + 269) = TOINT(TextBox270.Text)

            ' This flag shares its index with the store above. If the store throws, this line
            ' never runs.
            musing(mstart1 + 269) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox271 uses offset 270. With mstart1 = 512, it writes m(782).
    ''' </summary>
    Private Sub TextBox271_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox271.LostFocus

        ' 255 passes here, and it is the largest value any box in this run can store.
        If TOINT(TextBox271.Text) > 0 And TOINT(TextBox271.Text) < 256 Then
            m(mstart1 + 270) = TOINT(TextBox271.Text)

            musing(mstart1 + 270) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox272 uses offset 271. With mstart1 = 768, it writes m(1039).
    ''' </summary>
    Private Sub TextBox272_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox272.LostFocus

        If TOINT(TextBox272.Text) > 0 And TOINT(TextBox272.Text) < 256 Then
            m(mstart1 + 271) = TOINT(TextBox272.Text)

            musing(mstart1 + 271) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox273 uses offset 272. With mstart1 = 0, it writes m(272).
    ''' </summary>
    Private Sub TextBox273_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox273.LostFocus

        If TOINT(TextBox273.Text) > 0 And TOINT(TextBox273.Text) < 256 Then
            m(mstart1 + 272) = TOINT(TextBox273.Text)

            musing(mstart1 + 272) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox274 uses offset 273. With mstart1 = 256, it writes m(529).
    ''' </summary>
    Private Sub TextBox274_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox274.LostFocus

        If TOINT(TextBox274.Text) > 0 And TOINT(TextBox274.Text) < 256 Then
            m(mstart1 + 273) = TOINT(TextBox274.Text)

            musing(mstart1 + 273) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox275 uses offset 274. With mstart1 = 512, it writes m(786).
    ''' </summary>
    Private Sub TextBox275_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox275.LostFocus

        If TOINT(TextBox275.Text) > 0 And TOINT(TextBox275.Text) < 256 Then
            m(mstart1 + 274) = TOINT(TextBox275.Text)

            musing(mstart1 + 274) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox276 uses offset 275. With mstart1 = 768, it writes m(1043).
    ''' </summary>
    Private Sub TextBox276_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox276.LostFocus

        If TOINT(TextBox276.Text) > 0 And TOINT(TextBox276.Text) < 256 Then
            m(mstart1 + 275) = TOINT(TextBox276.Text)

            musing(mstart1 + 275) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox277 uses offset 276. mstart1 = 0 gives m(276).
    ''' </summary>
    Private Sub TextBox277_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox277.LostFocus

        If TOINT(TextBox277.Text) > 0 And TOINT(TextBox277.Text) < 256 Then
            m(mstart1 + 276) = TOINT(TextBox277.Text)

            musing(mstart1 + 276) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox278 uses offset 277. mstart1 = 256 gives m(533).
    ''' </summary>
    Private Sub TextBox278_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox278.LostFocus

        If TOINT(TextBox278.Text) > 0 And TOINT(TextBox278.Text) < 256 Then
            m(mstart1 + 277) = TOINT(TextBox278.Text)

            musing(mstart1 + 277) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox279 uses offset 278. mstart1 = 512 gives m(790), one cell before TextBox280's m(791)
    ''' with the same base.
    ''' </summary>
    Private Sub TextBox279_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox279.LostFocus

        If TOINT(TextBox279.Text) > 0 And TOINT(TextBox279.Text) < 256 Then
            m(mstart1 + 278) = TOINT(TextBox279.Text)

            musing(mstart1 + 278) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 279. With mstart1 = 0, the cell is m(279); with mstart1 = 512, it is m(791).
    ''' </summary>
    Private Sub TextBox280_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox280.LostFocus

        ' With mstart1 = 768, a passing value here goes to m(1047). That is thirty cells past
        ' m(1017), which TextBox250 reaches with the same base.
        If TOINT(TextBox280.Text) > 0 And TOINT(TextBox280.Text) < 256 Then
            m(mstart1 + 279) = TOINT(TextBox280.Text)

            musing(mstart1 + 279) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox281 uses offset 280. With mstart1 = 256, it writes m(536).
    ''' </summary>
    Private Sub TextBox281_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox281.LostFocus

        If TOINT(TextBox281.Text) > 0 And TOINT(TextBox281.Text) < 256 Then
            m(mstart1 + 280) = TOINT(TextBox281.Text)

            musing(mstart1 + 280) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox282 uses offset 281. With mstart1 = 512, it writes m(793).
    ''' </summary>
    Private Sub TextBox282_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox282.LostFocus

        If TOINT(TextBox282.Text) > 0 And TOINT(TextBox282.Text) < 256 Then
            m(mstart1 + 281) = TOINT(TextBox282.Text)

            musing(mstart1 + 281) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox283 uses offset 282. With mstart1 = 768, it writes m(1050).
    ''' </summary>
    Private Sub TextBox283_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox283.LostFocus

        If TOINT(TextBox283.Text) > 0 And TOINT(TextBox283.Text) < 256 Then
            m(mstart1 + 282) = TOINT(TextBox283.Text)

            musing(mstart1 + 282) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox284 uses offset 283. With mstart1 = 0, it writes m(283).
    ''' </summary>
    Private Sub TextBox284_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox284.LostFocus

        If TOINT(TextBox284.Text) > 0 And TOINT(TextBox284.Text) < 256 Then
            m(mstart1 + 283) = TOINT(TextBox284.Text)

            musing(mstart1 + 283) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox285 uses offset 284. With mstart1 = 256, it writes m(540).
    ''' </summary>
    Private Sub TextBox285_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox285.LostFocus

        If TOINT(TextBox285.Text) > 0 And TOINT(TextBox285.Text) < 256 Then
            m(mstart1 + 284) = TOINT(TextBox285.Text)

            musing(mstart1 + 284) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox286 uses offset 285. With mstart1 = 512, it writes m(797).
    ''' </summary>
    Private Sub TextBox286_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox286.LostFocus

        If TOINT(TextBox286.Text) > 0 And TOINT(TextBox286.Text) < 256 Then
            m(mstart1 + 285) = TOINT(TextBox286.Text)

            musing(mstart1 + 285) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox287 uses offset 286. With mstart1 = 768, it writes m(1054).
    ''' </summary>
    Private Sub TextBox287_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox287.LostFocus

        If TOINT(TextBox287.Text) > 0 And TOINT(TextBox287.Text) < 256 Then
            m(mstart1 + 286) = TOINT(TextBox287.Text)

            musing(mstart1 + 286) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox288 uses offset 287. mstart1 = 0 gives m(287).
    ''' </summary>
    Private Sub TextBox288_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox288.LostFocus

        If TOINT(TextBox288.Text) > 0 And TOINT(TextBox288.Text) < 256 Then
            m(mstart1 + 287) = TOINT(TextBox288.Text)

            musing(mstart1 + 287) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox289 uses offset 288. mstart1 = 256 gives m(544), the cell just before TextBox290's.
    ''' </summary>
    Private Sub TextBox289_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox289.LostFocus

        If TOINT(TextBox289.Text) > 0 And TOINT(TextBox289.Text) < 256 Then
            m(mstart1 + 288) = TOINT(TextBox289.Text)

            musing(mstart1 + 288) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 289. With mstart1 = 256, the cell is m(545).
    ''' </summary>
    Private Sub TextBox290_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox290.LostFocus

        ' With mstart1 = 512, a value that passes here is stored in m(801).
        If TOINT(TextBox290.Text) > 0 And TOINT(TextBox290.Text) < 256 Then
            m(mstart1 + 289) = TOINT(TextBox290.Text)

            musing(mstart1 + 289) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox291 uses offset 290. With mstart1 = 768, it writes m(1058).
    ''' </summary>
    Private Sub TextBox291_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox291.LostFocus

        If TOINT(TextBox291.Text) > 0 And TOINT(TextBox291.Text) < 256 Then
            m(mstart1 + 290) = TOINT(TextBox291.Text)

            musing(mstart1 + 290) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox292 uses offset 291. With mstart1 = 0, it writes m(291).
    ''' </summary>
    Private Sub TextBox292_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox292.LostFocus

        If TOINT(TextBox292.Text) > 0 And TOINT(TextBox292.Text) < 256 Then
            m(mstart1 + 291) = TOINT(TextBox292.Text)

            musing(mstart1 + 291) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox293 uses offset 292. With mstart1 = 256, it writes m(548).
    ''' </summary>
    Private Sub TextBox293_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox293.LostFocus

        If TOINT(TextBox293.Text) > 0 And TOINT(TextBox293.Text) < 256 Then
            m(mstart1 + 292) = TOINT(TextBox293.Text)

            musing(mstart1 + 292) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox294 uses offset 293. With mstart1 = 512, it writes m(805).
    ''' </summary>
    Private Sub TextBox294_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox294.LostFocus

        If TOINT(TextBox294.Text) > 0 And TOINT(TextBox294.Text) < 256 Then
            m(mstart1 + 293) = TOINT(TextBox294.Text)

            musing(mstart1 + 293) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox295 uses offset 294. With mstart1 = 768, it writes m(1062).
    ''' </summary>
    Private Sub TextBox295_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox295.LostFocus

        If TOINT(TextBox295.Text) > 0 And TOINT(TextBox295.Text) < 256 Then
            m(mstart1 + 294) = TOINT(TextBox295.Text)

            musing(mstart1 + 294) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox296 uses offset 295. With mstart1 = 0, it writes m(295).
    ''' </summary>
    Private Sub TextBox296_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox296.LostFocus

        If TOINT(TextBox296.Text) > 0 And TOINT(TextBox296.Text) < 256 Then
            m(mstart1 + 295) = TOINT(TextBox296.Text)

            musing(mstart1 + 295) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox297 uses offset 296. With mstart1 = 256, it writes m(552).
    ''' </summary>
    Private Sub TextBox297_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox297.LostFocus

        If TOINT(TextBox297.Text) > 0 And TOINT(TextBox297.Text) < 256 Then
            m(mstart1 + 296) = TOINT(TextBox297.Text)

            musing(mstart1 + 296) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox298 uses offset 297. mstart1 = 512 gives m(809).
    ''' </summary>
    Private Sub TextBox298_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox298.LostFocus

        If TOINT(TextBox298.Text) > 0 And TOINT(TextBox298.Text) < 256 Then
            m(mstart1 + 297) = TOINT(TextBox298.Text)

            musing(mstart1 + 297) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox299 uses offset 298. mstart1 = 768 gives m(1066).
    ''' </summary>
    Private Sub TextBox299_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox299.LostFocus

        If TOINT(TextBox299.Text) > 0 And TOINT(TextBox299.Text) < 256 Then
            m(mstart1 + 298) = TOINT(TextBox299.Text)

            musing(mstart1 + 298) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 299. With mstart1 = 0, the cell is m(299); with mstart1 = 256, it is m(555).
    ''' </summary>
    Private Sub TextBox300_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox300.LostFocus

        ' A value such as 300 fails the upper test. The cell then keeps whatever it held before,
        ' and its used flag stays as it was.
        If TOINT(TextBox300.Text) > 0 And TOINT(TextBox300.Text) < 256 Then
            ' With mstart1 = 512, this store writes m(811).
            m(mstart1 + 299) = TOINT(TextBox300.Text)

            ' Only a value that reached the store above can set this flag, so musing(mstart1 +
            ' 299) stays as it was for any rejected entry.
            musing(mstart1 + 299) = True
        End If

    End Sub

    ''' <summary>
    ''' The box number runs one ahead of the offset, so TextBox301 writes offset 300, not 301. With
    ''' mstart1 = 768, the cell is m(1068).
    ''' </summary>
    Private Sub TextBox301_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox301.LostFocus

        If TOINT(TextBox301.Text) > 0 And TOINT(TextBox301.Text) < 256 Then
            m(mstart1 + 300) = TOINT(TextBox301.Text)

            musing(mstart1 + 300) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox302 uses offset 301. With mstart1 = 0, it writes m(301).
    ''' </summary>
    Private Sub TextBox302_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox302.LostFocus

        If TOINT(TextBox302.Text) > 0 And TOINT(TextBox302.Text) < 256 Then
            m(mstart1 + 301) = TOINT(TextBox302.Text)

            musing(mstart1 + 301) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox303 uses offset 302. With mstart1 = 256, it writes m(558).
    ''' </summary>
    Private Sub TextBox303_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox303.LostFocus

        If TOINT(TextBox303.Text) > 0 And TOINT(TextBox303.Text) < 256 Then
            m(mstart1 + 302) = TOINT(TextBox303.Text)

            musing(mstart1 + 302) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox304 uses offset 303. With mstart1 = 512, it writes m(815).
    ''' </summary>
    Private Sub TextBox304_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox304.LostFocus

        If TOINT(TextBox304.Text) > 0 And TOINT(TextBox304.Text) < 256 Then
            m(mstart1 + 303) = TOINT(TextBox304.Text)

            musing(mstart1 + 303) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox305 uses offset 304. With mstart1 = 768, it writes m(1072).
    ''' </summary>
    Private Sub TextBox305_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox305.LostFocus

        If TOINT(TextBox305.Text) > 0 And TOINT(TextBox305.Text) < 256 Then
            m(mstart1 + 304) = TOINT(TextBox305.Text)

            musing(mstart1 + 304) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox306 uses offset 305. With mstart1 = 0, it writes m(305).
    ''' </summary>
    Private Sub TextBox306_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox306.LostFocus

        If TOINT(TextBox306.Text) > 0 And TOINT(TextBox306.Text) < 256 Then
            m(mstart1 + 305) = TOINT(TextBox306.Text)

            musing(mstart1 + 305) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox307 uses offset 306. With mstart1 = 256, it writes m(562).
    ''' </summary>
    Private Sub TextBox307_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox307.LostFocus

        If TOINT(TextBox307.Text) > 0 And TOINT(TextBox307.Text) < 256 Then
            m(mstart1 + 306) = TOINT(TextBox307.Text)

            musing(mstart1 + 306) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox308 uses offset 307. mstart1 = 512 gives m(819).
    ''' </summary>
    Private Sub TextBox308_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox308.LostFocus

        If TOINT(TextBox308.Text) > 0 And TOINT(TextBox308.Text) < 256 Then
            m(mstart1 + 307) = TOINT(TextBox308.Text)

            musing(mstart1 + 307) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox309 uses offset 308. mstart1 = 768 gives m(1076).
    ''' </summary>
    Private Sub TextBox309_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox309.LostFocus

        If TOINT(TextBox309.Text) > 0 And TOINT(TextBox309.Text) < 256 Then
            m(mstart1 + 308) = TOINT(TextBox309.Text)

            musing(mstart1 + 308) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 309. With mstart1 = 256, the cell is m(565).
    ''' </summary>
    Private Sub TextBox310_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox310.LostFocus

        ' With mstart1 = 0, a passing value goes to m(309), sixty cells past TextBox250's m(249).
        If TOINT(TextBox310.Text) > 0 And TOINT(TextBox310.Text) < 256 Then
            m(mstart1 + 309) = TOINT(TextBox310.Text)

            musing(mstart1 + 309) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox311 uses offset 310. With mstart1 = 512, it writes m(822).
    ''' </summary>
    Private Sub TextBox311_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox311.LostFocus

        If TOINT(TextBox311.Text) > 0 And TOINT(TextBox311.Text) < 256 Then
            m(mstart1 + 310) = TOINT(TextBox311.Text)

            musing(mstart1 + 310) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox312 uses offset 311. With mstart1 = 768, it writes m(1079).
    ''' </summary>
    Private Sub TextBox312_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox312.LostFocus

        If TOINT(TextBox312.Text) > 0 And TOINT(TextBox312.Text) < 256 Then
            m(mstart1 + 311) = TOINT(TextBox312.Text)

            musing(mstart1 + 311) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox313 uses offset 312. With mstart1 = 0, it writes m(312).
    ''' </summary>
    Private Sub TextBox313_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox313.LostFocus

        If TOINT(TextBox313.Text) > 0 And TOINT(TextBox313.Text) < 256 Then
            m(mstart1 + 312) = TOINT(TextBox313.Text)

            musing(mstart1 + 312) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox314 uses offset 313. With mstart1 = 256, it writes m(569).
    ''' </summary>
    Private Sub TextBox314_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox314.LostFocus

        If TOINT(TextBox314.Text) > 0 And TOINT(TextBox314.Text) < 256 Then
            m(mstart1 + 313) = TOINT(TextBox314.Text)

            musing(mstart1 + 313) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox315 uses offset 314. With mstart1 = 512, it writes m(826).
    ''' </summary>
    Private Sub TextBox315_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox315.LostFocus

        If TOINT(TextBox315.Text) > 0 And TOINT(TextBox315.Text) < 256 Then
            m(mstart1 + 314) = TOINT(TextBox315.Text)

            musing(mstart1 + 314) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox316 uses offset 315. With mstart1 = 768, it writes m(1083).
    ''' </summary>
    Private Sub TextBox316_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox316.LostFocus

        If TOINT(TextBox316.Text) > 0 And TOINT(TextBox316.Text) < 256 Then
            m(mstart1 + 315) = TOINT(TextBox316.Text)

            musing(mstart1 + 315) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox317 uses offset 316. mstart1 = 0 gives m(316).
    ''' </summary>
    Private Sub TextBox317_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox317.LostFocus

        If TOINT(TextBox317.Text) > 0 And TOINT(TextBox317.Text) < 256 Then
            m(mstart1 + 316) = TOINT(TextBox317.Text)

            musing(mstart1 + 316) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox318 uses offset 317. mstart1 = 256 gives m(573).
    ''' </summary>
    Private Sub TextBox318_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox318.LostFocus

        If TOINT(TextBox318.Text) > 0 And TOINT(TextBox318.Text) < 256 Then
            m(mstart1 + 317) = TOINT(TextBox318.Text)

            musing(mstart1 + 317) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox319 uses offset 318. mstart1 = 512 gives m(830).
    ''' </summary>
    Private Sub TextBox319_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox319.LostFocus

        If TOINT(TextBox319.Text) > 0 And TOINT(TextBox319.Text) < 256 Then
            m(mstart1 + 318) = TOINT(TextBox319.Text)

            musing(mstart1 + 318) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 319. With mstart1 = 0, the cell is m(319).
    ''' </summary>
    Private Sub TextBox320_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox320.LostFocus

        ' With mstart1 = 768, a passing value goes to m(1087).
        If TOINT(TextBox320.Text) > 0 And TOINT(TextBox320.Text) < 256 Then
            m(mstart1 + 319) = TOINT(TextBox320.Text)

            musing(mstart1 + 319) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox321 uses offset 320. With mstart1 = 256, it writes m(576).
    ''' </summary>
    Private Sub TextBox321_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox321.LostFocus

        If TOINT(TextBox321.Text) > 0 And TOINT(TextBox321.Text) < 256 Then
            m(mstart1 + 320) = TOINT(TextBox321.Text)

            musing(mstart1 + 320) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox322 uses offset 321. With mstart1 = 512, it writes m(833).
    ''' </summary>
    Private Sub TextBox322_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox322.LostFocus

        If TOINT(TextBox322.Text) > 0 And TOINT(TextBox322.Text) < 256 Then
            m(mstart1 + 321) = TOINT(TextBox322.Text)

            musing(mstart1 + 321) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox323 uses offset 322. With mstart1 = 768, it writes m(1090).
    ''' </summary>
    Private Sub TextBox323_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox323.LostFocus

        If TOINT(TextBox323.Text) > 0 And TOINT(TextBox323.Text) < 256 Then
            m(mstart1 + 322) = TOINT(TextBox323.Text)

            musing(mstart1 + 322) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox324 uses offset 323. With mstart1 = 0, it writes m(323).
    ''' </summary>
    Private Sub TextBox324_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox324.LostFocus

        If TOINT(TextBox324.Text) > 0 And TOINT(TextBox324.Text) < 256 Then
            m(mstart1 + 323) = TOINT(TextBox324.Text)

            musing(mstart1 + 323) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox325 uses offset 324. With mstart1 = 256, it writes m(580).
    ''' </summary>
    Private Sub TextBox325_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox325.LostFocus

        If TOINT(TextBox325.Text) > 0 And TOINT(TextBox325.Text) < 256 Then
            m(mstart1 + 324) = TOINT(TextBox325.Text)

            musing(mstart1 + 324) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox326 uses offset 325. With mstart1 = 512, it writes m(837).
    ''' </summary>
    Private Sub TextBox326_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox326.LostFocus

        If TOINT(TextBox326.Text) > 0 And TOINT(TextBox326.Text) < 256 Then
            m(mstart1 + 325) = TOINT(TextBox326.Text)

            musing(mstart1 + 325) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox327 uses offset 326. mstart1 = 768 gives m(1094).
    ''' </summary>
    Private Sub TextBox327_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox327.LostFocus

        If TOINT(TextBox327.Text) > 0 And TOINT(TextBox327.Text) < 256 Then
            m(mstart1 + 326) = TOINT(TextBox327.Text)

            musing(mstart1 + 326) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox328 uses offset 327. mstart1 = 0 gives m(327).
    ''' </summary>
    Private Sub TextBox328_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox328.LostFocus

        If TOINT(TextBox328.Text) > 0 And TOINT(TextBox328.Text) < 256 Then
            m(mstart1 + 327) = TOINT(TextBox328.Text)

            musing(mstart1 + 327) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox329 uses offset 328. mstart1 = 256 gives m(584), the cell right before TextBox330's
    ''' m(585).
    ''' </summary>
    Private Sub TextBox329_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox329.LostFocus

        If TOINT(TextBox329.Text) > 0 And TOINT(TextBox329.Text) < 256 Then
            m(mstart1 + 328) = TOINT(TextBox329.Text)

            musing(mstart1 + 328) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 329. With mstart1 = 256, the cell is m(585).
    ''' </summary>
    Private Sub TextBox330_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox330.LostFocus

        ' With mstart1 = 512, a value that passes this test is stored in m(841).
        If TOINT(TextBox330.Text) > 0 And TOINT(TextBox330.Text) < 256 Then
            m(mstart1 + 329) = TOINT(TextBox330.Text)

            musing(mstart1 + 329) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox331 uses offset 330. With mstart1 = 768, it writes m(1098).
    ''' </summary>
    Private Sub TextBox331_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox331.LostFocus

        If TOINT(TextBox331.Text) > 0 And TOINT(TextBox331.Text) < 256 Then
            m(mstart1 + 330) = TOINT(TextBox331.Text)

            musing(mstart1 + 330) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox332 uses offset 331. With mstart1 = 0, it writes m(331).
    ''' </summary>
    Private Sub TextBox332_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox332.LostFocus

        If TOINT(TextBox332.Text) > 0 And TOINT(TextBox332.Text) < 256 Then
            m(mstart1 + 331) = TOINT(TextBox332.Text)

            musing(mstart1 + 331) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox333 uses offset 332. With mstart1 = 256, it writes m(588).
    ''' </summary>
    Private Sub TextBox333_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox333.LostFocus

        If TOINT(TextBox333.Text) > 0 And TOINT(TextBox333.Text) < 256 Then
            m(mstart1 + 332) = TOINT(TextBox333.Text)

            musing(mstart1 + 332) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox334 uses offset 333. With mstart1 = 512, it writes m(845).
    ''' </summary>
    Private Sub TextBox334_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox334.LostFocus

        If TOINT(TextBox334.Text) > 0 And TOINT(TextBox334.Text) < 256 Then
            m(mstart1 + 333) = TOINT(TextBox334.Text)

            musing(mstart1 + 333) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox335 uses offset 334. With mstart1 = 768, it writes m(1102).
    ''' </summary>
    Private Sub TextBox335_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox335.LostFocus

        If TOINT(TextBox335.Text) > 0 And TOINT(TextBox335.Text) < 256 Then
            m(mstart1 + 334) = TOINT(TextBox335.Text)

            musing(mstart1 + 334) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox336 uses offset 335. mstart1 = 0 gives m(335).
    ''' </summary>
    Private Sub TextBox336_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox336.LostFocus

        If TOINT(TextBox336.Text) > 0 And TOINT(TextBox336.Text) < 256 Then
            m(mstart1 + 335) = TOINT(TextBox336.Text)

            musing(mstart1 + 335) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox337 uses offset 336. mstart1 = 256 gives m(592).
    ''' </summary>
    Private Sub TextBox337_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox337.LostFocus

        If TOINT(TextBox337.Text) > 0 And TOINT(TextBox337.Text) < 256 Then
            m(mstart1 + 336) = TOINT(TextBox337.Text)

            musing(mstart1 + 336) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox338 uses offset 337. mstart1 = 512 gives m(849).
    ''' </summary>
    Private Sub TextBox338_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox338.LostFocus

        If TOINT(TextBox338.Text) > 0 And TOINT(TextBox338.Text) < 256 Then
            m(mstart1 + 337) = TOINT(TextBox338.Text)

            musing(mstart1 + 337) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox339 uses offset 338. mstart1 = 768 gives m(1106).
    ''' </summary>
    Private Sub TextBox339_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox339.LostFocus

        If TOINT(TextBox339.Text) > 0 And TOINT(TextBox339.Text) < 256 Then
            m(mstart1 + 338) = TOINT(TextBox339.Text)

            musing(mstart1 + 338) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 339. With mstart1 = 0, the cell is m(339).
    ''' </summary>
    Private Sub TextBox340_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox340.LostFocus

        ' With mstart1 = 256, a passing value goes to m(595).
        If TOINT(TextBox340.Text) > 0 And TOINT(TextBox340.Text) < 256 Then
            m(mstart1 + 339) = TOINT(TextBox340.Text)

            musing(mstart1 + 339) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox341 uses offset 340. With mstart1 = 512, it writes m(852).
    ''' </summary>
    Private Sub TextBox341_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox341.LostFocus

        If TOINT(TextBox341.Text) > 0 And TOINT(TextBox341.Text) < 256 Then
            m(mstart1 + 340) = TOINT(TextBox341.Text)

            musing(mstart1 + 340) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox342 uses offset 341. With mstart1 = 768, it writes m(1109).
    ''' </summary>
    Private Sub TextBox342_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox342.LostFocus

        If TOINT(TextBox342.Text) > 0 And TOINT(TextBox342.Text) < 256 Then
            m(mstart1 + 341) = TOINT(TextBox342.Text)

            musing(mstart1 + 341) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 342. m must hold at least mstart1 + 343 elements for this box to write without going
    ''' out of range. With mstart1 = 256, that means m(598) must exist.
    ''' </summary>
    Private Sub TextBox343_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox343.LostFocus

        ' As in every handler in this run, TOINT is applied to the same box text in both
        ' comparisons and again in the store below.
        If TOINT(TextBox343.Text) > 0 And TOINT(TextBox343.Text) < 256 Then
            ' With mstart1 = 0, this store writes m(342).
            m(mstart1 + 342) = TOINT(TextBox343.Text)

            ' The flag is set only when the value was accepted. No handler here clears a used
            ' flag.
            musing(mstart1 + 342) = True
        End If

    End Sub

    ''' <summary>
    ''' TextBox344 uses offset 343. With mstart1 = 256, it writes m(599), one cell past the m(598)
    ''' that TextBox343 needs, so m must hold one more element for this box.
    ''' </summary>
    Private Sub TextBox344_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox344.LostFocus
        ' A value of 0 or 256 fails here just as in the earlier boxes, and m(mstart1 + 343) is
        ' left untouched.
        If TOINT(TextBox344.Text) > 0 And TOINT(TextBox344.Text) < 256 Then
            ' The text is parsed a third time here, so the stored value is whatever TOINT yields
            ' for the text at this moment.
            m(mstart1 + 343) = TOINT(TextBox344.Text)
            ' The flag index repeats the store's offset of 343. The two must be edited together.
            musing(mstart1 + 343) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox345 uses offset 344. With mstart1 = 512, it writes m(856).
    ''' </summary>
    Private Sub TextBox345_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox345.LostFocus
        If TOINT(TextBox345.Text) > 0 And TOINT(TextBox345.Text) < 256 Then
            m(mstart1 + 344) = TOINT(TextBox345.Text)
            musing(mstart1 + 344) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox346 uses offset 345. With mstart1 = 768, it writes m(1113).
    ''' </summary>
    Private Sub TextBox346_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox346.LostFocus
        If TOINT(TextBox346.Text) > 0 And TOINT(TextBox346.Text) < 256 Then
            m(mstart1 + 345) = TOINT(TextBox346.Text)
            musing(mstart1 + 345) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox347 uses offset 346. With mstart1 = 0, it writes m(346).
    ''' </summary>
    Private Sub TextBox347_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox347.LostFocus
        If TOINT(TextBox347.Text) > 0 And TOINT(TextBox347.Text) < 256 Then
            m(mstart1 + 346) = TOINT(TextBox347.Text)
            musing(mstart1 + 346) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox348 uses offset 347. With mstart1 = 256, it writes m(603).
    ''' </summary>
    Private Sub TextBox348_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox348.LostFocus
        If TOINT(TextBox348.Text) > 0 And TOINT(TextBox348.Text) < 256 Then
            m(mstart1 + 347) = TOINT(TextBox348.Text)
            musing(mstart1 + 347) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox349 uses offset 348. With mstart1 = 512, it writes m(860).
    ''' </summary>
    Private Sub TextBox349_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox349.LostFocus
        If TOINT(TextBox349.Text) > 0 And TOINT(TextBox349.Text) < 256 Then
            m(mstart1 + 348) = TOINT(TextBox349.Text)
            musing(mstart1 + 348) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox350 uses offset 349, exactly one hundred cells past TextBox250's offset. With mstart1
    ''' = 768, it writes m(1117).
    ''' </summary>
    Private Sub TextBox350_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox350.LostFocus
        If TOINT(TextBox350.Text) > 0 And TOINT(TextBox350.Text) < 256 Then
            m(mstart1 + 349) = TOINT(TextBox350.Text)
            musing(mstart1 + 349) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox351 uses offset 350. With mstart1 = 0, it writes m(350).
    ''' </summary>
    Private Sub TextBox351_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox351.LostFocus
        If TOINT(TextBox351.Text) > 0 And TOINT(TextBox351.Text) < 256 Then
            m(mstart1 + 350) = TOINT(TextBox351.Text)
            musing(mstart1 + 350) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox352 uses offset 351. With mstart1 = 256, it writes m(607).
    ''' </summary>
    Private Sub TextBox352_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox352.LostFocus
        If TOINT(TextBox352.Text) > 0 And TOINT(TextBox352.Text) < 256 Then
            m(mstart1 + 351) = TOINT(TextBox352.Text)
            musing(mstart1 + 351) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox353 uses offset 352. With mstart1 = 512, it writes m(864).
    ''' </summary>
    Private Sub TextBox353_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox353.LostFocus
        If TOINT(TextBox353.Text) > 0 And TOINT(TextBox353.Text) < 256 Then
            m(mstart1 + 352) = TOINT(TextBox353.Text)
            musing(mstart1 + 352) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox354 uses offset 353. With mstart1 = 768, it writes m(1121).
    ''' </summary>
    Private Sub TextBox354_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox354.LostFocus
        If TOINT(TextBox354.Text) > 0 And TOINT(TextBox354.Text) < 256 Then
            m(mstart1 + 353) = TOINT(TextBox354.Text)
            musing(mstart1 + 353) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox355 uses offset 354. With mstart1 = 0, it writes m(354).
    ''' </summary>
    Private Sub TextBox355_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox355.LostFocus
        If TOINT(TextBox355.Text) > 0 And TOINT(TextBox355.Text) < 256 Then
            m(mstart1 + 354) = TOINT(TextBox355.Text)
            musing(mstart1 + 354) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox356 uses offset 355. With mstart1 = 256, it writes m(611).
    ''' </summary>
    Private Sub TextBox356_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox356.LostFocus
        If TOINT(TextBox356.Text) > 0 And TOINT(TextBox356.Text) < 256 Then
            m(mstart1 + 355) = TOINT(TextBox356.Text)
            musing(mstart1 + 355) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox357 uses offset 356. With mstart1 = 512, it writes m(868).
    ''' </summary>
    Private Sub TextBox357_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox357.LostFocus
        If TOINT(TextBox357.Text) > 0 And TOINT(TextBox357.Text) < 256 Then
            m(mstart1 + 356) = TOINT(TextBox357.Text)
            musing(mstart1 + 356) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox358 uses offset 357. With mstart1 = 768, it writes m(1125).
    ''' </summary>
    Private Sub TextBox358_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox358.LostFocus
        If TOINT(TextBox358.Text) > 0 And TOINT(TextBox358.Text) < 256 Then
            m(mstart1 + 357) = TOINT(TextBox358.Text)
            musing(mstart1 + 357) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox359 uses offset 358. With mstart1 = 0, it writes m(358).
    ''' </summary>
    Private Sub TextBox359_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox359.LostFocus
        If TOINT(TextBox359.Text) > 0 And TOINT(TextBox359.Text) < 256 Then
            m(mstart1 + 358) = TOINT(TextBox359.Text)
            musing(mstart1 + 358) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox360 uses offset 359. With mstart1 = 256, it writes m(615).
    ''' </summary>
    Private Sub TextBox360_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox360.LostFocus
        If TOINT(TextBox360.Text) > 0 And TOINT(TextBox360.Text) < 256 Then
            ' A value that passes the test above, say 17, is written into m(mstart1 + 359) and
            ' replaces whatever the cell held.
            m(mstart1 + 359) = TOINT(TextBox360.Text)
            musing(mstart1 + 359) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox361 uses offset 360. With mstart1 = 512, it writes m(872).
    ''' </summary>
    Private Sub TextBox361_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox361.LostFocus
        If TOINT(TextBox361.Text) > 0 And TOINT(TextBox361.Text) < 256 Then
            m(mstart1 + 360) = TOINT(TextBox361.Text)
            musing(mstart1 + 360) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox362 uses offset 361. With mstart1 = 768, it writes m(1129).
    ''' </summary>
    Private Sub TextBox362_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox362.LostFocus
        If TOINT(TextBox362.Text) > 0 And TOINT(TextBox362.Text) < 256 Then
            m(mstart1 + 361) = TOINT(TextBox362.Text)
            musing(mstart1 + 361) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox363 uses offset 362. With mstart1 = 0, it writes m(362).
    ''' </summary>
    Private Sub TextBox363_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox363.LostFocus
        If TOINT(TextBox363.Text) > 0 And TOINT(TextBox363.Text) < 256 Then
            m(mstart1 + 362) = TOINT(TextBox363.Text)
            musing(mstart1 + 362) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox364 uses offset 363. With mstart1 = 256, it writes m(619).
    ''' </summary>
    Private Sub TextBox364_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox364.LostFocus
        If TOINT(TextBox364.Text) > 0 And TOINT(TextBox364.Text) < 256 Then
            m(mstart1 + 363) = TOINT(TextBox364.Text)
            musing(mstart1 + 363) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox365 uses offset 364. With mstart1 = 512, it writes m(876).
    ''' </summary>
    Private Sub TextBox365_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox365.LostFocus
        If TOINT(TextBox365.Text) > 0 And TOINT(TextBox365.Text) < 256 Then
            m(mstart1 + 364) = TOINT(TextBox365.Text)
            musing(mstart1 + 364) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox366 uses offset 365. With mstart1 = 768, it writes m(1133).
    ''' </summary>
    Private Sub TextBox366_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox366.LostFocus
        If TOINT(TextBox366.Text) > 0 And TOINT(TextBox366.Text) < 256 Then
            m(mstart1 + 365) = TOINT(TextBox366.Text)
            musing(mstart1 + 365) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox367 uses offset 366. With mstart1 = 0, it writes m(366).
    ''' </summary>
    Private Sub TextBox367_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox367.LostFocus
        If TOINT(TextBox367.Text) > 0 And TOINT(TextBox367.Text) < 256 Then
            m(mstart1 + 366) = TOINT(TextBox367.Text)
            musing(mstart1 + 366) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox368 uses offset 367. With mstart1 = 256, it writes m(623).
    ''' </summary>
    Private Sub TextBox368_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox368.LostFocus
        If TOINT(TextBox368.Text) > 0 And TOINT(TextBox368.Text) < 256 Then
            m(mstart1 + 367) = TOINT(TextBox368.Text)
            musing(mstart1 + 367) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox369 uses offset 368. With mstart1 = 512, it writes m(880).
    ''' </summary>
    Private Sub TextBox369_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox369.LostFocus
        If TOINT(TextBox369.Text) > 0 And TOINT(TextBox369.Text) < 256 Then
            m(mstart1 + 368) = TOINT(TextBox369.Text)
            musing(mstart1 + 368) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox370 uses offset 369. With mstart1 = 768, it writes m(1137).
    ''' </summary>
    Private Sub TextBox370_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox370.LostFocus
        If TOINT(TextBox370.Text) > 0 And TOINT(TextBox370.Text) < 256 Then
            m(mstart1 + 369) = TOINT(TextBox370.Text)
            musing(mstart1 + 369) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox371 uses offset 370. With mstart1 = 0, it writes m(370).
    ''' </summary>
    Private Sub TextBox371_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox371.LostFocus
        If TOINT(TextBox371.Text) > 0 And TOINT(TextBox371.Text) < 256 Then
            m(mstart1 + 370) = TOINT(TextBox371.Text)
            musing(mstart1 + 370) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox372 uses offset 371. With mstart1 = 256, it writes m(627).
    ''' </summary>
    Private Sub TextBox372_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox372.LostFocus
        If TOINT(TextBox372.Text) > 0 And TOINT(TextBox372.Text) < 256 Then
            m(mstart1 + 371) = TOINT(TextBox372.Text)
            musing(mstart1 + 371) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox373 uses offset 372. With mstart1 = 512, it writes m(884).
    ''' </summary>
    Private Sub TextBox373_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox373.LostFocus
        If TOINT(TextBox373.Text) > 0 And TOINT(TextBox373.Text) < 256 Then
            m(mstart1 + 372) = TOINT(TextBox373.Text)
            musing(mstart1 + 372) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox374 uses offset 373. With mstart1 = 768, it writes m(1141).
    ''' </summary>
    Private Sub TextBox374_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox374.LostFocus
        If TOINT(TextBox374.Text) > 0 And TOINT(TextBox374.Text) < 256 Then
            m(mstart1 + 373) = TOINT(TextBox374.Text)
            musing(mstart1 + 373) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox375 uses offset 374. With mstart1 = 0, it writes m(374).
    ''' </summary>
    Private Sub TextBox375_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox375.LostFocus
        If TOINT(TextBox375.Text) > 0 And TOINT(TextBox375.Text) < 256 Then
            m(mstart1 + 374) = TOINT(TextBox375.Text)
            musing(mstart1 + 374) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox376 uses offset 375. With mstart1 = 256, it writes m(631).
    ''' </summary>
    Private Sub TextBox376_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox376.LostFocus
        If TOINT(TextBox376.Text) > 0 And TOINT(TextBox376.Text) < 256 Then
            m(mstart1 + 375) = TOINT(TextBox376.Text)
            musing(mstart1 + 375) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox377 uses offset 376. With mstart1 = 512, it writes m(888).
    ''' </summary>
    Private Sub TextBox377_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox377.LostFocus
        If TOINT(TextBox377.Text) > 0 And TOINT(TextBox377.Text) < 256 Then
            m(mstart1 + 376) = TOINT(TextBox377.Text)
            musing(mstart1 + 376) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox378 uses offset 377. With mstart1 = 768, it writes m(1145).
    ''' </summary>
    Private Sub TextBox378_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox378.LostFocus
        If TOINT(TextBox378.Text) > 0 And TOINT(TextBox378.Text) < 256 Then
            m(mstart1 + 377) = TOINT(TextBox378.Text)
            musing(mstart1 + 377) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox379 uses offset 378. With mstart1 = 0, it writes m(378).
    ''' </summary>
    Private Sub TextBox379_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox379.LostFocus
        If TOINT(TextBox379.Text) > 0 And TOINT(TextBox379.Text) < 256 Then
            m(mstart1 + 378) = TOINT(TextBox379.Text)
            musing(mstart1 + 378) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox380 uses offset 379. With mstart1 = 256, it writes m(635).
    ''' </summary>
    Private Sub TextBox380_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox380.LostFocus
        If TOINT(TextBox380.Text) > 0 And TOINT(TextBox380.Text) < 256 Then
            m(mstart1 + 379) = TOINT(TextBox380.Text)
            musing(mstart1 + 379) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox381 uses offset 380. With mstart1 = 512, it writes m(892).
    ''' </summary>
    Private Sub TextBox381_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox381.LostFocus
        If TOINT(TextBox381.Text) > 0 And TOINT(TextBox381.Text) < 256 Then
            m(mstart1 + 380) = TOINT(TextBox381.Text)
            musing(mstart1 + 380) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox382 uses offset 381. With mstart1 = 768, it writes m(1149).
    ''' </summary>
    Private Sub TextBox382_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox382.LostFocus
        If TOINT(TextBox382.Text) > 0 And TOINT(TextBox382.Text) < 256 Then
            m(mstart1 + 381) = TOINT(TextBox382.Text)
            musing(mstart1 + 381) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox383 uses offset 382. With mstart1 = 0, it writes m(382).
    ''' </summary>
    Private Sub TextBox383_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox383.LostFocus
        If TOINT(TextBox383.Text) > 0 And TOINT(TextBox383.Text) < 256 Then
            m(mstart1 + 382) = TOINT(TextBox383.Text)
            musing(mstart1 + 382) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox384 uses offset 383. With mstart1 = 256, it writes m(639).
    ''' </summary>
    Private Sub TextBox384_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox384.LostFocus
        If TOINT(TextBox384.Text) > 0 And TOINT(TextBox384.Text) < 256 Then
            m(mstart1 + 383) = TOINT(TextBox384.Text)
            musing(mstart1 + 383) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox385 uses offset 384. With mstart1 = 512, it writes m(896).
    ''' </summary>
    Private Sub TextBox385_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox385.LostFocus
        If TOINT(TextBox385.Text) > 0 And TOINT(TextBox385.Text) < 256 Then
            m(mstart1 + 384) = TOINT(TextBox385.Text)
            musing(mstart1 + 384) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox386 uses offset 385. With mstart1 = 768, it writes m(1153).
    ''' </summary>
    Private Sub TextBox386_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox386.LostFocus
        If TOINT(TextBox386.Text) > 0 And TOINT(TextBox386.Text) < 256 Then
            m(mstart1 + 385) = TOINT(TextBox386.Text)
            musing(mstart1 + 385) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox387 uses offset 386. With mstart1 = 0, it writes m(386).
    ''' </summary>
    Private Sub TextBox387_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox387.LostFocus
        If TOINT(TextBox387.Text) > 0 And TOINT(TextBox387.Text) < 256 Then
            m(mstart1 + 386) = TOINT(TextBox387.Text)
            musing(mstart1 + 386) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox388 uses offset 387. With mstart1 = 256, it writes m(643).
    ''' </summary>
    Private Sub TextBox388_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox388.LostFocus
        If TOINT(TextBox388.Text) > 0 And TOINT(TextBox388.Text) < 256 Then
            m(mstart1 + 387) = TOINT(TextBox388.Text)
            musing(mstart1 + 387) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox389 uses offset 388. With mstart1 = 512, it writes m(900).
    ''' </summary>
    Private Sub TextBox389_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox389.LostFocus
        If TOINT(TextBox389.Text) > 0 And TOINT(TextBox389.Text) < 256 Then
            m(mstart1 + 388) = TOINT(TextBox389.Text)
            musing(mstart1 + 388) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox390 uses offset 389. With mstart1 = 768, it writes m(1157).
    ''' </summary>
    Private Sub TextBox390_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox390.LostFocus
        If TOINT(TextBox390.Text) > 0 And TOINT(TextBox390.Text) < 256 Then
            m(mstart1 + 389) = TOINT(TextBox390.Text)
            musing(mstart1 + 389) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox391 uses offset 390. With mstart1 = 0, it writes m(390).
    ''' </summary>
    Private Sub TextBox391_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox391.LostFocus
        If TOINT(TextBox391.Text) > 0 And TOINT(TextBox391.Text) < 256 Then
            m(mstart1 + 390) = TOINT(TextBox391.Text)
            musing(mstart1 + 390) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox392 uses offset 391. With mstart1 = 256, it writes m(647).
    ''' </summary>
    Private Sub TextBox392_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox392.LostFocus
        If TOINT(TextBox392.Text) > 0 And TOINT(TextBox392.Text) < 256 Then
            m(mstart1 + 391) = TOINT(TextBox392.Text)
            musing(mstart1 + 391) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox393 uses offset 392. With mstart1 = 512, it writes m(904).
    ''' </summary>
    Private Sub TextBox393_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox393.LostFocus
        If TOINT(TextBox393.Text) > 0 And TOINT(TextBox393.Text) < 256 Then
            m(mstart1 + 392) = TOINT(TextBox393.Text)
            musing(mstart1 + 392) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox394 uses offset 393. With mstart1 = 768, it writes m(1161).
    ''' </summary>
    Private Sub TextBox394_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox394.LostFocus
        If TOINT(TextBox394.Text) > 0 And TOINT(TextBox394.Text) < 256 Then
            m(mstart1 + 393) = TOINT(TextBox394.Text)
            musing(mstart1 + 393) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox395 uses offset 394. With mstart1 = 0, it writes m(394).
    ''' </summary>
    Private Sub TextBox395_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox395.LostFocus
        If TOINT(TextBox395.Text) > 0 And TOINT(TextBox395.Text) < 256 Then
            m(mstart1 + 394) = TOINT(TextBox395.Text)
            musing(mstart1 + 394) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox396 uses offset 395. With mstart1 = 256, it writes m(651).
    ''' </summary>
    Private Sub TextBox396_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox396.LostFocus
        If TOINT(TextBox396.Text) > 0 And TOINT(TextBox396.Text) < 256 Then
            m(mstart1 + 395) = TOINT(TextBox396.Text)
            musing(mstart1 + 395) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox397 uses offset 396. With mstart1 = 512, it writes m(908).
    ''' </summary>
    Private Sub TextBox397_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox397.LostFocus
        If TOINT(TextBox397.Text) > 0 And TOINT(TextBox397.Text) < 256 Then
            m(mstart1 + 396) = TOINT(TextBox397.Text)
            musing(mstart1 + 396) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox398 uses offset 397. With mstart1 = 768, it writes m(1165).
    ''' </summary>
    Private Sub TextBox398_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox398.LostFocus
        If TOINT(TextBox398.Text) > 0 And TOINT(TextBox398.Text) < 256 Then
            m(mstart1 + 397) = TOINT(TextBox398.Text)
            musing(mstart1 + 397) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox399 uses offset 398. With mstart1 = 0, it writes m(398).
    ''' </summary>
    Private Sub TextBox399_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox399.LostFocus
        If TOINT(TextBox399.Text) > 0 And TOINT(TextBox399.Text) < 256 Then
            m(mstart1 + 398) = TOINT(TextBox399.Text)
            musing(mstart1 + 398) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox400 uses offset 399. With mstart1 = 256, it writes m(655). That is exactly 100 cells
    ''' past TextBox300's m(555) with the same base, because the gap between two boxes does not
    ''' depend on mstart1.
    ''' </summary>
    Private Sub TextBox400_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox400.LostFocus
        If TOINT(TextBox400.Text) > 0 And TOINT(TextBox400.Text) < 256 Then
            m(mstart1 + 399) = TOINT(TextBox400.Text)
            musing(mstart1 + 399) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox401 uses offset 400. With mstart1 = 512, it writes m(912).
    ''' </summary>
    Private Sub TextBox401_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox401.LostFocus
        If TOINT(TextBox401.Text) > 0 And TOINT(TextBox401.Text) < 256 Then
            m(mstart1 + 400) = TOINT(TextBox401.Text)
            musing(mstart1 + 400) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox402 uses offset 401. With mstart1 = 768, it writes m(1169).
    ''' </summary>
    Private Sub TextBox402_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox402.LostFocus
        If TOINT(TextBox402.Text) > 0 And TOINT(TextBox402.Text) < 256 Then
            m(mstart1 + 401) = TOINT(TextBox402.Text)
            musing(mstart1 + 401) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox403 uses offset 402. With mstart1 = 0, it writes m(402).
    ''' </summary>
    Private Sub TextBox403_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox403.LostFocus
        If TOINT(TextBox403.Text) > 0 And TOINT(TextBox403.Text) < 256 Then
            m(mstart1 + 402) = TOINT(TextBox403.Text)
            musing(mstart1 + 402) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox404 uses offset 403. With mstart1 = 256, it writes m(659).
    ''' </summary>
    Private Sub TextBox404_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox404.LostFocus
        If TOINT(TextBox404.Text) > 0 And TOINT(TextBox404.Text) < 256 Then
            m(mstart1 + 403) = TOINT(TextBox404.Text)
            musing(mstart1 + 403) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox405 uses offset 404. With mstart1 = 512, it writes m(916).
    ''' </summary>
    Private Sub TextBox405_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox405.LostFocus
        If TOINT(TextBox405.Text) > 0 And TOINT(TextBox405.Text) < 256 Then
            m(mstart1 + 404) = TOINT(TextBox405.Text)
            musing(mstart1 + 404) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox406 uses offset 405. With mstart1 = 768, it writes m(1173).
    ''' </summary>
    Private Sub TextBox406_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox406.LostFocus
        If TOINT(TextBox406.Text) > 0 And TOINT(TextBox406.Text) < 256 Then
            m(mstart1 + 405) = TOINT(TextBox406.Text)
            musing(mstart1 + 405) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox407 uses offset 406. With mstart1 = 0, it writes m(406).
    ''' </summary>
    Private Sub TextBox407_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox407.LostFocus
        If TOINT(TextBox407.Text) > 0 And TOINT(TextBox407.Text) < 256 Then
            m(mstart1 + 406) = TOINT(TextBox407.Text)
            musing(mstart1 + 406) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox408 uses offset 407. With mstart1 = 256, it writes m(663).
    ''' </summary>
    Private Sub TextBox408_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox408.LostFocus
        If TOINT(TextBox408.Text) > 0 And TOINT(TextBox408.Text) < 256 Then
            m(mstart1 + 407) = TOINT(TextBox408.Text)
            musing(mstart1 + 407) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox409 uses offset 408. With mstart1 = 512, it writes m(920).
    ''' </summary>
    Private Sub TextBox409_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox409.LostFocus
        If TOINT(TextBox409.Text) > 0 And TOINT(TextBox409.Text) < 256 Then
            m(mstart1 + 408) = TOINT(TextBox409.Text)
            musing(mstart1 + 408) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox410 uses offset 409. With mstart1 = 768, it writes m(1177).
    ''' </summary>
    Private Sub TextBox410_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox410.LostFocus
        If TOINT(TextBox410.Text) > 0 And TOINT(TextBox410.Text) < 256 Then
            m(mstart1 + 409) = TOINT(TextBox410.Text)
            musing(mstart1 + 409) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox411 uses offset 410. With mstart1 = 0, it writes m(410).
    ''' </summary>
    Private Sub TextBox411_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox411.LostFocus
        If TOINT(TextBox411.Text) > 0 And TOINT(TextBox411.Text) < 256 Then
            m(mstart1 + 410) = TOINT(TextBox411.Text)
            musing(mstart1 + 410) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox412 uses offset 411. With mstart1 = 256, it writes m(667).
    ''' </summary>
    Private Sub TextBox412_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox412.LostFocus
        If TOINT(TextBox412.Text) > 0 And TOINT(TextBox412.Text) < 256 Then
            m(mstart1 + 411) = TOINT(TextBox412.Text)
            musing(mstart1 + 411) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox413 uses offset 412. With mstart1 = 512, it writes m(924).
    ''' </summary>
    Private Sub TextBox413_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox413.LostFocus
        If TOINT(TextBox413.Text) > 0 And TOINT(TextBox413.Text) < 256 Then
            m(mstart1 + 412) = TOINT(TextBox413.Text)
            musing(mstart1 + 412) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox414 uses offset 413. With mstart1 = 768, it writes m(1181).
    ''' </summary>
    Private Sub TextBox414_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox414.LostFocus
        If TOINT(TextBox414.Text) > 0 And TOINT(TextBox414.Text) < 256 Then
            m(mstart1 + 413) = TOINT(TextBox414.Text)
            musing(mstart1 + 413) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox415 uses offset 414. With mstart1 = 0, it writes m(414).
    ''' </summary>
    Private Sub TextBox415_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox415.LostFocus
        If TOINT(TextBox415.Text) > 0 And TOINT(TextBox415.Text) < 256 Then
            m(mstart1 + 414) = TOINT(TextBox415.Text)
            musing(mstart1 + 414) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox416 uses offset 415. With mstart1 = 256, it writes m(671).
    ''' </summary>
    Private Sub TextBox416_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox416.LostFocus
        If TOINT(TextBox416.Text) > 0 And TOINT(TextBox416.Text) < 256 Then
            m(mstart1 + 415) = TOINT(TextBox416.Text)
            musing(mstart1 + 415) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox417 uses offset 416. With mstart1 = 512, it writes m(928).
    ''' </summary>
    Private Sub TextBox417_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox417.LostFocus
        If TOINT(TextBox417.Text) > 0 And TOINT(TextBox417.Text) < 256 Then
            m(mstart1 + 416) = TOINT(TextBox417.Text)
            musing(mstart1 + 416) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox418 uses offset 417. With mstart1 = 768, it writes m(1185).
    ''' </summary>
    Private Sub TextBox418_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox418.LostFocus
        If TOINT(TextBox418.Text) > 0 And TOINT(TextBox418.Text) < 256 Then
            m(mstart1 + 417) = TOINT(TextBox418.Text)
            musing(mstart1 + 417) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox419 uses offset 418, the highest in this run. With mstart1 = 256, it writes m(674),
    ''' so m and musing must each hold at least mstart1 + 419 elements, here 675, for every box in
    ''' the run to be writable.
    ''' </summary>
    Private Sub TextBox419_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox419.LostFocus
        ' As in every box above, only values from 1 to 255 pass. A value of 256 or 0 leaves the
        ' last cell of the run as it was.
        If TOINT(TextBox419.Text) > 0 And TOINT(TextBox419.Text) < 256 Then
            ' This is the store at the highest offset in the run. If mstart1 + 418 is past the end
            ' of m, only this box and any others beyond the bound throw, while lower boxes still
            ' work.
            m(mstart1 + 418) = TOINT(TextBox419.Text)
            ' The flag is set only after the store above completes. A cell at the top of the run
            ' is never marked used unless its value was actually written.
            musing(mstart1 + 418) = True
        End If
    End Sub

End Class
End Namespace
