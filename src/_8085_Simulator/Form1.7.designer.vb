Namespace _8085_Simulator
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox236 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox237 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox238 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox239 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox240 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox242 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox243 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox244 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox247 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox248 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox249 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox250 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox251 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox253 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox254 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox255 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox256 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox257 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox258 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox259 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox260 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox261 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox262 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox263 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox264 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox265 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox266 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox267 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox268 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox269 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox270 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox271 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox272 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox273 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox274 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox275 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox276 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox277 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox278 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox279 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox280 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox281 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox282 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox283 As System.Windows.Forms.TextBox
End Class
End Namespace
