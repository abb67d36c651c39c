Namespace _8085_Simulator
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox332 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox333 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox334 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox335 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox336 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox337 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox338 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox339 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox340 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox341 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox342 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox343 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox344 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox345 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox346 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox347 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox348 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox349 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox350 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox351 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox352 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox353 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox354 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox355 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox356 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox357 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox358 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox359 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox360 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox361 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox362 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox363 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox364 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox365 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox366 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox367 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox368 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox369 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox370 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox371 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox372 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox373 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox374 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox375 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox376 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox377 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox378 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox379 As System.Windows.Forms.TextBox
End Class
End Namespace
