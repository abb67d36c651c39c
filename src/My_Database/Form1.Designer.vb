Namespace My_Database
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.StButton1 = New SemitransparentForm.StButton
        Me.StButton2 = New SemitransparentForm.StButton
        Me.StButton3 = New SemitransparentForm.StButton
        Me.StButton4 = New SemitransparentForm.StButton
        Me.StButton5 = New SemitransparentForm.StButton
        Me.StButton6 = New SemitransparentForm.StButton
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'StButton1
        '
        Me.StButton1.BackColor = System.Drawing.Color.Transparent
        Me.StButton1.BaseColor = System.Drawing.Color.White
        Me.StButton1.ButtonText = ""
        Me.StButton1.CornerRadius = 4
        Me.StButton1.Enabled = False
        Me.StButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton1.GlowColor = System.Drawing.Color.Silver
        Me.StButton1.Image = CType(resources.GetObject("StButton1.Image"), System.Drawing.Image)
        Me.StButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton1.ImageSize = New System.Drawing.Size(150, 40)
        Me.StButton1.Location = New System.Drawing.Point(111, -3)
        Me.StButton1.Name = "StButton1"
        Me.StButton1.Size = New System.Drawing.Size(190, 49)
        Me.StButton1.TabIndex = 0
        '
        'StButton2
        '
        Me.StButton2.BackColor = System.Drawing.Color.Transparent
        Me.StButton2.ButtonText = "  Simple"
        Me.StButton2.CornerRadius = 6
        Me.StButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton2.GlowColor = System.Drawing.Color.Blue
        Me.StButton2.Image = CType(resources.GetObject("StButton2.Image"), System.Drawing.Image)
        Me.StButton2.ImageSize = New System.Drawing.Size(50, 40)
        Me.StButton2.Location = New System.Drawing.Point(10, 86)
        Me.StButton2.Name = "StButton2"
        Me.StButton2.Size = New System.Drawing.Size(180, 45)
        Me.StButton2.TabIndex = 1
        '
        'StButton3
        '
        Me.StButton3.BackColor = System.Drawing.Color.Transparent
        Me.StButton3.ButtonText = "  Advanced"
        Me.StButton3.CornerRadius = 6
        Me.StButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton3.GlowColor = System.Drawing.Color.Red
        Me.StButton3.Image = CType(resources.GetObject("StButton3.Image"), System.Drawing.Image)
        Me.StButton3.ImageSize = New System.Drawing.Size(50, 40)
        Me.StButton3.Location = New System.Drawing.Point(214, 85)
        Me.StButton3.Name = "StButton3"
        Me.StButton3.Size = New System.Drawing.Size(180, 45)
        Me.StButton3.TabIndex = 2
        '
        'StButton4
        '
        Me.StButton4.BackColor = System.Drawing.Color.Transparent
        Me.StButton4.ButtonText = "Settings"
        Me.StButton4.CornerRadius = 6
        Me.StButton4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton4.GlowColor = System.Drawing.Color.Yellow
        Me.StButton4.Image = CType(resources.GetObject("StButton4.Image"), System.Drawing.Image)
        Me.StButton4.Location = New System.Drawing.Point(121, 162)
        Me.StButton4.Name = "StButton4"
        Me.StButton4.Size = New System.Drawing.Size(180, 45)
        Me.StButton4.TabIndex = 3
        '
        'StButton5
        '
        Me.StButton5.BackColor = System.Drawing.Color.Transparent
        Me.StButton5.ButtonText = Nothing
        Me.StButton5.CornerRadius = 15
        Me.StButton5.GlowColor = System.Drawing.Color.Blue
        Me.StButton5.Image = CType(resources.GetObject("StButton5.Image"), System.Drawing.Image)
        Me.StButton5.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton5.Location = New System.Drawing.Point(363, 228)
        Me.StButton5.Name = "StButton5"
        Me.StButton5.Size = New System.Drawing.Size(30, 30)
        Me.StButton5.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.StButton5, "info")
        '
        'StButton6
        '
        Me.StButton6.BackColor = System.Drawing.Color.Transparent
        Me.StButton6.ButtonText = Nothing
        Me.StButton6.CornerRadius = 15
        Me.StButton6.GlowColor = System.Drawing.Color.Blue
        Me.StButton6.Image = CType(resources.GetObject("StButton6.Image"), System.Drawing.Image)
        Me.StButton6.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StButton6.Location = New System.Drawing.Point(327, 228)
        Me.StButton6.Name = "StButton6"
        Me.StButton6.Size = New System.Drawing.Size(30, 30)
        Me.StButton6.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.StButton6, "Staus")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(405, 270)
        Me.Controls.Add(Me.StButton6)
        Me.Controls.Add(Me.StButton5)
        Me.Controls.Add(Me.StButton4)
        Me.Controls.Add(Me.StButton3)
        Me.Controls.Add(Me.StButton2)
        Me.Controls.Add(Me.StButton1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Opacity = 0.9
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "8085 Simulator"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StButton1 As SemitransparentForm.StButton
    Friend WithEvents StButton2 As SemitransparentForm.StButton
    Friend WithEvents StButton3 As SemitransparentForm.StButton
    Friend WithEvents StButton4 As SemitransparentForm.StButton
    Friend WithEvents StButton5 As SemitransparentForm.StButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StButton6 As SemitransparentForm.StButton

End Class
End Namespace
