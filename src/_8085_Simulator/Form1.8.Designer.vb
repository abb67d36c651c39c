Namespace _8085_Simulator
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox284 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox285 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox286 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox287 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox288 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox289 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox290 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox291 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox292 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox293 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox294 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox295 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox296 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox297 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox298 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox299 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox300 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox301 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox302 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox303 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox304 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox305 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox306 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox307 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox308 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox309 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox310 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox311 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox312 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox313 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox314 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox315 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox316 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox317 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox318 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox319 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox320 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox321 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox322 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox323 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox324 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox325 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox326 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox327 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox328 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox329 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox330 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox331 As System.Windows.Forms.TextBox
End Class
End Namespace
