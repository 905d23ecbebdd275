Partial Class Form1
    Inherits System.Windows.Forms.Form
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me._L1A_18.TabIndex = 36
        Me._L1A_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_17.AcceptsReturn = True
        Me._L1A_17.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_17, CType(17, Short))
        Me._L1A_17.Location = New System.Drawing.Point(320, 32)
        Me._L1A_17.MaxLength = 1
        Me._L1A_17.Name = "_L1A_17"
        Me._L1A_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_17.Size = New System.Drawing.Size(17, 19)
        Me._L1A_17.TabIndex = 35
        Me._L1A_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_16.AcceptsReturn = True
        Me._L1A_16.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_16, CType(16, Short))
        Me._L1A_16.Location = New System.Drawing.Point(304, 32)
        Me._L1A_16.MaxLength = 1
        Me._L1A_16.Name = "_L1A_16"
        Me._L1A_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_16.Size = New System.Drawing.Size(17, 19)
        Me._L1A_16.TabIndex = 34
        Me._L1A_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_15.AcceptsReturn = True
        Me._L1A_15.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_15, CType(15, Short))
        Me._L1A_15.Location = New System.Drawing.Point(288, 32)
        Me._L1A_15.MaxLength = 1
        Me._L1A_15.Name = "_L1A_15"
        Me._L1A_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_15.Size = New System.Drawing.Size(17, 19)
        Me._L1A_15.TabIndex = 33
        Me._L1A_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_14.AcceptsReturn = True
        Me._L1A_14.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_14, CType(14, Short))
        Me._L1A_14.Location = New System.Drawing.Point(272, 32)
        Me._L1A_14.MaxLength = 1
        Me._L1A_14.Name = "_L1A_14"
        Me._L1A_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_14.Size = New System.Drawing.Size(17, 19)
        Me._L1A_14.TabIndex = 32
        Me._L1A_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_13.AcceptsReturn = True
        Me._L1A_13.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_13, CType(13, Short))
        Me._L1A_13.Location = New System.Drawing.Point(256, 32)
        Me._L1A_13.MaxLength = 1
        Me._L1A_13.Name = "_L1A_13"
        Me._L1A_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_13.Size = New System.Drawing.Size(17, 19)
        Me._L1A_13.TabIndex = 31
        Me._L1A_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_12.AcceptsReturn = True
        Me._L1A_12.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_12, CType(12, Short))
        Me._L1A_12.Location = New System.Drawing.Point(240, 32)
        Me._L1A_12.MaxLength = 1
        Me._L1A_12.Name = "_L1A_12"
        Me._L1A_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_12.Size = New System.Drawing.Size(17, 19)
        Me._L1A_12.TabIndex = 30
        Me._L1A_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_11.AcceptsReturn = True
        Me._L1A_11.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_11, CType(11, Short))
        Me._L1A_11.Location = New System.Drawing.Point(224, 32)
        Me._L1A_11.MaxLength = 1
        Me._L1A_11.Name = "_L1A_11"
        Me._L1A_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_11.Size = New System.Drawing.Size(17, 19)
        Me._L1A_11.TabIndex = 29
        Me._L1A_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_10.AcceptsReturn = True
        Me._L1A_10.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_10, CType(10, Short))
        Me._L1A_10.Location = New System.Drawing.Point(208, 32)
        Me._L1A_10.MaxLength = 1
        Me._L1A_10.Name = "_L1A_10"
        Me._L1A_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_10.Size = New System.Drawing.Size(17, 19)
        Me._L1A_10.TabIndex = 28
        Me._L1A_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_9.AcceptsReturn = True
        Me._L1A_9.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_9, CType(9, Short))
        Me._L1A_9.Location = New System.Drawing.Point(192, 32)
        Me._L1A_9.MaxLength = 1
        Me._L1A_9.Name = "_L1A_9"
        Me._L1A_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_9.Size = New System.Drawing.Size(17, 19)
        Me._L1A_9.TabIndex = 27
        Me._L1A_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_8.AcceptsReturn = True
        Me._L1A_8.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_8, CType(8, Short))
        Me._L1A_8.Location = New System.Drawing.Point(176, 32)
        Me._L1A_8.MaxLength = 1
        Me._L1A_8.Name = "_L1A_8"
        Me._L1A_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_8.Size = New System.Drawing.Size(17, 19)
        Me._L1A_8.TabIndex = 26
        Me._L1A_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_7.AcceptsReturn = True
        Me._L1A_7.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_7, CType(7, Short))
        Me._L1A_7.Location = New System.Drawing.Point(160, 32)
        Me._L1A_7.MaxLength = 1
        Me._L1A_7.Name = "_L1A_7"
        Me._L1A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_7.Size = New System.Drawing.Size(17, 19)
        Me._L1A_7.TabIndex = 25
        Me._L1A_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_6.AcceptsReturn = True
        Me._L1A_6.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_6, CType(6, Short))
        Me._L1A_6.Location = New System.Drawing.Point(144, 32)
        Me._L1A_6.MaxLength = 1
        Me._L1A_6.Name = "_L1A_6"
        Me._L1A_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_6.Size = New System.Drawing.Size(17, 19)
        Me._L1A_6.TabIndex = 24
        Me._L1A_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_5.AcceptsReturn = True
        Me._L1A_5.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_5, CType(5, Short))
        Me._L1A_5.Location = New System.Drawing.Point(128, 32)
        Me._L1A_5.MaxLength = 1
        Me._L1A_5.Name = "_L1A_5"
        Me._L1A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_5.Size = New System.Drawing.Size(17, 19)
        Me._L1A_5.TabIndex = 23
        Me._L1A_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_4.AcceptsReturn = True
        Me._L1A_4.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_4, CType(4, Short))
        Me._L1A_4.Location = New System.Drawing.Point(112, 32)
        Me._L1A_4.MaxLength = 1
        Me._L1A_4.Name = "_L1A_4"
        Me._L1A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_4.Size = New System.Drawing.Size(17, 19)
        Me._L1A_4.TabIndex = 22
        Me._L1A_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_3.AcceptsReturn = True
        Me._L1A_3.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_3, CType(3, Short))
        Me._L1A_3.Location = New System.Drawing.Point(96, 32)
        Me._L1A_3.MaxLength = 1
        Me._L1A_3.Name = "_L1A_3"
        Me._L1A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_3.Size = New System.Drawing.Size(17, 19)
        Me._L1A_3.TabIndex = 21
        Me._L1A_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_2.AcceptsReturn = True
        Me._L1A_2.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_2, CType(2, Short))
        Me._L1A_2.Location = New System.Drawing.Point(80, 32)
        Me._L1A_2.MaxLength = 1
        Me._L1A_2.Name = "_L1A_2"
        Me._L1A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_2.Size = New System.Drawing.Size(17, 19)
        Me._L1A_2.TabIndex = 20
        Me._L1A_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L1A_1.AcceptsReturn = True
        Me._L1A_1.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_1, CType(1, Short))
        Me._L1A_1.Location = New System.Drawing.Point(64, 32)
        Me._L1A_1.MaxLength = 1
        Me._L1A_1.Name = "_L1A_1"
        Me._L1A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_1.Size = New System.Drawing.Size(17, 19)
        Me._L1A_1.TabIndex = 19
        Me._L1A_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._Label_L1H1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1H1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1H1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1H1.SetIndex(Me._Label_L1H1_4, CType(4, Short))
        Me._Label_L1H1_4.Location = New System.Drawing.Point(368, 56)
        Me._Label_L1H1_4.Name = "_Label_L1H1_4"
        Me._Label_L1H1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1H1_4.Size = New System.Drawing.Size(25, 17)
        Me._Label_L1H1_4.TabIndex = 160
        Me._Label_L1H1_4.Text = "20"
        Me._Label_L1H1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1H1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1H1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1H1.SetIndex(Me._Label_L1H1_3, CType(3, Short))
        Me._Label_L1H1_3.Location = New System.Drawing.Point(288, 56)
        Me._Label_L1H1_3.Name = "_Label_L1H1_3"
        Me._Label_L1H1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1H1_3.Size = New System.Drawing.Size(25, 17)
        Me._Label_L1H1_3.TabIndex = 159
        Me._Label_L1H1_3.Text = "15"
        Me._Label_L1H1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1H1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1H1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1H1.SetIndex(Me._Label_L1H1_2, CType(2, Short))
        Me._Label_L1H1_2.Location = New System.Drawing.Point(216, 56)
        Me._Label_L1H1_2.Name = "_Label_L1H1_2"
        Me._Label_L1H1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1H1_2.Size = New System.Drawing.Size(17, 17)
        Me._Label_L1H1_2.TabIndex = 158
        Me._Label_L1H1_2.Text = "10"
        Me._Label_L1H1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1H1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1H1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1H1.SetIndex(Me._Label_L1H1_1, CType(1, Short))
        Me._Label_L1H1_1.Location = New System.Drawing.Point(136, 56)
        Me._Label_L1H1_1.Name = "_Label_L1H1_1"
        Me._Label_L1H1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1H1_1.Size = New System.Drawing.Size(17, 17)
        Me._Label_L1H1_1.TabIndex = 157
        Me._Label_L1H1_1.Text = "5"
        Me._Label_L1A1_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1A1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1A1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1A1.SetIndex(Me._Label_L1A1_4, CType(4, Short))
        Me._Label_L1A1_4.Location = New System.Drawing.Point(368, 16)
        Me._Label_L1A1_4.Name = "_Label_L1A1_4"
        Me._Label_L1A1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1A1_4.Size = New System.Drawing.Size(25, 17)
        Me._Label_L1A1_4.TabIndex = 156
        Me._Label_L1A1_4.Text = "20"
        Me._Label_L1A1_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1A1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1A1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1A1.SetIndex(Me._Label_L1A1_3, CType(3, Short))
        Me._Label_L1A1_3.Location = New System.Drawing.Point(288, 16)
        Me._Label_L1A1_3.Name = "_Label_L1A1_3"
        Me._Label_L1A1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1A1_3.Size = New System.Drawing.Size(25, 17)
        Me._Label_L1A1_3.TabIndex = 155
        Me._Label_L1A1_3.Text = "15"
        Me._Label_L1A1_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1A1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1A1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1A1.SetIndex(Me._Label_L1A1_2, CType(2, Short))
        Me._Label_L1A1_2.Location = New System.Drawing.Point(216, 16)
        Me._Label_L1A1_2.Name = "_Label_L1A1_2"
        Me._Label_L1A1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1A1_2.Size = New System.Drawing.Size(25, 17)
        Me._Label_L1A1_2.TabIndex = 154
        Me._Label_L1A1_2.Text = "10"
        Me._Label_L1A1_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1A1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1A1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1A1.SetIndex(Me._Label_L1A1_1, CType(1, Short))
        Me._Label_L1A1_1.Location = New System.Drawing.Point(136, 16)
        Me._Label_L1A1_1.Name = "_Label_L1A1_1"
        Me._Label_L1A1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1A1_1.Size = New System.Drawing.Size(17, 17)
        Me._Label_L1A1_1.TabIndex = 153
        Me._Label_L1A1_1.Text = "5"
        Me._Label_L1A1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1A1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1A1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1A1.SetIndex(Me._Label_L1A1_0, CType(0, Short))
        Me._Label_L1A1_0.Location = New System.Drawing.Point(56, 16)
        Me._Label_L1A1_0.Name = "_Label_L1A1_0"
        Me._Label_L1A1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1A1_0.Size = New System.Drawing.Size(17, 17)
        Me._Label_L1A1_0.TabIndex = 66
        Me._Label_L1A1_0.Text = "0"
        Me._Label_L1H1_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label_L1H1_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_L1H1_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_L1H1.SetIndex(Me._Label_L1H1_0, CType(0, Short))
        Me._Label_L1H1_0.Location = New System.Drawing.Point(56, 56)
        Me._Label_L1H1_0.Name = "_Label_L1H1_0"
        Me._Label_L1H1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_L1H1_0.Size = New System.Drawing.Size(17, 17)
        Me._Label_L1H1_0.TabIndex = 65
        Me._Label_L1H1_0.Text = "0"
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.Scrolllowline)
        Me.Frame2.Controls.Add(Me.CLR_MSG2)
        Me.Frame2.Controls.Add(Me._L2H_40)
        Me.Frame2.Controls.Add(Me._L2H_39)
        Me.Frame2.Controls.Add(Me._L2H_38)
        Me.Frame2.Controls.Add(Me._L2H_37)
        Me.Frame2.Controls.Add(Me._L2H_36)
        Me.Frame2.Controls.Add(Me._L2H_35)
        Me.Frame2.Controls.Add(Me._L2H_34)
        Me.Frame2.Controls.Add(Me._L2H_33)
        Me.Frame2.Controls.Add(Me._L2H_32)
        Me.Frame2.Controls.Add(Me._L2H_31)
        Me.Frame2.Controls.Add(Me._L2H_30)
        Me.Frame2.Controls.Add(Me._L2H_29)
        Me.Frame2.Controls.Add(Me._L2H_28)
        Me.Frame2.Controls.Add(Me._L2H_27)
        Me.Frame2.Controls.Add(Me._L2H_26)
        Me.Frame2.Controls.Add(Me._L2H_25)
        Me.Frame2.Controls.Add(Me._L2H_24)
        Me.Frame2.Controls.Add(Me._L2H_23)
        Me.Frame2.Controls.Add(Me._L2H_22)
        Me.Frame2.Controls.Add(Me._L2H_21)
        Me.Frame2.Controls.Add(Me._L2H_20)
        Me.Frame2.Controls.Add(Me._L2H_19)
        Me.Frame2.Controls.Add(Me._L2H_18)
        Me.Frame2.Controls.Add(Me._L2H_17)
        Me.Frame2.Controls.Add(Me._L2H_16)
        Me.Frame2.Controls.Add(Me._L2H_15)
        Me.Frame2.Controls.Add(Me._L2H_14)
        Me.Frame2.Controls.Add(Me._L2H_13)
        Me.Frame2.Controls.Add(Me._L2H_12)
        Me.Frame2.Controls.Add(Me._L2H_11)
        Me.Frame2.Controls.Add(Me._L2H_10)
        Me.Frame2.Controls.Add(Me._L2H_9)
        Me.Frame2.Controls.Add(Me._L2H_8)
        Me.Frame2.Controls.Add(Me._L2H_7)
        Me.Frame2.Controls.Add(Me._L2H_6)
        Me.Frame2.Controls.Add(Me._L2H_5)
        Me.Frame2.Controls.Add(Me._L2H_4)
        Me.Frame2.Controls.Add(Me._L2H_3)
        Me.Frame2.Controls.Add(Me._L2H_2)
        Me.Frame2.Controls.Add(Me._L2H_1)
        Me.Frame2.Controls.Add(Me.Op_L2H)
        Me.Frame2.Controls.Add(Me.Op_L2A)
        Me.Frame2.Controls.Add(Me._L2A_40)
        Me.Frame2.Controls.Add(Me._L2A_39)
        Me.Frame2.Controls.Add(Me._L2A_38)
        Me.Frame2.Controls.Add(Me._L2A_37)
        Me.Frame2.Controls.Add(Me._L2A_36)
        Me.Frame2.Controls.Add(Me._L2A_35)
        Me.Frame2.Controls.Add(Me._L2A_34)
        Me.Frame2.Controls.Add(Me._L2A_33)
        Me.Frame2.Controls.Add(Me._L2A_32)
        Me.Frame2.Controls.Add(Me._L2A_31)
        Me.Frame2.Controls.Add(Me._L2A_30)
        Me.Frame2.Controls.Add(Me._L2A_29)
        Me.Frame2.Controls.Add(Me._L2A_28)
        Me.Frame2.Controls.Add(Me._L2A_27)
        Me.Frame2.Controls.Add(Me._L2A_26)
        Me.Frame2.Controls.Add(Me._L2A_25)
        Me.Frame2.Controls.Add(Me._L2A_24)
        Me.Frame2.Controls.Add(Me._L2A_23)
        Me.Frame2.Controls.Add(Me._L2A_22)
        Me.Frame2.Controls.Add(Me._L2A_21)
        Me.Frame2.Controls.Add(Me._L2A_20)
        Me.Frame2.Controls.Add(Me._L2A_19)
        Me.Frame2.Controls.Add(Me._L2A_18)
        Me.Frame2.Controls.Add(Me._L2A_17)
        Me.Frame2.Controls.Add(Me._L2A_16)
        Me.Frame2.Controls.Add(Me._L2A_15)
        Me.Frame2.Controls.Add(Me._L2A_14)
        Me.Frame2.Controls.Add(Me._L2A_13)
        Me.Frame2.Controls.Add(Me._L2A_12)
        Me.Frame2.Controls.Add(Me._L2A_11)
        Me.Frame2.Controls.Add(Me._L2A_10)
        Me.Frame2.Controls.Add(Me._L2A_9)
        Me.Frame2.Controls.Add(Me._L2A_8)
        Me.Frame2.Controls.Add(Me._L2A_7)
        Me.Frame2.Controls.Add(Me._L2A_6)
        Me.Frame2.Controls.Add(Me._L2A_5)
        Me.Frame2.Controls.Add(Me._L2A_4)
        Me.Frame2.Controls.Add(Me._L2A_3)
        Me.Frame2.Controls.Add(Me._L2A_2)
        Me.Frame2.Controls.Add(Me._L2A_1)
        Me.Frame2.Controls.Add(Me._Label_L2H1_9)
        Me.Frame2.Controls.Add(Me._Label_L2H1_8)
        Me.Frame2.Controls.Add(Me._Label_L2H1_7)
        Me.Frame2.Controls.Add(Me._Label_L2H1_6)
        Me.Frame2.Controls.Add(Me._Label_L2H1_5)
        Me.Frame2.Controls.Add(Me._Label_L2H1_4)
        Me.Frame2.Controls.Add(Me._Label_L2H1_3)
        Me.Frame2.Controls.Add(Me._Label_L2H1_2)
        Me.Frame2.Controls.Add(Me._Label_L2H1_1)
        Me.Frame2.Controls.Add(Me._Label_L2A1_9)
        Me.Frame2.Controls.Add(Me._Label_L2A1_8)
        Me.Frame2.Controls.Add(Me._Label_L2A1_7)
        Me.Frame2.Controls.Add(Me._Label_L2A1_6)
        Me.Frame2.Controls.Add(Me._Label_L2A1_5)
        Me.Frame2.Controls.Add(Me._Label_L2A1_4)
        Me.Frame2.Controls.Add(Me._Label_L2A1_3)
        Me.Frame2.Controls.Add(Me._Label_L2A1_2)
        Me.Frame2.Controls.Add(Me._Label_L2A1_1)
        Me.Frame2.Controls.Add(Me._Label_L2H1_0)
        Me.Frame2.Controls.Add(Me._Label_L2A1_0)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(6, 105)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(457, 171)
        Me.Frame2.TabIndex = 9
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Welcome Msg 2 "
        Me.Scrolllowline.BackColor = System.Drawing.SystemColors.Control
        Me.Scrolllowline.Checked = True
        Me.Scrolllowline.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Scrolllowline.Cursor = System.Windows.Forms.Cursors.Default
        Me.Scrolllowline.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Scrolllowline.Location = New System.Drawing.Point(392, 48)
        Me.Scrolllowline.Name = "Scrolllowline"
        Me.Scrolllowline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Scrolllowline.Size = New System.Drawing.Size(57, 25)
        Me.Scrolllowline.TabIndex = 229
        Me.Scrolllowline.Text = "Scroll"
        Me.Scrolllowline.UseVisualStyleBackColor = False
        Me.CLR_MSG2.BackColor = System.Drawing.SystemColors.Control
        Me.CLR_MSG2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CLR_MSG2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CLR_MSG2.Location = New System.Drawing.Point(392, 16)
        Me.CLR_MSG2.Name = "CLR_MSG2"
        Me.CLR_MSG2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CLR_MSG2.Size = New System.Drawing.Size(57, 26)
        Me.CLR_MSG2.TabIndex = 151
        Me.CLR_MSG2.Text = "Clear"
        Me.CLR_MSG2.UseVisualStyleBackColor = False
        Me._L2H_40.AcceptsReturn = True
        Me._L2H_40.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_40.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_40.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_40, CType(40, Short))
        Me._L2H_40.Location = New System.Drawing.Point(368, 144)
        Me._L2H_40.MaxLength = 2
        Me._L2H_40.Name = "_L2H_40"
        Me._L2H_40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_40.Size = New System.Drawing.Size(17, 19)
        Me._L2H_40.TabIndex = 150
        Me._L2H_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_39.AcceptsReturn = True
        Me._L2H_39.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_39.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_39.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_39, CType(39, Short))
        Me._L2H_39.Location = New System.Drawing.Point(352, 144)
        Me._L2H_39.MaxLength = 2
        Me._L2H_39.Name = "_L2H_39"
        Me._L2H_39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_39.Size = New System.Drawing.Size(17, 19)
        Me._L2H_39.TabIndex = 149
        Me._L2H_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_38.AcceptsReturn = True
        Me._L2H_38.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_38.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_38.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_38, CType(38, Short))
        Me._L2H_38.Location = New System.Drawing.Point(336, 144)
        Me._L2H_38.MaxLength = 2
        Me._L2H_38.Name = "_L2H_38"
        Me._L2H_38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_38.Size = New System.Drawing.Size(17, 19)
        Me._L2H_38.TabIndex = 148
        Me._L2H_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_37.AcceptsReturn = True
        Me._L2H_37.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_37.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_37.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_37, CType(37, Short))
        Me._L2H_37.Location = New System.Drawing.Point(320, 144)
        Me._L2H_37.MaxLength = 2
        Me._L2H_37.Name = "_L2H_37"
        Me._L2H_37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_37.Size = New System.Drawing.Size(17, 19)
        Me._L2H_37.TabIndex = 147
        Me._L2H_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_36.AcceptsReturn = True
        Me._L2H_36.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_36.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_36.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_36, CType(36, Short))
        Me._L2H_36.Location = New System.Drawing.Point(304, 144)
        Me._L2H_36.MaxLength = 2
        Me._L2H_36.Name = "_L2H_36"
        Me._L2H_36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_36.Size = New System.Drawing.Size(17, 19)
        Me._L2H_36.TabIndex = 146
        Me._L2H_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_35.AcceptsReturn = True
        Me._L2H_35.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_35.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_35.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_35, CType(35, Short))
        Me._L2H_35.Location = New System.Drawing.Point(288, 144)
        Me._L2H_35.MaxLength = 2
        Me._L2H_35.Name = "_L2H_35"
        Me._L2H_35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_35.Size = New System.Drawing.Size(17, 19)
        Me._L2H_35.TabIndex = 145
        Me._L2H_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_34.AcceptsReturn = True
        Me._L2H_34.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_34.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_34, CType(34, Short))
        Me._L2H_34.Location = New System.Drawing.Point(272, 144)
        Me._L2H_34.MaxLength = 2
        Me._L2H_34.Name = "_L2H_34"
        Me._L2H_34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_34.Size = New System.Drawing.Size(17, 19)
        Me._L2H_34.TabIndex = 144
        Me._L2H_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_33.AcceptsReturn = True
        Me._L2H_33.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_33, CType(33, Short))
        Me._L2H_33.Location = New System.Drawing.Point(256, 144)
        Me._L2H_33.MaxLength = 2
        Me._L2H_33.Name = "_L2H_33"
        Me._L2H_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_33.Size = New System.Drawing.Size(17, 19)
        Me._L2H_33.TabIndex = 143
        Me._L2H_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_32.AcceptsReturn = True
        Me._L2H_32.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_32, CType(32, Short))
        Me._L2H_32.Location = New System.Drawing.Point(240, 144)
        Me._L2H_32.MaxLength = 2
        Me._L2H_32.Name = "_L2H_32"
        Me._L2H_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_32.Size = New System.Drawing.Size(17, 19)
        Me._L2H_32.TabIndex = 142
        Me._L2H_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_31.AcceptsReturn = True
        Me._L2H_31.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_31, CType(31, Short))
        Me._L2H_31.Location = New System.Drawing.Point(224, 144)
        Me._L2H_31.MaxLength = 2
        Me._L2H_31.Name = "_L2H_31"
        Me._L2H_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_31.Size = New System.Drawing.Size(17, 19)
        Me._L2H_31.TabIndex = 141
        Me._L2H_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_30.AcceptsReturn = True
        Me._L2H_30.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_30, CType(30, Short))
        Me._L2H_30.Location = New System.Drawing.Point(208, 144)
        Me._L2H_30.MaxLength = 2
        Me._L2H_30.Name = "_L2H_30"
        Me._L2H_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_30.Size = New System.Drawing.Size(17, 19)
        Me._L2H_30.TabIndex = 140
        Me._L2H_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_29.AcceptsReturn = True
        Me._L2H_29.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_29, CType(29, Short))
        Me._L2H_29.Location = New System.Drawing.Point(192, 144)
        Me._L2H_29.MaxLength = 2
        Me._L2H_29.Name = "_L2H_29"
        Me._L2H_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_29.Size = New System.Drawing.Size(17, 19)
        Me._L2H_29.TabIndex = 139
        Me._L2H_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_28.AcceptsReturn = True
        Me._L2H_28.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_28, CType(28, Short))
        Me._L2H_28.Location = New System.Drawing.Point(176, 144)
        Me._L2H_28.MaxLength = 2
        Me._L2H_28.Name = "_L2H_28"
        Me._L2H_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_28.Size = New System.Drawing.Size(17, 19)
        Me._L2H_28.TabIndex = 138
        Me._L2H_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_27.AcceptsReturn = True
        Me._L2H_27.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_27, CType(27, Short))
        Me._L2H_27.Location = New System.Drawing.Point(160, 144)
        Me._L2H_27.MaxLength = 2
        Me._L2H_27.Name = "_L2H_27"
        Me._L2H_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_27.Size = New System.Drawing.Size(17, 19)
        Me._L2H_27.TabIndex = 137
        Me._L2H_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_26.AcceptsReturn = True
        Me._L2H_26.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_26, CType(26, Short))
        Me._L2H_26.Location = New System.Drawing.Point(144, 144)
        Me._L2H_26.MaxLength = 2
        Me._L2H_26.Name = "_L2H_26"
        Me._L2H_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_26.Size = New System.Drawing.Size(17, 19)
        Me._L2H_26.TabIndex = 136
        Me._L2H_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_25.AcceptsReturn = True
        Me._L2H_25.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_25, CType(25, Short))
        Me._L2H_25.Location = New System.Drawing.Point(128, 144)
        Me._L2H_25.MaxLength = 2
        Me._L2H_25.Name = "_L2H_25"
        Me._L2H_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_25.Size = New System.Drawing.Size(17, 19)
        Me._L2H_25.TabIndex = 135
        Me._L2H_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_24.AcceptsReturn = True
        Me._L2H_24.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_24, CType(24, Short))
        Me._L2H_24.Location = New System.Drawing.Point(112, 144)
        Me._L2H_24.MaxLength = 2
        Me._L2H_24.Name = "_L2H_24"
        Me._L2H_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_24.Size = New System.Drawing.Size(17, 19)
        Me._L2H_24.TabIndex = 134
        Me._L2H_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_23.AcceptsReturn = True
        Me._L2H_23.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_23, CType(23, Short))
        Me._L2H_23.Location = New System.Drawing.Point(96, 144)
        Me._L2H_23.MaxLength = 2
        Me._L2H_23.Name = "_L2H_23"
        Me._L2H_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_23.Size = New System.Drawing.Size(17, 19)
        Me._L2H_23.TabIndex = 133
        Me._L2H_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_22.AcceptsReturn = True
        Me._L2H_22.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_22, CType(22, Short))
        Me._L2H_22.Location = New System.Drawing.Point(80, 144)
        Me._L2H_22.MaxLength = 2
        Me._L2H_22.Name = "_L2H_22"
        Me._L2H_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_22.Size = New System.Drawing.Size(17, 19)
        Me._L2H_22.TabIndex = 132
        Me._L2H_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_21.AcceptsReturn = True
        Me._L2H_21.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_21, CType(21, Short))
        Me._L2H_21.Location = New System.Drawing.Point(64, 144)
        Me._L2H_21.MaxLength = 2
        Me._L2H_21.Name = "_L2H_21"
        Me._L2H_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_21.Size = New System.Drawing.Size(17, 19)
        Me._L2H_21.TabIndex = 131
        Me._L2H_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_20.AcceptsReturn = True
        Me._L2H_20.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_20, CType(20, Short))
        Me._L2H_20.Location = New System.Drawing.Point(368, 112)
        Me._L2H_20.MaxLength = 2
        Me._L2H_20.Name = "_L2H_20"
        Me._L2H_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_20.Size = New System.Drawing.Size(17, 19)
        Me._L2H_20.TabIndex = 130
        Me._L2H_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_19.AcceptsReturn = True
        Me._L2H_19.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_19, CType(19, Short))
        Me._L2H_19.Location = New System.Drawing.Point(352, 112)
        Me._L2H_19.MaxLength = 2
        Me._L2H_19.Name = "_L2H_19"
        Me._L2H_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_19.Size = New System.Drawing.Size(17, 19)
        Me._L2H_19.TabIndex = 129
        Me._L2H_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_18.AcceptsReturn = True
        Me._L2H_18.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_18, CType(18, Short))
        Me._L2H_18.Location = New System.Drawing.Point(336, 112)
        Me._L2H_18.MaxLength = 2
        Me._L2H_18.Name = "_L2H_18"
        Me._L2H_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_18.Size = New System.Drawing.Size(17, 19)
        Me._L2H_18.TabIndex = 128
        Me._L2H_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_17.AcceptsReturn = True
        Me._L2H_17.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_17, CType(17, Short))
        Me._L2H_17.Location = New System.Drawing.Point(320, 112)
        Me._L2H_17.MaxLength = 2
        Me._L2H_17.Name = "_L2H_17"
        Me._L2H_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_17.Size = New System.Drawing.Size(17, 19)
        Me._L2H_17.TabIndex = 127
        Me._L2H_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_16.AcceptsReturn = True
        Me._L2H_16.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_16, CType(16, Short))
        Me._L2H_16.Location = New System.Drawing.Point(304, 112)
        Me._L2H_16.MaxLength = 2
        Me._L2H_16.Name = "_L2H_16"
        Me._L2H_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_16.Size = New System.Drawing.Size(17, 19)
        Me._L2H_16.TabIndex = 126
        Me._L2H_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_15.AcceptsReturn = True
        Me._L2H_15.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_15, CType(15, Short))
        Me._L2H_15.Location = New System.Drawing.Point(288, 112)
        Me._L2H_15.MaxLength = 2
        Me._L2H_15.Name = "_L2H_15"
        Me._L2H_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_15.Size = New System.Drawing.Size(17, 19)
        Me._L2H_15.TabIndex = 125
        Me._L2H_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_14.AcceptsReturn = True
        Me._L2H_14.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_14, CType(14, Short))
        Me._L2H_14.Location = New System.Drawing.Point(272, 112)
        Me._L2H_14.MaxLength = 2
        Me._L2H_14.Name = "_L2H_14"
        Me._L2H_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_14.Size = New System.Drawing.Size(17, 19)
        Me._L2H_14.TabIndex = 124
        Me._L2H_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_13.AcceptsReturn = True
        Me._L2H_13.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_13, CType(13, Short))
        Me._L2H_13.Location = New System.Drawing.Point(256, 112)
        Me._L2H_13.MaxLength = 2
        Me._L2H_13.Name = "_L2H_13"
        Me._L2H_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_13.Size = New System.Drawing.Size(17, 19)
        Me._L2H_13.TabIndex = 123
        Me._L2H_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_12.AcceptsReturn = True
        Me._L2H_12.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_12, CType(12, Short))
        Me._L2H_12.Location = New System.Drawing.Point(240, 112)
        Me._L2H_12.MaxLength = 2
        Me._L2H_12.Name = "_L2H_12"
        Me._L2H_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_12.Size = New System.Drawing.Size(17, 19)
        Me._L2H_12.TabIndex = 122
        Me._L2H_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_11.AcceptsReturn = True
        Me._L2H_11.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_11, CType(11, Short))
        Me._L2H_11.Location = New System.Drawing.Point(224, 112)
        Me._L2H_11.MaxLength = 2
        Me._L2H_11.Name = "_L2H_11"
        Me._L2H_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_11.Size = New System.Drawing.Size(17, 19)
        Me._L2H_11.TabIndex = 121
        Me._L2H_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_10.AcceptsReturn = True
        Me._L2H_10.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_10, CType(10, Short))
        Me._L2H_10.Location = New System.Drawing.Point(208, 112)
        Me._L2H_10.MaxLength = 2
        Me._L2H_10.Name = "_L2H_10"
        Me._L2H_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_10.Size = New System.Drawing.Size(17, 19)
        Me._L2H_10.TabIndex = 120
        Me._L2H_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_9.AcceptsReturn = True
        Me._L2H_9.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_9, CType(9, Short))
        Me._L2H_9.Location = New System.Drawing.Point(192, 112)
        Me._L2H_9.MaxLength = 2
        Me._L2H_9.Name = "_L2H_9"
        Me._L2H_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_9.Size = New System.Drawing.Size(17, 19)
        Me._L2H_9.TabIndex = 119
        Me._L2H_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_8.AcceptsReturn = True
        Me._L2H_8.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_8, CType(8, Short))
        Me._L2H_8.Location = New System.Drawing.Point(176, 112)
        Me._L2H_8.MaxLength = 2
        Me._L2H_8.Name = "_L2H_8"
        Me._L2H_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_8.Size = New System.Drawing.Size(17, 19)
        Me._L2H_8.TabIndex = 118
        Me._L2H_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_7.AcceptsReturn = True
        Me._L2H_7.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_7, CType(7, Short))
        Me._L2H_7.Location = New System.Drawing.Point(160, 112)
        Me._L2H_7.MaxLength = 2
        Me._L2H_7.Name = "_L2H_7"
        Me._L2H_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_7.Size = New System.Drawing.Size(17, 19)
        Me._L2H_7.TabIndex = 117
        Me._L2H_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_6.AcceptsReturn = True
        Me._L2H_6.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_6, CType(6, Short))
        Me._L2H_6.Location = New System.Drawing.Point(144, 112)
        Me._L2H_6.MaxLength = 2
        Me._L2H_6.Name = "_L2H_6"
        Me._L2H_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_6.Size = New System.Drawing.Size(17, 19)
        Me._L2H_6.TabIndex = 116
        Me._L2H_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_5.AcceptsReturn = True
        Me._L2H_5.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L2H.SetIndex(Me._L2H_5, CType(5, Short))
        Me._L2H_5.Location = New System.Drawing.Point(128, 112)
        Me._L2H_5.MaxLength = 2
        Me._L2H_5.Name = "_L2H_5"
        Me._L2H_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L2H_5.Size = New System.Drawing.Size(17, 19)
        Me._L2H_5.TabIndex = 115
        Me._L2H_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me._L2H_4.AcceptsReturn = True
        Me._L2H_4.BackColor = System.Drawing.SystemColors.Window
        Me._L2H_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L2H_4.ForeColor = System.Drawing.SystemColors.WindowText
    End Sub
End Class
