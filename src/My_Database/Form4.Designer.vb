Namespace My_Database
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.StButton1 = New SemitransparentForm.StButton()
        Me.StButton3 = New SemitransparentForm.StButton()
        Me.StButton2 = New SemitransparentForm.StButton()
        Me.SuspendLayout()
        '
        'StButton1
        '
        Me.StButton1.BackColor = System.Drawing.Color.Transparent
        Me.StButton1.ButtonText = "C++ To Assembly language Converter"
        Me.StButton1.CornerRadius = 0
        Me.StButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton1.GlowColor = System.Drawing.Color.Blue
        Me.StButton1.Location = New System.Drawing.Point(-12, -2)
        Me.StButton1.Name = "StButton1"
        Me.StButton1.Size = New System.Drawing.Size(1009, 70)
        Me.StButton1.TabIndex = 0
        Me.StButton1.Tag = ""
        '
        'StButton3
        '
        Me.StButton3.BackColor = System.Drawing.Color.Black
        Me.StButton3.ButtonText = ""
        Me.StButton3.CornerRadius = 0
        Me.StButton3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton3.GlowColor = System.Drawing.Color.Lime
        Me.StButton3.HighlightColor = System.Drawing.Color.Gray
        Me.StButton3.Location = New System.Drawing.Point(-52, 63)
        Me.StButton3.Name = "StButton3"
        Me.StButton3.Size = New System.Drawing.Size(1088, 444)
        Me.StButton3.TabIndex = 3
        '
        'StButton2
        '
        Me.StButton2.BackColor = System.Drawing.Color.Transparent
        Me.StButton2.ButtonText = ""
        Me.StButton2.CornerRadius = 0
        Me.StButton2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StButton2.GlowColor = System.Drawing.Color.Blue
        Me.StButton2.Location = New System.Drawing.Point(-4, 495)
        Me.StButton2.Name = "StButton2"
        Me.StButton2.Size = New System.Drawing.Size(999, 69)
        Me.StButton2.TabIndex = 2
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 562)
        Me.Controls.Add(Me.StButton2)
        Me.Controls.Add(Me.StButton1)
        Me.Controls.Add(Me.StButton3)
        Me.Name = "Form4"
        Me.Text = "Form4"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StButton1 As SemitransparentForm.StButton
    Friend WithEvents StButton3 As SemitransparentForm.StButton
    Friend WithEvents StButton2 As SemitransparentForm.StButton
End Class
End Namespace
