Namespace _8085_Simulator
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox188 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox189 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox190 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox191 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox192 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox193 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox194 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox195 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox196 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox197 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox198 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox199 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox200 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox201 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox202 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox203 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox204 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox205 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox206 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox207 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox208 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox209 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox210 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox211 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox212 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox213 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox214 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox215 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox216 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox217 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox218 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox219 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox220 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox221 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox222 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox223 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox224 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox225 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox226 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox227 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox228 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox229 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox230 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox231 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox232 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox233 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox234 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox235 As System.Windows.Forms.TextBox

End Class
End Namespace
