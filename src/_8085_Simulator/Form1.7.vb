Option Strict On
Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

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
        If (TOINT(TextBox63.Text) > 0 And TOINT(TextBox63.Text) < 256) Then
            m(CInt(mstart1 + 62)) = TOINT(TextBox63.Text)
            musing(CInt(mstart1 + 62)) = True
        End If
    End Sub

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
    ''' This handler and every one after it up to TextBox139 carries no Handles clause, so losing
    ''' focus runs it only if it is attached with AddHandler. The offset rule still holds: TextBox92
    ''' writes offset 91.
    ''' </summary>
    Private Sub TextBox92_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox92.Text) > 0 And TOINT(TextBox92.Text) < 256) Then
            m(CInt(mstart1 + 91)) = TOINT(TextBox92.Text)
            musing(CInt(mstart1 + 91)) = True
        End If
    End Sub

    Private Sub TextBox93_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox93.Text) > 0 And TOINT(TextBox93.Text) < 256) Then
            m(CInt(mstart1 + 92)) = TOINT(TextBox93.Text)
            musing(CInt(mstart1 + 92)) = True
        End If
    End Sub

    Private Sub TextBox94_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox94.Text) > 0 And TOINT(TextBox94.Text) < 256) Then
            m(CInt(mstart1 + 93)) = TOINT(TextBox94.Text)
            musing(CInt(mstart1 + 93)) = True
        End If
    End Sub

    Private Sub TextBox95_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox95.Text) > 0 And TOINT(TextBox95.Text) < 256) Then
            m(CInt(mstart1 + 94)) = TOINT(TextBox95.Text)
            musing(CInt(mstart1 + 94)) = True
        End If
    End Sub

    Private Sub TextBox96_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox96.Text) > 0 And TOINT(TextBox96.Text) < 256) Then
            m(CInt(mstart1 + 95)) = TOINT(TextBox96.Text)
            musing(CInt(mstart1 + 95)) = True
        End If
    End Sub

    Private Sub TextBox97_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox97.Text) > 0 And TOINT(TextBox97.Text) < 256) Then
            m(CInt(mstart1 + 96)) = TOINT(TextBox97.Text)
            musing(CInt(mstart1 + 96)) = True
        End If
    End Sub

    Private Sub TextBox98_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox98.Text) > 0 And TOINT(TextBox98.Text) < 256) Then
            m(CInt(mstart1 + 97)) = TOINT(TextBox98.Text)
            musing(CInt(mstart1 + 97)) = True
        End If
    End Sub

    Private Sub TextBox99_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox99.Text) > 0 And TOINT(TextBox99.Text) < 256) Then
            m(CInt(mstart1 + 98)) = TOINT(TextBox99.Text)
            musing(CInt(mstart1 + 98)) = True
        End If
    End Sub

    Private Sub TextBox100_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox100.Text) > 0 And TOINT(TextBox100.Text) < 256) Then
            m(CInt(mstart1 + 99)) = TOINT(TextBox100.Text)
            musing(CInt(mstart1 + 99)) = True
        End If
    End Sub

    Private Sub TextBox101_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox101.Text) > 0 And TOINT(TextBox101.Text) < 256) Then
            m(CInt(mstart1 + 100)) = TOINT(TextBox101.Text)
            musing(CInt(mstart1 + 100)) = True
        End If
    End Sub

    Private Sub TextBox102_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox102.Text) > 0 And TOINT(TextBox102.Text) < 256) Then
            m(CInt(mstart1 + 101)) = TOINT(TextBox102.Text)
            musing(CInt(mstart1 + 101)) = True
        End If
    End Sub

    Private Sub TextBox103_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox103.Text) > 0 And TOINT(TextBox103.Text) < 256) Then
            m(CInt(mstart1 + 102)) = TOINT(TextBox103.Text)
            musing(CInt(mstart1 + 102)) = True
        End If
    End Sub

    Private Sub TextBox104_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox104.Text) > 0 And TOINT(TextBox104.Text) < 256) Then
            m(CInt(mstart1 + 103)) = TOINT(TextBox104.Text)
            musing(CInt(mstart1 + 103)) = True
        End If
    End Sub

    Private Sub TextBox105_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox105.Text) > 0 And TOINT(TextBox105.Text) < 256) Then
            m(CInt(mstart1 + 104)) = TOINT(TextBox105.Text)
            musing(CInt(mstart1 + 104)) = True
        End If
    End Sub

    Private Sub TextBox106_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox106.Text) > 0 And TOINT(TextBox106.Text) < 256) Then
            m(CInt(mstart1 + 105)) = TOINT(TextBox106.Text)
            musing(CInt(mstart1 + 105)) = True
        End If
    End Sub

    Private Sub TextBox107_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox107.Text) > 0 And TOINT(TextBox107.Text) < 256) Then
            m(CInt(mstart1 + 106)) = TOINT(TextBox107.Text)
            musing(CInt(mstart1 + 106)) = True
        End If
    End Sub

    Private Sub TextBox108_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox108.Text) > 0 And TOINT(TextBox108.Text) < 256) Then
            m(CInt(mstart1 + 107)) = TOINT(TextBox108.Text)
            musing(CInt(mstart1 + 107)) = True
        End If
    End Sub

    Private Sub TextBox109_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox109.Text) > 0 And TOINT(TextBox109.Text) < 256) Then
            m(CInt(mstart1 + 108)) = TOINT(TextBox109.Text)
            musing(CInt(mstart1 + 108)) = True
        End If
    End Sub

    Private Sub TextBox110_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox110.Text) > 0 And TOINT(TextBox110.Text) < 256) Then
            m(CInt(mstart1 + 109)) = TOINT(TextBox110.Text)
            musing(CInt(mstart1 + 109)) = True
        End If
    End Sub

    Private Sub TextBox111_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox111.Text) > 0 And TOINT(TextBox111.Text) < 256) Then
            m(CInt(mstart1 + 110)) = TOINT(TextBox111.Text)
            musing(CInt(mstart1 + 110)) = True
        End If
    End Sub

    Private Sub TextBox112_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox112.Text) > 0 And TOINT(TextBox112.Text) < 256) Then
            m(CInt(mstart1 + 111)) = TOINT(TextBox112.Text)
            musing(CInt(mstart1 + 111)) = True
        End If
    End Sub

    Private Sub TextBox113_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox113.Text) > 0 And TOINT(TextBox113.Text) < 256) Then
            m(CInt(mstart1 + 112)) = TOINT(TextBox113.Text)
            musing(CInt(mstart1 + 112)) = True
        End If
    End Sub

    Private Sub TextBox114_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox114.Text) > 0 And TOINT(TextBox114.Text) < 256) Then
            m(CInt(mstart1 + 113)) = TOINT(TextBox114.Text)
            musing(CInt(mstart1 + 113)) = True
        End If
    End Sub

    Private Sub TextBox115_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox115.Text) > 0 And TOINT(TextBox115.Text) < 256) Then
            m(CInt(mstart1 + 114)) = TOINT(TextBox115.Text)
            musing(CInt(mstart1 + 114)) = True
        End If
    End Sub

    Private Sub TextBox116_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox116.Text) > 0 And TOINT(TextBox116.Text) < 256) Then
            m(CInt(mstart1 + 115)) = TOINT(TextBox116.Text)
            musing(CInt(mstart1 + 115)) = True
        End If
    End Sub

    Private Sub TextBox117_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox117.Text) > 0 And TOINT(TextBox117.Text) < 256) Then
            m(CInt(mstart1 + 116)) = TOINT(TextBox117.Text)
            musing(CInt(mstart1 + 116)) = True
        End If
    End Sub

    Private Sub TextBox118_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox118.Text) > 0 And TOINT(TextBox118.Text) < 256) Then
            m(CInt(mstart1 + 117)) = TOINT(TextBox118.Text)
            musing(CInt(mstart1 + 117)) = True
        End If
    End Sub

    Private Sub TextBox119_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox119.Text) > 0 And TOINT(TextBox119.Text) < 256) Then
            m(CInt(mstart1 + 118)) = TOINT(TextBox119.Text)
            musing(CInt(mstart1 + 118)) = True
        End If
    End Sub

    Private Sub TextBox120_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox120.Text) > 0 And TOINT(TextBox120.Text) < 256) Then
            m(CInt(mstart1 + 119)) = TOINT(TextBox120.Text)
            musing(CInt(mstart1 + 119)) = True
        End If
    End Sub

    Private Sub TextBox121_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox121.Text) > 0 And TOINT(TextBox121.Text) < 256) Then
            m(CInt(mstart1 + 120)) = TOINT(TextBox121.Text)
            musing(CInt(mstart1 + 120)) = True
        End If
    End Sub

    Private Sub TextBox122_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox122.Text) > 0 And TOINT(TextBox122.Text) < 256) Then
            m(CInt(mstart1 + 121)) = TOINT(TextBox122.Text)
            musing(CInt(mstart1 + 121)) = True
        End If
    End Sub

    Private Sub TextBox123_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox123.Text) > 0 And TOINT(TextBox123.Text) < 256) Then
            m(CInt(mstart1 + 122)) = TOINT(TextBox123.Text)
            musing(CInt(mstart1 + 122)) = True
        End If
    End Sub

    Private Sub TextBox124_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox124.Text) > 0 And TOINT(TextBox124.Text) < 256) Then
            m(CInt(mstart1 + 123)) = TOINT(TextBox124.Text)
            musing(CInt(mstart1 + 123)) = True
        End If
    End Sub

    Private Sub TextBox125_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox125.Text) > 0 And TOINT(TextBox125.Text) < 256) Then
            m(CInt(mstart1 + 124)) = TOINT(TextBox125.Text)
            musing(CInt(mstart1 + 124)) = True
        End If
    End Sub

    Private Sub TextBox126_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox126.Text) > 0 And TOINT(TextBox126.Text) < 256) Then
            m(CInt(mstart1 + 125)) = TOINT(TextBox126.Text)
            musing(CInt(mstart1 + 125)) = True
        End If
    End Sub

    Private Sub TextBox127_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox127.Text) > 0 And TOINT(TextBox127.Text) < 256) Then
            m(CInt(mstart1 + 126)) = TOINT(TextBox127.Text)
            musing(CInt(mstart1 + 126)) = True
        End If
    End Sub

    Private Sub TextBox128_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox128.Text) > 0 And TOINT(TextBox128.Text) < 256) Then
            m(CInt(mstart1 + 127)) = TOINT(TextBox128.Text)
            musing(CInt(mstart1 + 127)) = True
        End If
    End Sub

    Private Sub TextBox129_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox129.Text) > 0 And TOINT(TextBox129.Text) < 256) Then
            m(CInt(mstart1 + 128)) = TOINT(TextBox129.Text)
            musing(CInt(mstart1 + 128)) = True
        End If
    End Sub

    Private Sub TextBox130_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox130.Text) > 0 And TOINT(TextBox130.Text) < 256) Then
            m(CInt(mstart1 + 129)) = TOINT(TextBox130.Text)
            musing(CInt(mstart1 + 129)) = True
        End If
    End Sub

    Private Sub TextBox131_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox131.Text) > 0 And TOINT(TextBox131.Text) < 256) Then
            m(CInt(mstart1 + 130)) = TOINT(TextBox131.Text)
            musing(CInt(mstart1 + 130)) = True
        End If
    End Sub

    Private Sub TextBox132_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox132.Text) > 0 And TOINT(TextBox132.Text) < 256) Then
            m(CInt(mstart1 + 131)) = TOINT(TextBox132.Text)
            musing(CInt(mstart1 + 131)) = True
        End If
    End Sub

    Private Sub TextBox133_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox133.Text) > 0 And TOINT(TextBox133.Text) < 256) Then
            m(CInt(mstart1 + 132)) = TOINT(TextBox133.Text)
            musing(CInt(mstart1 + 132)) = True
        End If
    End Sub

    Private Sub TextBox134_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox134.Text) > 0 And TOINT(TextBox134.Text) < 256) Then
            m(CInt(mstart1 + 133)) = TOINT(TextBox134.Text)
            musing(CInt(mstart1 + 133)) = True
        End If
    End Sub

    Private Sub TextBox135_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox135.Text) > 0 And TOINT(TextBox135.Text) < 256) Then
            m(CInt(mstart1 + 134)) = TOINT(TextBox135.Text)
            musing(CInt(mstart1 + 134)) = True
        End If
    End Sub

    Private Sub TextBox136_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox136.Text) > 0 And TOINT(TextBox136.Text) < 256) Then
            m(CInt(mstart1 + 135)) = TOINT(TextBox136.Text)
            musing(CInt(mstart1 + 135)) = True
        End If
    End Sub

    Private Sub TextBox137_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox137.Text) > 0 And TOINT(TextBox137.Text) < 256) Then
            m(CInt(mstart1 + 136)) = TOINT(TextBox137.Text)
            musing(CInt(mstart1 + 136)) = True
        End If
    End Sub

    Private Sub TextBox138_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox138.Text) > 0 And TOINT(TextBox138.Text) < 256) Then
            m(CInt(mstart1 + 137)) = TOINT(TextBox138.Text)
            musing(CInt(mstart1 + 137)) = True
        End If
    End Sub

    Private Sub TextBox139_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        If (TOINT(TextBox139.Text) > 0 And TOINT(TextBox139.Text) < 256) Then
            m(CInt(mstart1 + 138)) = TOINT(TextBox139.Text)
            musing(CInt(mstart1 + 138)) = True
        End If
    End Sub

    ''' <summary>
    ''' Handles clauses start again here. TextBox140 through TextBox155 run directly on LostFocus
    ''' and cover offsets 139 to 154.
    ''' </summary>
    Private Sub TextBox140_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox140.LostFocus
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

    Private Sub TextBox154_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox154.LostFocus
        If (TOINT(TextBox154.Text) > 0 And TOINT(TextBox154.Text) < 256) Then
            m(CInt(mstart1 + 153)) = TOINT(TextBox154.Text)
            musing(CInt(mstart1 + 153)) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox155 is the last cell handled here, at offset 154. Across the file the handlers cover
    ''' mstart1 + 61 through mstart1 + 154, which is 94 addresses. Both m and musing must have an
    ''' element at index mstart1 + 154 for every value mstart1 can take.
    ''' </summary>
    Private Sub TextBox155_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox155.LostFocus
        If (TOINT(TextBox155.Text) > 0 And TOINT(TextBox155.Text) < 256) Then
            m(CInt(mstart1 + 154)) = TOINT(TextBox155.Text)
            musing(CInt(mstart1 + 154)) = True
        End If
    End Sub

End Class
End Namespace
