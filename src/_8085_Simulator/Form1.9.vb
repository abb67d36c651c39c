Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This handler, like every TextBoxN handler below it, writes the box's value into the cell at
    ''' offset N minus one from mstart1. TextBox250 therefore writes offset 249 and TextBox343
    ''' writes offset 342, so this run of handlers covers 94 consecutive cells. If any one mapping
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

        If TOINT(TextBox251.Text) > 0 And TOINT(TextBox251.Text) < 256 Then
            m(mstart1 + 250) = TOINT(TextBox251.Text)

            musing(mstart1 + 250) = True
        End If

    End Sub

    Private Sub TextBox252_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox252.LostFocus

        If TOINT(TextBox252.Text) > 0 And TOINT(TextBox252.Text) < 256 Then
            m(mstart1 + 251) = TOINT(TextBox252.Text)

            musing(mstart1 + 251) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 252. With mstart1 = 0, the target is m(252).
    ''' </summary>
    Private Sub TextBox253_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox253.LostFocus

        If TOINT(TextBox253.Text) > 0 And TOINT(TextBox253.Text) < 256 Then
            m(mstart1 + 252) = TOINT(TextBox253.Text)

            musing(mstart1 + 252) = True
        End If

    End Sub

    Private Sub TextBox254_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox254.LostFocus

        If TOINT(TextBox254.Text) > 0 And TOINT(TextBox254.Text) < 256 Then
            m(mstart1 + 253) = TOINT(TextBox254.Text)

            musing(mstart1 + 253) = True
        End If

    End Sub

    Private Sub TextBox255_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox255.LostFocus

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
            m(mstart1 + 255) = TOINT(TextBox256.Text)

            musing(mstart1 + 255) = True
        End If

    End Sub

    ''' <summary>
    ''' Offset 256 is the first offset in this run that reaches 256 or more cells past mstart1. With
    ''' mstart1 = 0, this box writes m(256); with mstart1 = 256, it writes m(512).
    ''' </summary>
    Private Sub TextBox257_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox257.LostFocus

        If TOINT(TextBox257.Text) > 0 And TOINT(TextBox257.Text) < 256 Then
            ' The only things that separate this write from the one in TextBox256 are the box read
            ' and the offset.
            m(mstart1 + 256) = TOINT(TextBox257.Text)

            ' musing is indexed exactly like m, so the two arrays must stay in step for every cell
            ' a box can reach.
            musing(mstart1 + 256) = True
        End If

    End Sub

    Private Sub TextBox258_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox258.LostFocus

        If TOINT(TextBox258.Text) > 0 And TOINT(TextBox258.Text) < 256 Then
            m(mstart1 + 257) = TOINT(TextBox258.Text)

            musing(mstart1 + 257) = True
        End If

    End Sub

    Private Sub TextBox259_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox259.LostFocus

        If TOINT(TextBox259.Text) > 0 And TOINT(TextBox259.Text) < 256 Then
            m(mstart1 + 258) = TOINT(TextBox259.Text)

            musing(mstart1 + 258) = True
        End If

    End Sub

    Private Sub TextBox260_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox260.LostFocus

        If TOINT(TextBox260.Text) > 0 And TOINT(TextBox260.Text) < 256 Then
            m(mstart1 + 259) = TOINT(TextBox260.Text)

            musing(mstart1 + 259) = True
        End If

    End Sub

    Private Sub TextBox261_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox261.LostFocus

        If TOINT(TextBox261.Text) > 0 And TOINT(TextBox261.Text) < 256 Then
            m(mstart1 + 260) = TOINT(TextBox261.Text)

            musing(mstart1 + 260) = True
        End If

    End Sub

    Private Sub TextBox262_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox262.LostFocus

        If TOINT(TextBox262.Text) > 0 And TOINT(TextBox262.Text) < 256 Then
            m(mstart1 + 261) = TOINT(TextBox262.Text)

            musing(mstart1 + 261) = True
        End If

    End Sub

    Private Sub TextBox263_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox263.LostFocus

        If TOINT(TextBox263.Text) > 0 And TOINT(TextBox263.Text) < 256 Then
            m(mstart1 + 262) = TOINT(TextBox263.Text)

            musing(mstart1 + 262) = True
        End If

    End Sub

    Private Sub TextBox264_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox264.LostFocus

        If TOINT(TextBox264.Text) > 0 And TOINT(TextBox264.Text) < 256 Then
            m(mstart1 + 263) = TOINT(TextBox264.Text)

            musing(mstart1 + 263) = True
        End If

    End Sub

    Private Sub TextBox265_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox265.LostFocus

        If TOINT(TextBox265.Text) > 0 And TOINT(TextBox265.Text) < 256 Then
            m(mstart1 + 264) = TOINT(TextBox265.Text)

            musing(mstart1 + 264) = True
        End If

    End Sub

    Private Sub TextBox266_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox266.LostFocus

        If TOINT(TextBox266.Text) > 0 And TOINT(TextBox266.Text) < 256 Then
            m(mstart1 + 265) = TOINT(TextBox266.Text)

            musing(mstart1 + 265) = True
        End If

    End Sub

    Private Sub TextBox267_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox267.LostFocus

        If TOINT(TextBox267.Text) > 0 And TOINT(TextBox267.Text) < 256 Then
            m(mstart1 + 266) = TOINT(TextBox267.Text)

            musing(mstart1 + 266) = True
        End If

    End Sub

    Private Sub TextBox268_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox268.LostFocus

        If TOINT(TextBox268.Text) > 0 And TOINT(TextBox268.Text) < 256 Then
            m(mstart1 + 267) = TOINT(TextBox268.Text)

            musing(mstart1 + 267) = True
        End If

    End Sub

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

        If TOINT(TextBox270.Text) > 0 And TOINT(TextBox270.Text) < 256 Then
            m(mstart1 + 269) = TOINT(TextBox270.Text)

            musing(mstart1 + 269) = True
        End If

    End Sub

    Private Sub TextBox271_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox271.LostFocus

        If TOINT(TextBox271.Text) > 0 And TOINT(TextBox271.Text) < 256 Then
            m(mstart1 + 270) = TOINT(TextBox271.Text)

            musing(mstart1 + 270) = True
        End If

    End Sub

    Private Sub TextBox272_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox272.LostFocus

        If TOINT(TextBox272.Text) > 0 And TOINT(TextBox272.Text) < 256 Then
            m(mstart1 + 271) = TOINT(TextBox272.Text)

            musing(mstart1 + 271) = True
        End If

    End Sub

    Private Sub TextBox273_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox273.LostFocus

        If TOINT(TextBox273.Text) > 0 And TOINT(TextBox273.Text) < 256 Then
            m(mstart1 + 272) = TOINT(TextBox273.Text)

            musing(mstart1 + 272) = True
        End If

    End Sub

    Private Sub TextBox274_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox274.LostFocus

        If TOINT(TextBox274.Text) > 0 And TOINT(TextBox274.Text) < 256 Then
            m(mstart1 + 273) = TOINT(TextBox274.Text)

            musing(mstart1 + 273) = True
        End If

    End Sub

    Private Sub TextBox275_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox275.LostFocus

        If TOINT(TextBox275.Text) > 0 And TOINT(TextBox275.Text) < 256 Then
            m(mstart1 + 274) = TOINT(TextBox275.Text)

            musing(mstart1 + 274) = True
        End If

    End Sub

    Private Sub TextBox276_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox276.LostFocus

        If TOINT(TextBox276.Text) > 0 And TOINT(TextBox276.Text) < 256 Then
            m(mstart1 + 275) = TOINT(TextBox276.Text)

            musing(mstart1 + 275) = True
        End If

    End Sub

    Private Sub TextBox277_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox277.LostFocus

        If TOINT(TextBox277.Text) > 0 And TOINT(TextBox277.Text) < 256 Then
            m(mstart1 + 276) = TOINT(TextBox277.Text)

            musing(mstart1 + 276) = True
        End If

    End Sub

    Private Sub TextBox278_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox278.LostFocus

        If TOINT(TextBox278.Text) > 0 And TOINT(TextBox278.Text) < 256 Then
            m(mstart1 + 277) = TOINT(TextBox278.Text)

            musing(mstart1 + 277) = True
        End If

    End Sub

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

        If TOINT(TextBox280.Text) > 0 And TOINT(TextBox280.Text) < 256 Then
            m(mstart1 + 279) = TOINT(TextBox280.Text)

            musing(mstart1 + 279) = True
        End If

    End Sub

    Private Sub TextBox281_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox281.LostFocus

        If TOINT(TextBox281.Text) > 0 And TOINT(TextBox281.Text) < 256 Then
            m(mstart1 + 280) = TOINT(TextBox281.Text)

            musing(mstart1 + 280) = True
        End If

    End Sub

    Private Sub TextBox282_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox282.LostFocus

        If TOINT(TextBox282.Text) > 0 And TOINT(TextBox282.Text) < 256 Then
            m(mstart1 + 281) = TOINT(TextBox282.Text)

            musing(mstart1 + 281) = True
        End If

    End Sub

    Private Sub TextBox283_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox283.LostFocus

        If TOINT(TextBox283.Text) > 0 And TOINT(TextBox283.Text) < 256 Then
            m(mstart1 + 282) = TOINT(TextBox283.Text)

            musing(mstart1 + 282) = True
        End If

    End Sub

    Private Sub TextBox284_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox284.LostFocus

        If TOINT(TextBox284.Text) > 0 And TOINT(TextBox284.Text) < 256 Then
            m(mstart1 + 283) = TOINT(TextBox284.Text)

            musing(mstart1 + 283) = True
        End If

    End Sub

    Private Sub TextBox285_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox285.LostFocus

        If TOINT(TextBox285.Text) > 0 And TOINT(TextBox285.Text) < 256 Then
            m(mstart1 + 284) = TOINT(TextBox285.Text)

            musing(mstart1 + 284) = True
        End If

    End Sub

    Private Sub TextBox286_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox286.LostFocus

        If TOINT(TextBox286.Text) > 0 And TOINT(TextBox286.Text) < 256 Then
            m(mstart1 + 285) = TOINT(TextBox286.Text)

            musing(mstart1 + 285) = True
        End If

    End Sub

    Private Sub TextBox287_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox287.LostFocus

        If TOINT(TextBox287.Text) > 0 And TOINT(TextBox287.Text) < 256 Then
            m(mstart1 + 286) = TOINT(TextBox287.Text)

            musing(mstart1 + 286) = True
        End If

    End Sub

    Private Sub TextBox288_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox288.LostFocus

        If TOINT(TextBox288.Text) > 0 And TOINT(TextBox288.Text) < 256 Then
            m(mstart1 + 287) = TOINT(TextBox288.Text)

            musing(mstart1 + 287) = True
        End If

    End Sub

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

        If TOINT(TextBox290.Text) > 0 And TOINT(TextBox290.Text) < 256 Then
            m(mstart1 + 289) = TOINT(TextBox290.Text)

            musing(mstart1 + 289) = True
        End If

    End Sub

    Private Sub TextBox291_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox291.LostFocus

        If TOINT(TextBox291.Text) > 0 And TOINT(TextBox291.Text) < 256 Then
            m(mstart1 + 290) = TOINT(TextBox291.Text)

            musing(mstart1 + 290) = True
        End If

    End Sub

    Private Sub TextBox292_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox292.LostFocus

        If TOINT(TextBox292.Text) > 0 And TOINT(TextBox292.Text) < 256 Then
            m(mstart1 + 291) = TOINT(TextBox292.Text)

            musing(mstart1 + 291) = True
        End If

    End Sub

    Private Sub TextBox293_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox293.LostFocus

        If TOINT(TextBox293.Text) > 0 And TOINT(TextBox293.Text) < 256 Then
            m(mstart1 + 292) = TOINT(TextBox293.Text)

            musing(mstart1 + 292) = True
        End If

    End Sub

    Private Sub TextBox294_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox294.LostFocus

        If TOINT(TextBox294.Text) > 0 And TOINT(TextBox294.Text) < 256 Then
            m(mstart1 + 293) = TOINT(TextBox294.Text)

            musing(mstart1 + 293) = True
        End If

    End Sub

    Private Sub TextBox295_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox295.LostFocus

        If TOINT(TextBox295.Text) > 0 And TOINT(TextBox295.Text) < 256 Then
            m(mstart1 + 294) = TOINT(TextBox295.Text)

            musing(mstart1 + 294) = True
        End If

    End Sub

    Private Sub TextBox296_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox296.LostFocus

        If TOINT(TextBox296.Text) > 0 And TOINT(TextBox296.Text) < 256 Then
            m(mstart1 + 295) = TOINT(TextBox296.Text)

            musing(mstart1 + 295) = True
        End If

    End Sub

    Private Sub TextBox297_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox297.LostFocus

        If TOINT(TextBox297.Text) > 0 And TOINT(TextBox297.Text) < 256 Then
            m(mstart1 + 296) = TOINT(TextBox297.Text)

            musing(mstart1 + 296) = True
        End If

    End Sub

    Private Sub TextBox298_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox298.LostFocus

        If TOINT(TextBox298.Text) > 0 And TOINT(TextBox298.Text) < 256 Then
            m(mstart1 + 297) = TOINT(TextBox298.Text)

            musing(mstart1 + 297) = True
        End If

    End Sub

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
            m(mstart1 + 299) = TOINT(TextBox300.Text)

            musing(mstart1 + 299) = True
        End If

    End Sub

    Private Sub TextBox301_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox301.LostFocus

        If TOINT(TextBox301.Text) > 0 And TOINT(TextBox301.Text) < 256 Then
            m(mstart1 + 300) = TOINT(TextBox301.Text)

            musing(mstart1 + 300) = True
        End If

    End Sub

    Private Sub TextBox302_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox302.LostFocus

        If TOINT(TextBox302.Text) > 0 And TOINT(TextBox302.Text) < 256 Then
            m(mstart1 + 301) = TOINT(TextBox302.Text)

            musing(mstart1 + 301) = True
        End If

    End Sub

    Private Sub TextBox303_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox303.LostFocus

        If TOINT(TextBox303.Text) > 0 And TOINT(TextBox303.Text) < 256 Then
            m(mstart1 + 302) = TOINT(TextBox303.Text)

            musing(mstart1 + 302) = True
        End If

    End Sub

    Private Sub TextBox304_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox304.LostFocus

        If TOINT(TextBox304.Text) > 0 And TOINT(TextBox304.Text) < 256 Then
            m(mstart1 + 303) = TOINT(TextBox304.Text)

            musing(mstart1 + 303) = True
        End If

    End Sub

    Private Sub TextBox305_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox305.LostFocus

        If TOINT(TextBox305.Text) > 0 And TOINT(TextBox305.Text) < 256 Then
            m(mstart1 + 304) = TOINT(TextBox305.Text)

            musing(mstart1 + 304) = True
        End If

    End Sub

    Private Sub TextBox306_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox306.LostFocus

        If TOINT(TextBox306.Text) > 0 And TOINT(TextBox306.Text) < 256 Then
            m(mstart1 + 305) = TOINT(TextBox306.Text)

            musing(mstart1 + 305) = True
        End If

    End Sub

    Private Sub TextBox307_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox307.LostFocus

        If TOINT(TextBox307.Text) > 0 And TOINT(TextBox307.Text) < 256 Then
            m(mstart1 + 306) = TOINT(TextBox307.Text)

            musing(mstart1 + 306) = True
        End If

    End Sub

    Private Sub TextBox308_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox308.LostFocus

        If TOINT(TextBox308.Text) > 0 And TOINT(TextBox308.Text) < 256 Then
            m(mstart1 + 307) = TOINT(TextBox308.Text)

            musing(mstart1 + 307) = True
        End If

    End Sub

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

        If TOINT(TextBox310.Text) > 0 And TOINT(TextBox310.Text) < 256 Then
            m(mstart1 + 309) = TOINT(TextBox310.Text)

            musing(mstart1 + 309) = True
        End If

    End Sub

    Private Sub TextBox311_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox311.LostFocus

        If TOINT(TextBox311.Text) > 0 And TOINT(TextBox311.Text) < 256 Then
            m(mstart1 + 310) = TOINT(TextBox311.Text)

            musing(mstart1 + 310) = True
        End If

    End Sub

    Private Sub TextBox312_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox312.LostFocus

        If TOINT(TextBox312.Text) > 0 And TOINT(TextBox312.Text) < 256 Then
            m(mstart1 + 311) = TOINT(TextBox312.Text)

            musing(mstart1 + 311) = True
        End If

    End Sub

    Private Sub TextBox313_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox313.LostFocus

        If TOINT(TextBox313.Text) > 0 And TOINT(TextBox313.Text) < 256 Then
            m(mstart1 + 312) = TOINT(TextBox313.Text)

            musing(mstart1 + 312) = True
        End If

    End Sub

    Private Sub TextBox314_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox314.LostFocus

        If TOINT(TextBox314.Text) > 0 And TOINT(TextBox314.Text) < 256 Then
            m(mstart1 + 313) = TOINT(TextBox314.Text)

            musing(mstart1 + 313) = True
        End If

    End Sub

    Private Sub TextBox315_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox315.LostFocus

        If TOINT(TextBox315.Text) > 0 And TOINT(TextBox315.Text) < 256 Then
            m(mstart1 + 314) = TOINT(TextBox315.Text)

            musing(mstart1 + 314) = True
        End If

    End Sub

    Private Sub TextBox316_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox316.LostFocus

        If TOINT(TextBox316.Text) > 0 And TOINT(TextBox316.Text) < 256 Then
            m(mstart1 + 315) = TOINT(TextBox316.Text)

            musing(mstart1 + 315) = True
        End If

    End Sub

    Private Sub TextBox317_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox317.LostFocus

        If TOINT(TextBox317.Text) > 0 And TOINT(TextBox317.Text) < 256 Then
            m(mstart1 + 316) = TOINT(TextBox317.Text)

            musing(mstart1 + 316) = True
        End If

    End Sub

    Private Sub TextBox318_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox318.LostFocus

        If TOINT(TextBox318.Text) > 0 And TOINT(TextBox318.Text) < 256 Then
            m(mstart1 + 317) = TOINT(TextBox318.Text)

            musing(mstart1 + 317) = True
        End If

    End Sub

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

        If TOINT(TextBox320.Text) > 0 And TOINT(TextBox320.Text) < 256 Then
            m(mstart1 + 319) = TOINT(TextBox320.Text)

            musing(mstart1 + 319) = True
        End If

    End Sub

    Private Sub TextBox321_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox321.LostFocus

        If TOINT(TextBox321.Text) > 0 And TOINT(TextBox321.Text) < 256 Then
            m(mstart1 + 320) = TOINT(TextBox321.Text)

            musing(mstart1 + 320) = True
        End If

    End Sub

    Private Sub TextBox322_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox322.LostFocus

        If TOINT(TextBox322.Text) > 0 And TOINT(TextBox322.Text) < 256 Then
            m(mstart1 + 321) = TOINT(TextBox322.Text)

            musing(mstart1 + 321) = True
        End If

    End Sub

    Private Sub TextBox323_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox323.LostFocus

        If TOINT(TextBox323.Text) > 0 And TOINT(TextBox323.Text) < 256 Then
            m(mstart1 + 322) = TOINT(TextBox323.Text)

            musing(mstart1 + 322) = True
        End If

    End Sub

    Private Sub TextBox324_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox324.LostFocus

        If TOINT(TextBox324.Text) > 0 And TOINT(TextBox324.Text) < 256 Then
            m(mstart1 + 323) = TOINT(TextBox324.Text)

            musing(mstart1 + 323) = True
        End If

    End Sub

    Private Sub TextBox325_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox325.LostFocus

        If TOINT(TextBox325.Text) > 0 And TOINT(TextBox325.Text) < 256 Then
            m(mstart1 + 324) = TOINT(TextBox325.Text)

            musing(mstart1 + 324) = True
        End If

    End Sub

    Private Sub TextBox326_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox326.LostFocus

        If TOINT(TextBox326.Text) > 0 And TOINT(TextBox326.Text) < 256 Then
            m(mstart1 + 325) = TOINT(TextBox326.Text)

            musing(mstart1 + 325) = True
        End If

    End Sub

    Private Sub TextBox327_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox327.LostFocus

        If TOINT(TextBox327.Text) > 0 And TOINT(TextBox327.Text) < 256 Then
            m(mstart1 + 326) = TOINT(TextBox327.Text)

            musing(mstart1 + 326) = True
        End If

    End Sub

    Private Sub TextBox328_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox328.LostFocus

        If TOINT(TextBox328.Text) > 0 And TOINT(TextBox328.Text) < 256 Then
            m(mstart1 + 327) = TOINT(TextBox328.Text)

            musing(mstart1 + 327) = True
        End If

    End Sub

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

        If TOINT(TextBox330.Text) > 0 And TOINT(TextBox330.Text) < 256 Then
            m(mstart1 + 329) = TOINT(TextBox330.Text)

            musing(mstart1 + 329) = True
        End If

    End Sub

    Private Sub TextBox331_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox331.LostFocus

        If TOINT(TextBox331.Text) > 0 And TOINT(TextBox331.Text) < 256 Then
            m(mstart1 + 330) = TOINT(TextBox331.Text)

            musing(mstart1 + 330) = True
        End If

    End Sub

    Private Sub TextBox332_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox332.LostFocus

        If TOINT(TextBox332.Text) > 0 And TOINT(TextBox332.Text) < 256 Then
            m(mstart1 + 331) = TOINT(TextBox332.Text)

            musing(mstart1 + 331) = True
        End If

    End Sub

    Private Sub TextBox333_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox333.LostFocus

        If TOINT(TextBox333.Text) > 0 And TOINT(TextBox333.Text) < 256 Then
            m(mstart1 + 332) = TOINT(TextBox333.Text)

            musing(mstart1 + 332) = True
        End If

    End Sub

    Private Sub TextBox334_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox334.LostFocus

        If TOINT(TextBox334.Text) > 0 And TOINT(TextBox334.Text) < 256 Then
            m(mstart1 + 333) = TOINT(TextBox334.Text)

            musing(mstart1 + 333) = True
        End If

    End Sub

    Private Sub TextBox335_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox335.LostFocus

        If TOINT(TextBox335.Text) > 0 And TOINT(TextBox335.Text) < 256 Then
            m(mstart1 + 334) = TOINT(TextBox335.Text)

            musing(mstart1 + 334) = True
        End If

    End Sub

    Private Sub TextBox336_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox336.LostFocus

        If TOINT(TextBox336.Text) > 0 And TOINT(TextBox336.Text) < 256 Then
            m(mstart1 + 335) = TOINT(TextBox336.Text)

            musing(mstart1 + 335) = True
        End If

    End Sub

    Private Sub TextBox337_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox337.LostFocus

        If TOINT(TextBox337.Text) > 0 And TOINT(TextBox337.Text) < 256 Then
            m(mstart1 + 336) = TOINT(TextBox337.Text)

            musing(mstart1 + 336) = True
        End If

    End Sub

    Private Sub TextBox338_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox338.LostFocus

        If TOINT(TextBox338.Text) > 0 And TOINT(TextBox338.Text) < 256 Then
            m(mstart1 + 337) = TOINT(TextBox338.Text)

            musing(mstart1 + 337) = True
        End If

    End Sub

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

        If TOINT(TextBox340.Text) > 0 And TOINT(TextBox340.Text) < 256 Then
            m(mstart1 + 339) = TOINT(TextBox340.Text)

            musing(mstart1 + 339) = True
        End If

    End Sub

    Private Sub TextBox341_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox341.LostFocus

        If TOINT(TextBox341.Text) > 0 And TOINT(TextBox341.Text) < 256 Then
            m(mstart1 + 340) = TOINT(TextBox341.Text)

            musing(mstart1 + 340) = True
        End If

    End Sub

    Private Sub TextBox342_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox342.LostFocus

        If TOINT(TextBox342.Text) > 0 And TOINT(TextBox342.Text) < 256 Then
            m(mstart1 + 341) = TOINT(TextBox342.Text)

            musing(mstart1 + 341) = True
        End If

    End Sub

    ''' <summary>
    ''' This is the highest offset handled here, 342. m must hold at least mstart1 + 343 elements
    ''' for this box to write without going out of range. With mstart1 = 256, that means m(598) must
    ''' exist.
    ''' </summary>
    Private Sub TextBox343_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox343.LostFocus

        ' As in every handler in this run, TOINT is applied to the same box text in both
        ' comparisons and again in the store below.
        If TOINT(TextBox343.Text) > 0 And TOINT(TextBox343.Text) < 256 Then
            m(mstart1 + 342) = TOINT(TextBox343.Text)

            ' The flag is set only when the value was accepted. No handler here clears a used
            ' flag.
            musing(mstart1 + 342) = True
        End If

    End Sub

End Class
End Namespace
