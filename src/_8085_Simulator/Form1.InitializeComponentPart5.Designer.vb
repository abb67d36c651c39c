Namespace _8085_Simulator
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button6.Location = New System.Drawing.Point(309, 500)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(58, 58)
        Me.Button6.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.Button6, "Save " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This option will save current values of memory,registers,address range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and instruction execution rate into a file with .8085 extention")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = CType(resources.GetObject("Button9.BackgroundImage"), System.Drawing.Image)
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Red
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Button9.Location = New System.Drawing.Point(246, 500)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(58, 58)
        Me.Button9.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.Button9, "Open" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This option will load current values of memory,registers,address range" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and instruction execution rate fr" & _
                "om a file with .8085 extention")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackgroundImage = CType(resources.GetObject("Button10.BackgroundImage"), System.Drawing.Image)
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.Location = New System.Drawing.Point(411, 6)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(27, 27)
        Me.Button10.TabIndex = 444
        Me.ToolTip1.SetToolTip(Me.Button10, "Show/Hide Memory Map")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackgroundImage = CType(resources.GetObject("Button11.BackgroundImage"), System.Drawing.Image)
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.Location = New System.Drawing.Point(411, 37)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(27, 27)
        Me.Button11.TabIndex = 445
        Me.ToolTip1.SetToolTip(Me.Button11, "Show/Hide Instrution list view")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.BackgroundImage = CType(resources.GetObject("Button12.BackgroundImage"), System.Drawing.Image)
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.Location = New System.Drawing.Point(1056, 164)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(27, 27)
        Me.Button12.TabIndex = 446
        Me.ToolTip1.SetToolTip(Me.Button12, "Show memory map")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.BackgroundImage = CType(resources.GetObject("Button13.BackgroundImage"), System.Drawing.Image)
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.Location = New System.Drawing.Point(1056, 206)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(27, 27)
        Me.Button13.TabIndex = 447
        Me.ToolTip1.SetToolTip(Me.Button13, "Show memory map")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackgroundImage = CType(resources.GetObject("Button14.BackgroundImage"), System.Drawing.Image)
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.Location = New System.Drawing.Point(1056, 246)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(27, 27)
        Me.Button14.TabIndex = 448
        Me.ToolTip1.SetToolTip(Me.Button14, "Show memory map")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackgroundImage = CType(resources.GetObject("Button15.BackgroundImage"), System.Drawing.Image)
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.Location = New System.Drawing.Point(1056, 284)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(27, 27)
        Me.Button15.TabIndex = 449
        Me.ToolTip1.SetToolTip(Me.Button15, "Show memory map")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.NumericUpDown1)
        Me.GroupBox1.Controls.Add(Me.TextBox487)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.DataGridView1)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 131)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 567)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(6, 495)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(59, 20)
        Me.NumericUpDown1.TabIndex = 16
        Me.NumericUpDown1.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'TextBox487
        '
        Me.TextBox487.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox487.Location = New System.Drawing.Point(6, 521)
        Me.TextBox487.Name = "TextBox487"
        Me.TextBox487.Size = New System.Drawing.Size(172, 29)
        Me.TextBox487.TabIndex = 19
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(66, 501)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "Instructions/minutes"
        '
        'FlowLayoutPanel4
        '
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox460)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox461)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox462)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox463)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox464)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox465)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox466)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox467)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox468)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox469)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox470)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox471)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox472)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox473)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox474)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox475)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox476)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox477)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox478)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox479)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox480)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox481)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox482)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox483)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox484)
        Me.FlowLayoutPanel4.Controls.Add(Me.TextBox485)
        Me.FlowLayoutPanel4.Location = New System.Drawing.Point(920, 24)
        Me.FlowLayoutPanel4.Name = "FlowLayoutPanel4"
        Me.FlowLayoutPanel4.Size = New System.Drawing.Size(70, 680)
        Me.FlowLayoutPanel4.TabIndex = 442
        '
        'TextBox460
        '
        Me.TextBox460.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox460.ForeColor = System.Drawing.Color.White
        Me.TextBox460.Location = New System.Drawing.Point(3, 3)
        Me.TextBox460.Name = "TextBox460"
        Me.TextBox460.Size = New System.Drawing.Size(67, 20)
        Me.TextBox460.TabIndex = 416
        Me.TextBox460.Text = "FC"
        '
        'TextBox461
        '
        Me.TextBox461.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox461.ForeColor = System.Drawing.Color.White
        Me.TextBox461.Location = New System.Drawing.Point(3, 29)
        Me.TextBox461.Name = "TextBox461"
        Me.TextBox461.Size = New System.Drawing.Size(67, 20)
        Me.TextBox461.TabIndex = 417
        Me.TextBox461.Text = "FS"
        '
        'TextBox462
        '
        Me.TextBox462.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox462.ForeColor = System.Drawing.Color.White
        Me.TextBox462.Location = New System.Drawing.Point(3, 55)
        Me.TextBox462.Name = "TextBox462"
        Me.TextBox462.Size = New System.Drawing.Size(67, 20)
        Me.TextBox462.TabIndex = 418
        Me.TextBox462.Text = "FZ"
        '
        'TextBox463
        '
        Me.TextBox463.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox463.ForeColor = System.Drawing.Color.White
        Me.TextBox463.Location = New System.Drawing.Point(3, 81)
        Me.TextBox463.Name = "TextBox463"
        Me.TextBox463.Size = New System.Drawing.Size(67, 20)
        Me.TextBox463.TabIndex = 419
        '
        'TextBox464
        '
        Me.TextBox464.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox464.ForeColor = System.Drawing.Color.White
        Me.TextBox464.Location = New System.Drawing.Point(3, 107)
        Me.TextBox464.Name = "TextBox464"
        Me.TextBox464.Size = New System.Drawing.Size(67, 20)
        Me.TextBox464.TabIndex = 420
        Me.TextBox464.Text = "EE"
        '
        'TextBox465
        '
        Me.TextBox465.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox465.ForeColor = System.Drawing.Color.White
        Me.TextBox465.Location = New System.Drawing.Point(3, 133)
        Me.TextBox465.Name = "TextBox465"
        Me.TextBox465.Size = New System.Drawing.Size(67, 20)
        Me.TextBox465.TabIndex = 421
        Me.TextBox465.Text = "EE"
        '
        'TextBox466
        '
        Me.TextBox466.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox466.ForeColor = System.Drawing.Color.White
        Me.TextBox466.Location = New System.Drawing.Point(3, 159)
        Me.TextBox466.Name = "TextBox466"
        Me.TextBox466.Size = New System.Drawing.Size(67, 20)
        Me.TextBox466.TabIndex = 422
        Me.TextBox466.Text = "EE"
        '
        'TextBox467
        '
        Me.TextBox467.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox467.ForeColor = System.Drawing.Color.White
        Me.TextBox467.Location = New System.Drawing.Point(3, 185)
        Me.TextBox467.Name = "TextBox467"
        Me.TextBox467.Size = New System.Drawing.Size(67, 20)
        Me.TextBox467.TabIndex = 423
        Me.TextBox467.Text = "EE"
        '
        'TextBox468
        '
        Me.TextBox468.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox468.ForeColor = System.Drawing.Color.White
        Me.TextBox468.Location = New System.Drawing.Point(3, 211)
        Me.TextBox468.Name = "TextBox468"
        Me.TextBox468.Size = New System.Drawing.Size(67, 20)
        Me.TextBox468.TabIndex = 424
        Me.TextBox468.Text = "EE"
        '
        'TextBox469
        '
        Me.TextBox469.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox469.ForeColor = System.Drawing.Color.White
        Me.TextBox469.Location = New System.Drawing.Point(3, 237)
        Me.TextBox469.Name = "TextBox469"
        Me.TextBox469.Size = New System.Drawing.Size(67, 20)
        Me.TextBox469.TabIndex = 425
        Me.TextBox469.Text = "EE"
        '
        'TextBox470
        '
        Me.TextBox470.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox470.ForeColor = System.Drawing.Color.White
        Me.TextBox470.Location = New System.Drawing.Point(3, 263)
        Me.TextBox470.Name = "TextBox470"
        Me.TextBox470.Size = New System.Drawing.Size(67, 20)
        Me.TextBox470.TabIndex = 426
        Me.TextBox470.Text = "EE"
        '
        'TextBox471
        '
        Me.TextBox471.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox471.ForeColor = System.Drawing.Color.White
        Me.TextBox471.Location = New System.Drawing.Point(3, 289)
        Me.TextBox471.Name = "TextBox471"
        Me.TextBox471.Size = New System.Drawing.Size(67, 20)
        Me.TextBox471.TabIndex = 427
        Me.TextBox471.Text = "EE"
        '
        'TextBox472
        '
        Me.TextBox472.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox472.ForeColor = System.Drawing.Color.White
        Me.TextBox472.Location = New System.Drawing.Point(3, 315)
        Me.TextBox472.Name = "TextBox472"
        Me.TextBox472.Size = New System.Drawing.Size(67, 20)
        Me.TextBox472.TabIndex = 428
        Me.TextBox472.Text = "EE"
        '
        'TextBox473
        '
        Me.TextBox473.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox473.ForeColor = System.Drawing.Color.White
        Me.TextBox473.Location = New System.Drawing.Point(3, 341)
        Me.TextBox473.Name = "TextBox473"
        Me.TextBox473.Size = New System.Drawing.Size(67, 20)
        Me.TextBox473.TabIndex = 429
        Me.TextBox473.Text = "EE"
        '
        'TextBox474
        '
        Me.TextBox474.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox474.ForeColor = System.Drawing.Color.White
        Me.TextBox474.Location = New System.Drawing.Point(3, 367)
        Me.TextBox474.Name = "TextBox474"
        Me.TextBox474.Size = New System.Drawing.Size(67, 20)
        Me.TextBox474.TabIndex = 430
        Me.TextBox474.Text = "EE"
        '
        'TextBox475
        '
        Me.TextBox475.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox475.ForeColor = System.Drawing.Color.White
        Me.TextBox475.Location = New System.Drawing.Point(3, 393)
        Me.TextBox475.Name = "TextBox475"
        Me.TextBox475.Size = New System.Drawing.Size(67, 20)
        Me.TextBox475.TabIndex = 431
        Me.TextBox475.Text = "EE"
        '
        'TextBox476
        '
        Me.TextBox476.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox476.ForeColor = System.Drawing.Color.White
        Me.TextBox476.Location = New System.Drawing.Point(3, 419)
        Me.TextBox476.Name = "TextBox476"
        Me.TextBox476.Size = New System.Drawing.Size(67, 20)
        Me.TextBox476.TabIndex = 432
        Me.TextBox476.Text = "EE"
        '
        'TextBox477
        '
        Me.TextBox477.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox477.ForeColor = System.Drawing.Color.White
        Me.TextBox477.Location = New System.Drawing.Point(3, 445)
        Me.TextBox477.Name = "TextBox477"
        Me.TextBox477.Size = New System.Drawing.Size(67, 20)
        Me.TextBox477.TabIndex = 433
        Me.TextBox477.Text = "EE"
        '
        'TextBox478
        '
        Me.TextBox478.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox478.ForeColor = System.Drawing.Color.White
        Me.TextBox478.Location = New System.Drawing.Point(3, 471)
        Me.TextBox478.Name = "TextBox478"
        Me.TextBox478.Size = New System.Drawing.Size(67, 20)
        Me.TextBox478.TabIndex = 434
        Me.TextBox478.Text = "EE"
        Me.TextBox478.Visible = False
        '
        'TextBox479
        '
        Me.TextBox479.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox479.ForeColor = System.Drawing.Color.White
        Me.TextBox479.Location = New System.Drawing.Point(3, 497)
        Me.TextBox479.Name = "TextBox479"
        Me.TextBox479.Size = New System.Drawing.Size(67, 20)
        Me.TextBox479.TabIndex = 435
        Me.TextBox479.Text = "EE"
        Me.TextBox479.Visible = False
        '
        'TextBox480
        '
        Me.TextBox480.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox480.ForeColor = System.Drawing.Color.White
        Me.TextBox480.Location = New System.Drawing.Point(3, 523)
        Me.TextBox480.Name = "TextBox480"
        Me.TextBox480.Size = New System.Drawing.Size(67, 20)
        Me.TextBox480.TabIndex = 436
        Me.TextBox480.Text = "EE"
        Me.TextBox480.Visible = False
        '
        'TextBox481
        '
        Me.TextBox481.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox481.ForeColor = System.Drawing.Color.White
        Me.TextBox481.Location = New System.Drawing.Point(3, 549)
        Me.TextBox481.Name = "TextBox481"
        Me.TextBox481.Size = New System.Drawing.Size(67, 20)
        Me.TextBox481.TabIndex = 437
        Me.TextBox481.Text = "EE"
        Me.TextBox481.Visible = False
        '
        'TextBox482
        '
        Me.TextBox482.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox482.ForeColor = System.Drawing.Color.White
        Me.TextBox482.Location = New System.Drawing.Point(3, 575)
        Me.TextBox482.Name = "TextBox482"
        Me.TextBox482.Size = New System.Drawing.Size(67, 20)
        Me.TextBox482.TabIndex = 438
        Me.TextBox482.Text = "INDICATIONS"
        '
        'TextBox483
        '
        Me.TextBox483.BackColor = System.Drawing.Color.Cyan
        Me.TextBox483.ForeColor = System.Drawing.Color.Black
        Me.TextBox483.Location = New System.Drawing.Point(3, 601)
        Me.TextBox483.Name = "TextBox483"
        Me.TextBox483.Size = New System.Drawing.Size(67, 20)
        Me.TextBox483.TabIndex = 439
        Me.TextBox483.Text = "Using"
        Me.TextBox483.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox484
        '
        Me.TextBox484.BackColor = System.Drawing.Color.Pink
        Me.TextBox484.ForeColor = System.Drawing.Color.Black
        Me.TextBox484.Location = New System.Drawing.Point(3, 627)
        Me.TextBox484.Name = "TextBox484"
        Me.TextBox484.Size = New System.Drawing.Size(67, 20)
        Me.TextBox484.TabIndex = 440
        Me.TextBox484.Text = "Executing"
        Me.TextBox484.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox485
        '
        Me.TextBox485.BackColor = System.Drawing.Color.White
        Me.TextBox485.ForeColor = System.Drawing.Color.Black
        Me.TextBox485.Location = New System.Drawing.Point(3, 653)
        Me.TextBox485.Name = "TextBox485"
        Me.TextBox485.Size = New System.Drawing.Size(67, 20)
        Me.TextBox485.TabIndex = 441
        Me.TextBox485.Text = "Not using"
        Me.TextBox485.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox486
        '
        Me.TextBox486.BackColor = System.Drawing.SystemColors.HotTrack
        Me.TextBox486.ForeColor = System.Drawing.Color.White
        Me.TextBox486.Location = New System.Drawing.Point(923, 4)
        Me.TextBox486.Name = "TextBox486"
        Me.TextBox486.Size = New System.Drawing.Size(67, 20)
        Me.TextBox486.TabIndex = 443
        Me.TextBox486.Text = "REGISTERS"
        '
        'Timer3
        '
        Me.Timer3.Enabled = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "8085 files (*.8085)|*.8085"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "8085 files (*.8085)|*.8085"
        '
        'Timer4
        '
        Me.Timer4.Interval = 1
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(990, 695)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.TextBox486)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.FlowLayoutPanel3)
        Me.Controls.Add(Me.FlowLayoutPanel2)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Main1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Main2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FlowLayoutPanel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 740)
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "8085 Simulator"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel3.ResumeLayout(False)
        Me.FlowLayoutPanel3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel4.ResumeLayout(False)
        Me.FlowLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
End Namespace
