Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the user leaves grid cell TextBox156, which holds the byte at offset 155 from
    ''' mstart1. Every handler in this run follows the same rule: the offset is the box number minus
    ''' one. For example, with mstart1 at 100, this cell writes index 255 and TextBox249 writes
    ''' index 348.
    ''' </summary>
    Private Sub TextBox156_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox156.LostFocus
        ' Only values from 1 through 255 pass this test. Zero, negative numbers and anything from
        ' 256 up write nothing, so the address keeps its earlier value and its musing flag. VB's
        ' And evaluates both sides, so TOINT runs twice in this test and a third time for the
        ' store below.
        If TOINT(TextBox156.Text) > 0 And TOINT(TextBox156.Text) < 256 Then
            ' The number that TOINT returns is what gets stored, and the text in the box is left
            ' exactly as typed.
            m(mstart1 + 155) = TOINT(TextBox156.Text)
            ' The flag is raised only after the value has been written at the same index. Because
            ' m and musing share one index, the two stay aligned address for address. None of
            ' these handlers ever sets the flag back to False.
            musing(mstart1 + 155) = True
        End If
    End Sub
    ''' <summary>
    ''' LostFocus fires every time the cell is left, even if it was not edited. An unchanged valid
    ''' entry is therefore written again and flagged again.
    ''' </summary>
    Private Sub TextBox157_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox157.LostFocus
        ' 255 passes because 255 < 256 holds, and 256 fails that same comparison. At the low end,
        ' 1 passes and 0 fails the first comparison.
        If TOINT(TextBox157.Text) > 0 And TOINT(TextBox157.Text) < 256 Then
            ' TextBox157 takes offset 156. With mstart1 at 0 this stores into index 156, and with
            ' mstart1 at 512 it stores into index 668.
            m(mstart1 + 156) = TOINT(TextBox157.Text)
            ' This offset must match the one on the line above. If they differ, the value lands at
            ' one address while a different address is marked as in use.
            musing(mstart1 + 156) = True
        End If

    End Sub
    ''' <summary>
    ''' The Handles clause ties this method to TextBox158's LostFocus event, and VB requires
    ''' TextBox158 to be a WithEvents field for the clause to compile. If the control is renamed,
    ''' this clause has to change with it.
    ''' </summary>
    Private Sub TextBox158_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox158.LostFocus
        ' A TOINT result of 300 satisfies the first comparison but not the second. The whole If is
        ' then False, and neither m nor musing is touched.
        If TOINT(TextBox158.Text) > 0 And TOINT(TextBox158.Text) < 256 Then
            ' Offset 157 pairs with TextBox158, so mstart1 at 1000 gives index 1157.
            m(mstart1 + 157) = TOINT(TextBox158.Text)
            ' Only index mstart1 + 157 is flagged here. The flags at the neighbouring addresses,
            ' written by TextBox157 and TextBox159, keep whatever they held.
            musing(mstart1 + 157) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox159 takes offset 158. The sender and e arguments are not read, so the handler always
    ''' works on TextBox159 by name, whatever object raised the event.
    ''' </summary>
    Private Sub TextBox159_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox159.LostFocus
        ' When this test fails, TOINT has run twice and nothing else happens. When it passes, a
        ' third call supplies the value that is stored.
        If TOINT(TextBox159.Text) > 0 And TOINT(TextBox159.Text) < 256 Then
            ' mstart1 is read anew on each event, not fixed when the form loads. If mstart1
            ' changes between two edits, the same cell writes to a different index.
            m(mstart1 + 158) = TOINT(TextBox159.Text)
            ' After this line both arrays agree at mstart1 + 158: m holds a value from 1 to 255
            ' and musing holds True.
            musing(mstart1 + 158) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox160 takes offset 159. With mstart1 at 256, the byte lands at index 415.
    ''' </summary>
    Private Sub TextBox160_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox160.LostFocus
        If TOINT(TextBox160.Text) > 0 And TOINT(TextBox160.Text) < 256 Then
            m(mstart1 + 159) = TOINT(TextBox160.Text)
            musing(mstart1 + 159) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox161 takes offset 160. This is one past the 160th handler-free offset gap, so with
    ''' mstart1 at 0 it writes index 160.
    ''' </summary>
    Private Sub TextBox161_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox161.LostFocus
        If TOINT(TextBox161.Text) > 0 And TOINT(TextBox161.Text) < 256 Then
            m(mstart1 + 160) = TOINT(TextBox161.Text)
            musing(mstart1 + 160) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox162 takes offset 161. With mstart1 at 4096, the write goes to index 4257.
    ''' </summary>
    Private Sub TextBox162_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox162.LostFocus
        If TOINT(TextBox162.Text) > 0 And TOINT(TextBox162.Text) < 256 Then
            m(mstart1 + 161) = TOINT(TextBox162.Text)
            musing(mstart1 + 161) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox163 takes offset 162. An entry that converts to 128 passes both comparisons and is
    ''' stored as 128 at mstart1 + 162.
    ''' </summary>
    Private Sub TextBox163_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox163.LostFocus
        If TOINT(TextBox163.Text) > 0 And TOINT(TextBox163.Text) < 256 Then
            m(mstart1 + 162) = TOINT(TextBox163.Text)
            musing(mstart1 + 162) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox164 takes offset 163. Typing the same number the address already holds still rewrites
    ''' m and sets musing again.
    ''' </summary>
    Private Sub TextBox164_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox164.LostFocus
        If TOINT(TextBox164.Text) > 0 And TOINT(TextBox164.Text) < 256 Then
            m(mstart1 + 163) = TOINT(TextBox164.Text)
            musing(mstart1 + 163) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox165 takes offset 164. With mstart1 at 50, the byte goes to index 214.
    ''' </summary>
    Private Sub TextBox165_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox165.LostFocus
        If TOINT(TextBox165.Text) > 0 And TOINT(TextBox165.Text) < 256 Then
            m(mstart1 + 164) = TOINT(TextBox165.Text)
            musing(mstart1 + 164) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox166 takes offset 165. WinForms raises LostFocus on the form's UI thread, so these
    ''' handlers run one after another and never overlap while updating m and musing.
    ''' </summary>
    Private Sub TextBox166_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox166.LostFocus
        If TOINT(TextBox166.Text) > 0 And TOINT(TextBox166.Text) < 256 Then
            m(mstart1 + 165) = TOINT(TextBox166.Text)
            musing(mstart1 + 165) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox167 takes offset 166. With mstart1 at 1000, index 1166 is written and flagged.
    ''' </summary>
    Private Sub TextBox167_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox167.LostFocus
        If TOINT(TextBox167.Text) > 0 And TOINT(TextBox167.Text) < 256 Then
            m(mstart1 + 166) = TOINT(TextBox167.Text)
            musing(mstart1 + 166) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox168 takes offset 167. A rejected entry stays visible in the box while m keeps its
    ''' earlier byte, so the grid can show text that differs from the stored value.
    ''' </summary>
    Private Sub TextBox168_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox168.LostFocus
        If TOINT(TextBox168.Text) > 0 And TOINT(TextBox168.Text) < 256 Then
            m(mstart1 + 167) = TOINT(TextBox168.Text)
            musing(mstart1 + 167) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox169 takes offset 168. With mstart1 at 8192, the write goes to index 8360.
    ''' </summary>
    Private Sub TextBox169_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox169.LostFocus
        If TOINT(TextBox169.Text) > 0 And TOINT(TextBox169.Text) < 256 Then
            m(mstart1 + 168) = TOINT(TextBox169.Text)
            musing(mstart1 + 168) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox170 takes offset 169. The conversion result must be an integer in 1..255 for the
    ''' store to run; a result of 255 lands at mstart1 + 169 unchanged.
    ''' </summary>
    Private Sub TextBox170_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox170.LostFocus
        If TOINT(TextBox170.Text) > 0 And TOINT(TextBox170.Text) < 256 Then
            m(mstart1 + 169) = TOINT(TextBox170.Text)
            musing(mstart1 + 169) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox171 takes offset 170. With mstart1 at 300, this writes index 470.
    ''' </summary>
    Private Sub TextBox171_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox171.LostFocus
        If TOINT(TextBox171.Text) > 0 And TOINT(TextBox171.Text) < 256 Then
            m(mstart1 + 170) = TOINT(TextBox171.Text)
            musing(mstart1 + 170) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox172 takes offset 171. With mstart1 at 0, this writes index 171.
    ''' </summary>
    Private Sub TextBox172_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox172.LostFocus
        If TOINT(TextBox172.Text) > 0 And TOINT(TextBox172.Text) < 256 Then
            m(mstart1 + 171) = TOINT(TextBox172.Text)
            musing(mstart1 + 171) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox173 takes offset 172. With mstart1 at 2048, the store lands on index 2220.
    ''' </summary>
    Private Sub TextBox173_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox173.LostFocus
        If TOINT(TextBox173.Text) > 0 And TOINT(TextBox173.Text) < 256 Then
            m(mstart1 + 172) = TOINT(TextBox173.Text)
            musing(mstart1 + 172) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox174 takes offset 173. Only the one index mstart1 + 173 changes; no loop or shared
    ''' helper writes any other address.
    ''' </summary>
    Private Sub TextBox174_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox174.LostFocus
        If TOINT(TextBox174.Text) > 0 And TOINT(TextBox174.Text) < 256 Then
            m(mstart1 + 173) = TOINT(TextBox174.Text)
            musing(mstart1 + 173) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox175 takes offset 174. With mstart1 at 100, the byte goes to index 274.
    ''' </summary>
    Private Sub TextBox175_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox175.LostFocus
        If TOINT(TextBox175.Text) > 0 And TOINT(TextBox175.Text) < 256 Then
            m(mstart1 + 174) = TOINT(TextBox175.Text)
            musing(mstart1 + 174) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox176 takes offset 175. With mstart1 at 16, index 191 is written.
    ''' </summary>
    Private Sub TextBox176_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox176.LostFocus
        If TOINT(TextBox176.Text) > 0 And TOINT(TextBox176.Text) < 256 Then
            m(mstart1 + 175) = TOINT(TextBox176.Text)
            musing(mstart1 + 175) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox177 takes offset 176. With mstart1 at 4096, this writes index 4272.
    ''' </summary>
    Private Sub TextBox177_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox177.LostFocus
        If TOINT(TextBox177.Text) > 0 And TOINT(TextBox177.Text) < 256 Then
            m(mstart1 + 176) = TOINT(TextBox177.Text)
            musing(mstart1 + 176) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox178 takes offset 177. If the test fails, musing at this index keeps its previous
    ''' state, whether True from an earlier entry or its initial value.
    ''' </summary>
    Private Sub TextBox178_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox178.LostFocus
        If TOINT(TextBox178.Text) > 0 And TOINT(TextBox178.Text) < 256 Then
            m(mstart1 + 177) = TOINT(TextBox178.Text)
            musing(mstart1 + 177) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox179 takes offset 178. With mstart1 at 500, index 678 is written.
    ''' </summary>
    Private Sub TextBox179_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox179.LostFocus
        If TOINT(TextBox179.Text) > 0 And TOINT(TextBox179.Text) < 256 Then
            m(mstart1 + 178) = TOINT(TextBox179.Text)
            musing(mstart1 + 178) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox180 takes offset 179. With mstart1 at 0, index 179 is written.
    ''' </summary>
    Private Sub TextBox180_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox180.LostFocus
        If TOINT(TextBox180.Text) > 0 And TOINT(TextBox180.Text) < 256 Then
            m(mstart1 + 179) = TOINT(TextBox180.Text)
            musing(mstart1 + 179) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox181 takes offset 180. With mstart1 at 1024, the byte lands at index 1204.
    ''' </summary>
    Private Sub TextBox181_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox181.LostFocus
        If TOINT(TextBox181.Text) > 0 And TOINT(TextBox181.Text) < 256 Then
            m(mstart1 + 180) = TOINT(TextBox181.Text)
            musing(mstart1 + 180) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox182 takes offset 181. Writing m before musing means a True flag at this index is only
    ''' ever set after a value has been stored there.
    ''' </summary>
    Private Sub TextBox182_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox182.LostFocus
        If TOINT(TextBox182.Text) > 0 And TOINT(TextBox182.Text) < 256 Then
            m(mstart1 + 181) = TOINT(TextBox182.Text)
            musing(mstart1 + 181) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox183 takes offset 182. With mstart1 at 200, this writes index 382.
    ''' </summary>
    Private Sub TextBox183_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox183.LostFocus
        If TOINT(TextBox183.Text) > 0 And TOINT(TextBox183.Text) < 256 Then
            m(mstart1 + 182) = TOINT(TextBox183.Text)
            musing(mstart1 + 182) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox184 takes offset 183. With mstart1 at 8192, this writes index 8375.
    ''' </summary>
    Private Sub TextBox184_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox184.LostFocus
        If TOINT(TextBox184.Text) > 0 And TOINT(TextBox184.Text) < 256 Then
            m(mstart1 + 183) = TOINT(TextBox184.Text)
            musing(mstart1 + 183) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox185 takes offset 184. A result of 0 fails the first comparison, so this address
    ''' cannot be given 0 from this cell.
    ''' </summary>
    Private Sub TextBox185_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox185.LostFocus
        If TOINT(TextBox185.Text) > 0 And TOINT(TextBox185.Text) < 256 Then
            m(mstart1 + 184) = TOINT(TextBox185.Text)
            musing(mstart1 + 184) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox186 takes offset 185. With mstart1 at 70, the write goes to index 255.
    ''' </summary>
    Private Sub TextBox186_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox186.LostFocus
        If TOINT(TextBox186.Text) > 0 And TOINT(TextBox186.Text) < 256 Then
            m(mstart1 + 185) = TOINT(TextBox186.Text)
            musing(mstart1 + 185) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox187 takes offset 186. With mstart1 at 1000, index 1186 is written.
    ''' </summary>
    Private Sub TextBox187_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox187.LostFocus
        If TOINT(TextBox187.Text) > 0 And TOINT(TextBox187.Text) < 256 Then
            m(mstart1 + 186) = TOINT(TextBox187.Text)
            musing(mstart1 + 186) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox188 takes offset 187. With mstart1 at 0, index 187 is written.
    ''' </summary>
    Private Sub TextBox188_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox188.LostFocus
        If TOINT(TextBox188.Text) > 0 And TOINT(TextBox188.Text) < 256 Then
            m(mstart1 + 187) = TOINT(TextBox188.Text)
            musing(mstart1 + 187) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox189 takes offset 188. With mstart1 at 4096, the byte goes to index 4284.
    ''' </summary>
    Private Sub TextBox189_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox189.LostFocus
        If TOINT(TextBox189.Text) > 0 And TOINT(TextBox189.Text) < 256 Then
            m(mstart1 + 188) = TOINT(TextBox189.Text)
            musing(mstart1 + 188) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox190 takes offset 189. If TextBox190 loses focus twice without an edit in between, the
    ''' same value is stored twice at mstart1 + 189.
    ''' </summary>
    Private Sub TextBox190_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox190.LostFocus
        If TOINT(TextBox190.Text) > 0 And TOINT(TextBox190.Text) < 256 Then
            m(mstart1 + 189) = TOINT(TextBox190.Text)
            musing(mstart1 + 189) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox191 takes offset 190. With mstart1 at 65, this writes index 255.
    ''' </summary>
    Private Sub TextBox191_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox191.LostFocus
        If TOINT(TextBox191.Text) > 0 And TOINT(TextBox191.Text) < 256 Then
            m(mstart1 + 190) = TOINT(TextBox191.Text)
            musing(mstart1 + 190) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox192 takes offset 191. With mstart1 at 2000, index 2191 is written.
    ''' </summary>
    Private Sub TextBox192_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox192.LostFocus
        If TOINT(TextBox192.Text) > 0 And TOINT(TextBox192.Text) < 256 Then
            m(mstart1 + 191) = TOINT(TextBox192.Text)
            musing(mstart1 + 191) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox193 takes offset 192. With mstart1 at 0, this writes index 192.
    ''' </summary>
    Private Sub TextBox193_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox193.LostFocus
        If TOINT(TextBox193.Text) > 0 And TOINT(TextBox193.Text) < 256 Then
            m(mstart1 + 192) = TOINT(TextBox193.Text)
            musing(mstart1 + 192) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox194 takes offset 193. With mstart1 at 512, this writes index 705.
    ''' </summary>
    Private Sub TextBox194_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox194.LostFocus
        If TOINT(TextBox194.Text) > 0 And TOINT(TextBox194.Text) < 256 Then
            m(mstart1 + 193) = TOINT(TextBox194.Text)
            musing(mstart1 + 193) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox195 takes offset 194. Each of the three TOINT calls here reads the same
    ''' TextBox195.Text, so the tested value and the stored value come from the same text.
    ''' </summary>
    Private Sub TextBox195_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox195.LostFocus
        If TOINT(TextBox195.Text) > 0 And TOINT(TextBox195.Text) < 256 Then
            m(mstart1 + 194) = TOINT(TextBox195.Text)
            musing(mstart1 + 194) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox196 takes offset 195. With mstart1 at 1000, index 1195 is written.
    ''' </summary>
    Private Sub TextBox196_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox196.LostFocus
        If TOINT(TextBox196.Text) > 0 And TOINT(TextBox196.Text) < 256 Then
            m(mstart1 + 195) = TOINT(TextBox196.Text)
            musing(mstart1 + 195) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox197 takes offset 196. With mstart1 at 300, this writes index 496.
    ''' </summary>
    Private Sub TextBox197_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox197.LostFocus
        If TOINT(TextBox197.Text) > 0 And TOINT(TextBox197.Text) < 256 Then
            m(mstart1 + 196) = TOINT(TextBox197.Text)
            musing(mstart1 + 196) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox198 takes offset 197. With mstart1 at 8192, the byte lands at index 8389.
    ''' </summary>
    Private Sub TextBox198_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox198.LostFocus
        If TOINT(TextBox198.Text) > 0 And TOINT(TextBox198.Text) < 256 Then
            m(mstart1 + 197) = TOINT(TextBox198.Text)
            musing(mstart1 + 197) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox199 takes offset 198. With mstart1 at 0, index 198 is written.
    ''' </summary>
    Private Sub TextBox199_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox199.LostFocus
        If TOINT(TextBox199.Text) > 0 And TOINT(TextBox199.Text) < 256 Then
            m(mstart1 + 198) = TOINT(TextBox199.Text)
            musing(mstart1 + 198) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox200 takes offset 199. With mstart1 at 100, this writes index 299.
    ''' </summary>
    Private Sub TextBox200_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox200.LostFocus
        If TOINT(TextBox200.Text) > 0 And TOINT(TextBox200.Text) < 256 Then
            m(mstart1 + 199) = TOINT(TextBox200.Text)
            musing(mstart1 + 199) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox201 takes offset 200. With mstart1 at 4096, index 4296 is written.
    ''' </summary>
    Private Sub TextBox201_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox201.LostFocus
        If TOINT(TextBox201.Text) > 0 And TOINT(TextBox201.Text) < 256 Then
            m(mstart1 + 200) = TOINT(TextBox201.Text)
            musing(mstart1 + 200) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox202 takes offset 201. Because m and musing are indexed by the same expression, a
    ''' change to the offset here must be made on both lines inside.
    ''' </summary>
    Private Sub TextBox202_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox202.LostFocus
        If TOINT(TextBox202.Text) > 0 And TOINT(TextBox202.Text) < 256 Then
            m(mstart1 + 201) = TOINT(TextBox202.Text)
            musing(mstart1 + 201) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox203 takes offset 202. With mstart1 at 53, this writes index 255.
    ''' </summary>
    Private Sub TextBox203_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox203.LostFocus
        If TOINT(TextBox203.Text) > 0 And TOINT(TextBox203.Text) < 256 Then
            m(mstart1 + 202) = TOINT(TextBox203.Text)
            musing(mstart1 + 202) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox204 takes offset 203. With mstart1 at 1024, the byte goes to index 1227.
    ''' </summary>
    Private Sub TextBox204_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox204.LostFocus
        If TOINT(TextBox204.Text) > 0 And TOINT(TextBox204.Text) < 256 Then
            m(mstart1 + 203) = TOINT(TextBox204.Text)
            musing(mstart1 + 203) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox205 takes offset 204. With mstart1 at 0, this writes index 204.
    ''' </summary>
    Private Sub TextBox205_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox205.LostFocus
        If TOINT(TextBox205.Text) > 0 And TOINT(TextBox205.Text) < 256 Then
            m(mstart1 + 204) = TOINT(TextBox205.Text)
            musing(mstart1 + 204) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox206 takes offset 205. With mstart1 at 600, index 805 is written.
    ''' </summary>
    Private Sub TextBox206_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox206.LostFocus
        If TOINT(TextBox206.Text) > 0 And TOINT(TextBox206.Text) < 256 Then
            m(mstart1 + 205) = TOINT(TextBox206.Text)
            musing(mstart1 + 205) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox207 takes offset 206. With mstart1 at 2048, the write goes to index 2254.
    ''' </summary>
    Private Sub TextBox207_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox207.LostFocus
        If TOINT(TextBox207.Text) > 0 And TOINT(TextBox207.Text) < 256 Then
            m(mstart1 + 206) = TOINT(TextBox207.Text)
            musing(mstart1 + 206) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox208 takes offset 207. A result of 1 is the smallest accepted and is stored as 1 at
    ''' mstart1 + 207.
    ''' </summary>
    Private Sub TextBox208_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox208.LostFocus
        If TOINT(TextBox208.Text) > 0 And TOINT(TextBox208.Text) < 256 Then
            m(mstart1 + 207) = TOINT(TextBox208.Text)
            musing(mstart1 + 207) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox209 takes offset 208. With mstart1 at 8192, index 8400 is written.
    ''' </summary>
    Private Sub TextBox209_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox209.LostFocus
        If TOINT(TextBox209.Text) > 0 And TOINT(TextBox209.Text) < 256 Then
            m(mstart1 + 208) = TOINT(TextBox209.Text)
            musing(mstart1 + 208) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox210 takes offset 209. With mstart1 at 46, this writes index 255.
    ''' </summary>
    Private Sub TextBox210_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox210.LostFocus
        If TOINT(TextBox210.Text) > 0 And TOINT(TextBox210.Text) < 256 Then
            m(mstart1 + 209) = TOINT(TextBox210.Text)
            musing(mstart1 + 209) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox211 takes offset 210. With mstart1 at 0, index 210 is written.
    ''' </summary>
    Private Sub TextBox211_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox211.LostFocus
        If TOINT(TextBox211.Text) > 0 And TOINT(TextBox211.Text) < 256 Then
            m(mstart1 + 210) = TOINT(TextBox211.Text)
            musing(mstart1 + 210) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox212 takes offset 211. With mstart1 at 1000, the byte lands at index 1211.
    ''' </summary>
    Private Sub TextBox212_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox212.LostFocus
        If TOINT(TextBox212.Text) > 0 And TOINT(TextBox212.Text) < 256 Then
            m(mstart1 + 211) = TOINT(TextBox212.Text)
            musing(mstart1 + 211) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox213 takes offset 212. With mstart1 at 4096, index 4308 is written.
    ''' </summary>
    Private Sub TextBox213_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox213.LostFocus
        If TOINT(TextBox213.Text) > 0 And TOINT(TextBox213.Text) < 256 Then
            m(mstart1 + 212) = TOINT(TextBox213.Text)
            musing(mstart1 + 212) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox214 takes offset 213. The handler returns nothing and shows no message, so a rejected
    ''' entry leaves no sign except the unchanged values in m and musing.
    ''' </summary>
    Private Sub TextBox214_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox214.LostFocus
        If TOINT(TextBox214.Text) > 0 And TOINT(TextBox214.Text) < 256 Then
            m(mstart1 + 213) = TOINT(TextBox214.Text)
            musing(mstart1 + 213) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox215 takes offset 214. With mstart1 at 256, this writes index 470.
    ''' </summary>
    Private Sub TextBox215_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox215.LostFocus
        If TOINT(TextBox215.Text) > 0 And TOINT(TextBox215.Text) < 256 Then
            m(mstart1 + 214) = TOINT(TextBox215.Text)
            musing(mstart1 + 214) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox216 takes offset 215. With mstart1 at 40, index 255 is written.
    ''' </summary>
    Private Sub TextBox216_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox216.LostFocus
        If TOINT(TextBox216.Text) > 0 And TOINT(TextBox216.Text) < 256 Then
            m(mstart1 + 215) = TOINT(TextBox216.Text)
            musing(mstart1 + 215) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox217 takes offset 216. With mstart1 at 0, this writes index 216.
    ''' </summary>
    Private Sub TextBox217_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox217.LostFocus
        If TOINT(TextBox217.Text) > 0 And TOINT(TextBox217.Text) < 256 Then
            m(mstart1 + 216) = TOINT(TextBox217.Text)
            musing(mstart1 + 216) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox218 takes offset 217. With mstart1 at 2000, the write goes to index 2217.
    ''' </summary>
    Private Sub TextBox218_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox218.LostFocus
        If TOINT(TextBox218.Text) > 0 And TOINT(TextBox218.Text) < 256 Then
            m(mstart1 + 217) = TOINT(TextBox218.Text)
            musing(mstart1 + 217) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox219 takes offset 218. With mstart1 at 512, index 730 is written.
    ''' </summary>
    Private Sub TextBox219_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox219.LostFocus
        If TOINT(TextBox219.Text) > 0 And TOINT(TextBox219.Text) < 256 Then
            m(mstart1 + 218) = TOINT(TextBox219.Text)
            musing(mstart1 + 218) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox220 takes offset 219. With mstart1 at 8192, this writes index 8411.
    ''' </summary>
    Private Sub TextBox220_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox220.LostFocus
        If TOINT(TextBox220.Text) > 0 And TOINT(TextBox220.Text) < 256 Then
            m(mstart1 + 219) = TOINT(TextBox220.Text)
            musing(mstart1 + 219) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox221 takes offset 220. With mstart1 at 35, the byte lands at index 255.
    ''' </summary>
    Private Sub TextBox221_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox221.LostFocus
        If TOINT(TextBox221.Text) > 0 And TOINT(TextBox221.Text) < 256 Then
            m(mstart1 + 220) = TOINT(TextBox221.Text)
            musing(mstart1 + 220) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox222 takes offset 221. Several boxes across the grid can resolve to one index only
    ''' when their offsets match, and within this run every offset is different.
    ''' </summary>
    Private Sub TextBox222_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox222.LostFocus
        If TOINT(TextBox222.Text) > 0 And TOINT(TextBox222.Text) < 256 Then
            m(mstart1 + 221) = TOINT(TextBox222.Text)
            musing(mstart1 + 221) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox223 takes offset 222. With mstart1 at 1000, index 1222 is written.
    ''' </summary>
    Private Sub TextBox223_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox223.LostFocus
        If TOINT(TextBox223.Text) > 0 And TOINT(TextBox223.Text) < 256 Then
            m(mstart1 + 222) = TOINT(TextBox223.Text)
            musing(mstart1 + 222) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox224 takes offset 223. With mstart1 at 0, this writes index 223.
    ''' </summary>
    Private Sub TextBox224_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox224.LostFocus
        If TOINT(TextBox224.Text) > 0 And TOINT(TextBox224.Text) < 256 Then
            m(mstart1 + 223) = TOINT(TextBox224.Text)
            musing(mstart1 + 223) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox225 takes offset 224. With mstart1 at 4096, index 4320 is written.
    ''' </summary>
    Private Sub TextBox225_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox225.LostFocus
        If TOINT(TextBox225.Text) > 0 And TOINT(TextBox225.Text) < 256 Then
            m(mstart1 + 224) = TOINT(TextBox225.Text)
            musing(mstart1 + 224) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox226 takes offset 225. With mstart1 at 30, the write goes to index 255.
    ''' </summary>
    Private Sub TextBox226_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox226.LostFocus
        If TOINT(TextBox226.Text) > 0 And TOINT(TextBox226.Text) < 256 Then
            m(mstart1 + 225) = TOINT(TextBox226.Text)
            musing(mstart1 + 225) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox227 takes offset 226. With mstart1 at 1024, this writes index 1250.
    ''' </summary>
    Private Sub TextBox227_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox227.LostFocus
        If TOINT(TextBox227.Text) > 0 And TOINT(TextBox227.Text) < 256 Then
            m(mstart1 + 226) = TOINT(TextBox227.Text)
            musing(mstart1 + 226) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox228 takes offset 227. With mstart1 at 300, index 527 is written.
    ''' </summary>
    Private Sub TextBox228_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox228.LostFocus
        If TOINT(TextBox228.Text) > 0 And TOINT(TextBox228.Text) < 256 Then
            m(mstart1 + 227) = TOINT(TextBox228.Text)
            musing(mstart1 + 227) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox229 takes offset 228. With mstart1 at 8192, this writes index 8420.
    ''' </summary>
    Private Sub TextBox229_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox229.LostFocus
        If TOINT(TextBox229.Text) > 0 And TOINT(TextBox229.Text) < 256 Then
            m(mstart1 + 228) = TOINT(TextBox229.Text)
            musing(mstart1 + 228) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox230 takes offset 229. With mstart1 at 0, index 229 is written.
    ''' </summary>
    Private Sub TextBox230_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox230.LostFocus
        If TOINT(TextBox230.Text) > 0 And TOINT(TextBox230.Text) < 256 Then
            m(mstart1 + 229) = TOINT(TextBox230.Text)
            musing(mstart1 + 229) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox231 takes offset 230. With mstart1 at 2048, the byte lands at index 2278.
    ''' </summary>
    Private Sub TextBox231_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox231.LostFocus
        If TOINT(TextBox231.Text) > 0 And TOINT(TextBox231.Text) < 256 Then
            m(mstart1 + 230) = TOINT(TextBox231.Text)
            musing(mstart1 + 230) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox232 takes offset 231. With mstart1 at 24, this writes index 255.
    ''' </summary>
    Private Sub TextBox232_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox232.LostFocus
        If TOINT(TextBox232.Text) > 0 And TOINT(TextBox232.Text) < 256 Then
            m(mstart1 + 231) = TOINT(TextBox232.Text)
            musing(mstart1 + 231) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox233 takes offset 232. With mstart1 at 1000, index 1232 is written.
    ''' </summary>
    Private Sub TextBox233_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox233.LostFocus
        If TOINT(TextBox233.Text) > 0 And TOINT(TextBox233.Text) < 256 Then
            m(mstart1 + 232) = TOINT(TextBox233.Text)
            musing(mstart1 + 232) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox234 takes offset 233. With mstart1 at 4096, this writes index 4329.
    ''' </summary>
    Private Sub TextBox234_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox234.LostFocus
        If TOINT(TextBox234.Text) > 0 And TOINT(TextBox234.Text) < 256 Then
            m(mstart1 + 233) = TOINT(TextBox234.Text)
            musing(mstart1 + 233) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox235 takes offset 234. With mstart1 at 0, index 234 is written.
    ''' </summary>
    Private Sub TextBox235_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox235.LostFocus
        If TOINT(TextBox235.Text) > 0 And TOINT(TextBox235.Text) < 256 Then
            m(mstart1 + 234) = TOINT(TextBox235.Text)
            musing(mstart1 + 234) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox236 takes offset 235. With mstart1 at 20, the write goes to index 255.
    ''' </summary>
    Private Sub TextBox236_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox236.LostFocus
        If TOINT(TextBox236.Text) > 0 And TOINT(TextBox236.Text) < 256 Then
            m(mstart1 + 235) = TOINT(TextBox236.Text)
            musing(mstart1 + 235) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox237 takes offset 236. With mstart1 at 512, this writes index 748.
    ''' </summary>
    Private Sub TextBox237_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox237.LostFocus
        If TOINT(TextBox237.Text) > 0 And TOINT(TextBox237.Text) < 256 Then
            m(mstart1 + 236) = TOINT(TextBox237.Text)
            musing(mstart1 + 236) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox238 takes offset 237. With mstart1 at 8192, index 8429 is written.
    ''' </summary>
    Private Sub TextBox238_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox238.LostFocus
        If TOINT(TextBox238.Text) > 0 And TOINT(TextBox238.Text) < 256 Then
            m(mstart1 + 237) = TOINT(TextBox238.Text)
            musing(mstart1 + 237) = True
        End If
    End Sub
    ''' <summary>
    ''' TextBox239 takes offset 238. With mstart1 at 100, this writes index 338.
    ''' </summary>
    Private Sub TextBox239_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox239.LostFocus
        If TOINT(TextBox239.Text) > 0 And TOINT(TextBox239.Text) < 256 Then
            m(mstart1 + 238) = TOINT(TextBox239.Text)
            musing(mstart1 + 238) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox240 takes offset 239. With mstart1 at 16, the byte lands at index 255.
    ''' </summary>
    Private Sub TextBox240_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox240.LostFocus
        If TOINT(TextBox240.Text) > 0 And TOINT(TextBox240.Text) < 256 Then
            m(mstart1 + 239) = TOINT(TextBox240.Text)
            musing(mstart1 + 239) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox241 takes offset 240. With mstart1 at 0, index 240 is written.
    ''' </summary>
    Private Sub TextBox241_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox241.LostFocus
        If TOINT(TextBox241.Text) > 0 And TOINT(TextBox241.Text) < 256 Then
            m(mstart1 + 240) = TOINT(TextBox241.Text)
            musing(mstart1 + 240) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox242 takes offset 241. With mstart1 at 1024, this writes index 1265.
    ''' </summary>
    Private Sub TextBox242_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox242.LostFocus
        If TOINT(TextBox242.Text) > 0 And TOINT(TextBox242.Text) < 256 Then
            m(mstart1 + 241) = TOINT(TextBox242.Text)
            musing(mstart1 + 241) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox243 takes offset 242. With mstart1 at 4096, index 4338 is written.
    ''' </summary>
    Private Sub TextBox243_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox243.LostFocus
        If TOINT(TextBox243.Text) > 0 And TOINT(TextBox243.Text) < 256 Then
            m(mstart1 + 242) = TOINT(TextBox243.Text)
            musing(mstart1 + 242) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox244 takes offset 243. With mstart1 at 12, the write goes to index 255.
    ''' </summary>
    Private Sub TextBox244_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox244.LostFocus
        If TOINT(TextBox244.Text) > 0 And TOINT(TextBox244.Text) < 256 Then
            m(mstart1 + 243) = TOINT(TextBox244.Text)
            musing(mstart1 + 243) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox245 takes offset 244. With mstart1 at 2000, this writes index 2244.
    ''' </summary>
    Private Sub TextBox245_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox245.LostFocus
        If TOINT(TextBox245.Text) > 0 And TOINT(TextBox245.Text) < 256 Then
            m(mstart1 + 244) = TOINT(TextBox245.Text)
            musing(mstart1 + 244) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox246 takes offset 245. With mstart1 at 8192, index 8437 is written.
    ''' </summary>
    Private Sub TextBox246_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox246.LostFocus
        If TOINT(TextBox246.Text) > 0 And TOINT(TextBox246.Text) < 256 Then
            m(mstart1 + 245) = TOINT(TextBox246.Text)
            musing(mstart1 + 245) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox247 takes offset 246. With mstart1 at 0, this writes index 246.
    ''' </summary>
    Private Sub TextBox247_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox247.LostFocus
        If TOINT(TextBox247.Text) > 0 And TOINT(TextBox247.Text) < 256 Then
            m(mstart1 + 246) = TOINT(TextBox247.Text)
            musing(mstart1 + 246) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox248 takes offset 247. With mstart1 at 8, the byte lands at index 255.
    ''' </summary>
    Private Sub TextBox248_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox248.LostFocus
        If TOINT(TextBox248.Text) > 0 And TOINT(TextBox248.Text) < 256 Then
            m(mstart1 + 247) = TOINT(TextBox248.Text)
            musing(mstart1 + 247) = True
        End If
    End Sub

    ''' <summary>
    ''' TextBox249 is the highest box in this run, so mstart1 + 248 is the largest index written
    ''' here. Both m and musing must accept that index.
    ''' </summary>
    Private Sub TextBox249_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox249.LostFocus
        ' Offset 248 closes a run of 94 cells, from TextBox156 at offset 155 through TextBox249 at
        ' offset 248, with no gaps between them.
        If TOINT(TextBox249.Text) > 0 And TOINT(TextBox249.Text) < 256 Then
            ' With mstart1 at 7, this writes index 255. With mstart1 at 4096, it writes index
            ' 4344.
            m(mstart1 + 248) = TOINT(TextBox249.Text)
            ' This is the last flag set in the run. Together with offset 155 from TextBox156, it
            ' brackets the span mstart1 + 155 to mstart1 + 248 that these handlers can mark in
            ' musing.
            musing(mstart1 + 248) = True
        End If
    End Sub

End Class
End Namespace
