Namespace _8085_Simulator
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are declared WithEvents, assigning a new TextBox to one detaches its
    ''' Handles-clause handlers from the old control and attaches them to the new one. Replacing the
    ''' control by any other route leaves those handlers unwired.
    ''' </summary>
    Friend WithEvents TextBox380 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox381 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox382 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox383 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox384 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox385 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox386 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox387 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox388 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox389 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox390 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox391 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox392 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox393 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox394 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox395 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox396 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox397 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox398 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox399 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox400 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox401 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox402 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox403 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox404 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox405 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox406 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox407 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox408 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox409 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox410 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox411 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox412 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox413 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox414 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox415 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox416 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is a Windows Forms timer, so Tick runs on the UI thread. A tick handler can update
    ''' these text boxes directly, but the window stays unresponsive until each tick returns.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A FlowLayoutPanel positions its children in the order they were added, so changing that
    ''' order moves the fields on screen.
    ''' </summary>
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents TextBox417 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox418 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox419 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox420 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox421 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox422 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox423 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox424 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox425 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox426 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox427 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox428 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox429 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox430 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox431 As System.Windows.Forms.TextBox
End Class
End Namespace
