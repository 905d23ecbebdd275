Partial Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
		Me.L2H.SetIndex(Me._L2H_4, CType(4, Short))
		Me._L2H_4.Location = New System.Drawing.Point(112, 112)
		Me._L2H_4.MaxLength = 2
		Me._L2H_4.Name = "_L2H_4"
		Me._L2H_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2H_4.Size = New System.Drawing.Size(17, 19)
		Me._L2H_4.TabIndex = 114
		Me._L2H_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2H_3.AcceptsReturn = True
		Me._L2H_3.BackColor = System.Drawing.SystemColors.Window
		Me._L2H_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2H_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2H.SetIndex(Me._L2H_3, CType(3, Short))
		Me._L2H_3.Location = New System.Drawing.Point(96, 112)
		Me._L2H_3.MaxLength = 2
		Me._L2H_3.Name = "_L2H_3"
		Me._L2H_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2H_3.Size = New System.Drawing.Size(17, 19)
		Me._L2H_3.TabIndex = 113
		Me._L2H_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2H_2.AcceptsReturn = True
		Me._L2H_2.BackColor = System.Drawing.SystemColors.Window
		Me._L2H_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2H_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2H.SetIndex(Me._L2H_2, CType(2, Short))
		Me._L2H_2.Location = New System.Drawing.Point(80, 112)
		Me._L2H_2.MaxLength = 2
		Me._L2H_2.Name = "_L2H_2"
		Me._L2H_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2H_2.Size = New System.Drawing.Size(17, 19)
		Me._L2H_2.TabIndex = 112
		Me._L2H_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2H_1.AcceptsReturn = True
		Me._L2H_1.BackColor = System.Drawing.SystemColors.Window
		Me._L2H_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2H_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2H.SetIndex(Me._L2H_1, CType(1, Short))
		Me._L2H_1.Location = New System.Drawing.Point(64, 112)
		Me._L2H_1.MaxLength = 2
		Me._L2H_1.Name = "_L2H_1"
		Me._L2H_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2H_1.Size = New System.Drawing.Size(17, 19)
		Me._L2H_1.TabIndex = 111
		Me._L2H_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me.Op_L2H.BackColor = System.Drawing.SystemColors.Control
		Me.Op_L2H.Cursor = System.Windows.Forms.Cursors.Default
		Me.Op_L2H.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Op_L2H.Location = New System.Drawing.Point(8, 112)
		Me.Op_L2H.Name = "Op_L2H"
		Me.Op_L2H.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Op_L2H.Size = New System.Drawing.Size(57, 18)
		Me.Op_L2H.TabIndex = 109
		Me.Op_L2H.TabStop = True
		Me.Op_L2H.Text = "Hex"
		Me.Op_L2H.UseVisualStyleBackColor = False
		Me.Op_L2A.BackColor = System.Drawing.SystemColors.Control
		Me.Op_L2A.Cursor = System.Windows.Forms.Cursors.Default
		Me.Op_L2A.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Op_L2A.Location = New System.Drawing.Point(8, 32)
		Me.Op_L2A.Name = "Op_L2A"
		Me.Op_L2A.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Op_L2A.Size = New System.Drawing.Size(50, 18)
		Me.Op_L2A.TabIndex = 108
		Me.Op_L2A.TabStop = True
		Me.Op_L2A.Text = "ASCII"
		Me.Op_L2A.UseVisualStyleBackColor = False
		Me._L2A_40.AcceptsReturn = True
		Me._L2A_40.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_40.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_40.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_40, CType(40, Short))
		Me._L2A_40.Location = New System.Drawing.Point(368, 64)
		Me._L2A_40.MaxLength = 1
		Me._L2A_40.Name = "_L2A_40"
		Me._L2A_40.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_40.Size = New System.Drawing.Size(17, 19)
		Me._L2A_40.TabIndex = 107
		Me._L2A_40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_39.AcceptsReturn = True
		Me._L2A_39.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_39.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_39.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_39, CType(39, Short))
		Me._L2A_39.Location = New System.Drawing.Point(352, 64)
		Me._L2A_39.MaxLength = 1
		Me._L2A_39.Name = "_L2A_39"
		Me._L2A_39.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_39.Size = New System.Drawing.Size(17, 19)
		Me._L2A_39.TabIndex = 106
		Me._L2A_39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_38.AcceptsReturn = True
		Me._L2A_38.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_38.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_38.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_38, CType(38, Short))
		Me._L2A_38.Location = New System.Drawing.Point(336, 64)
		Me._L2A_38.MaxLength = 1
		Me._L2A_38.Name = "_L2A_38"
		Me._L2A_38.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_38.Size = New System.Drawing.Size(17, 19)
		Me._L2A_38.TabIndex = 105
		Me._L2A_38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_37.AcceptsReturn = True
		Me._L2A_37.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_37.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_37.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_37, CType(37, Short))
		Me._L2A_37.Location = New System.Drawing.Point(320, 64)
		Me._L2A_37.MaxLength = 1
		Me._L2A_37.Name = "_L2A_37"
		Me._L2A_37.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_37.Size = New System.Drawing.Size(17, 19)
		Me._L2A_37.TabIndex = 104
		Me._L2A_37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_36.AcceptsReturn = True
		Me._L2A_36.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_36.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_36.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_36, CType(36, Short))
		Me._L2A_36.Location = New System.Drawing.Point(304, 64)
		Me._L2A_36.MaxLength = 1
		Me._L2A_36.Name = "_L2A_36"
		Me._L2A_36.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_36.Size = New System.Drawing.Size(17, 19)
		Me._L2A_36.TabIndex = 103
		Me._L2A_36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_35.AcceptsReturn = True
		Me._L2A_35.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_35.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_35.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_35, CType(35, Short))
		Me._L2A_35.Location = New System.Drawing.Point(288, 64)
		Me._L2A_35.MaxLength = 1
		Me._L2A_35.Name = "_L2A_35"
		Me._L2A_35.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_35.Size = New System.Drawing.Size(17, 19)
		Me._L2A_35.TabIndex = 102
		Me._L2A_35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_34.AcceptsReturn = True
		Me._L2A_34.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_34.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_34.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_34, CType(34, Short))
		Me._L2A_34.Location = New System.Drawing.Point(272, 64)
		Me._L2A_34.MaxLength = 1
		Me._L2A_34.Name = "_L2A_34"
		Me._L2A_34.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_34.Size = New System.Drawing.Size(17, 19)
		Me._L2A_34.TabIndex = 101
		Me._L2A_34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_33.AcceptsReturn = True
		Me._L2A_33.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_33.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_33.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_33, CType(33, Short))
		Me._L2A_33.Location = New System.Drawing.Point(256, 64)
		Me._L2A_33.MaxLength = 1
		Me._L2A_33.Name = "_L2A_33"
		Me._L2A_33.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_33.Size = New System.Drawing.Size(17, 19)
		Me._L2A_33.TabIndex = 100
		Me._L2A_33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_32.AcceptsReturn = True
		Me._L2A_32.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_32.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_32.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_32, CType(32, Short))
		Me._L2A_32.Location = New System.Drawing.Point(240, 64)
		Me._L2A_32.MaxLength = 1
		Me._L2A_32.Name = "_L2A_32"
		Me._L2A_32.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_32.Size = New System.Drawing.Size(17, 19)
		Me._L2A_32.TabIndex = 99
		Me._L2A_32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_31.AcceptsReturn = True
		Me._L2A_31.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_31.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_31.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_31, CType(31, Short))
		Me._L2A_31.Location = New System.Drawing.Point(224, 64)
		Me._L2A_31.MaxLength = 1
		Me._L2A_31.Name = "_L2A_31"
		Me._L2A_31.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_31.Size = New System.Drawing.Size(17, 19)
		Me._L2A_31.TabIndex = 98
		Me._L2A_31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_30.AcceptsReturn = True
		Me._L2A_30.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_30.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_30.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_30, CType(30, Short))
		Me._L2A_30.Location = New System.Drawing.Point(208, 64)
		Me._L2A_30.MaxLength = 1
		Me._L2A_30.Name = "_L2A_30"
		Me._L2A_30.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_30.Size = New System.Drawing.Size(17, 19)
		Me._L2A_30.TabIndex = 97
		Me._L2A_30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_29.AcceptsReturn = True
		Me._L2A_29.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_29.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_29.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_29, CType(29, Short))
		Me._L2A_29.Location = New System.Drawing.Point(192, 64)
		Me._L2A_29.MaxLength = 1
		Me._L2A_29.Name = "_L2A_29"
		Me._L2A_29.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_29.Size = New System.Drawing.Size(17, 19)
		Me._L2A_29.TabIndex = 96
		Me._L2A_29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_28.AcceptsReturn = True
		Me._L2A_28.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_28.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_28.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_28, CType(28, Short))
		Me._L2A_28.Location = New System.Drawing.Point(176, 64)
		Me._L2A_28.MaxLength = 1
		Me._L2A_28.Name = "_L2A_28"
		Me._L2A_28.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_28.Size = New System.Drawing.Size(17, 19)
		Me._L2A_28.TabIndex = 95
		Me._L2A_28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_27.AcceptsReturn = True
		Me._L2A_27.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_27.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_27.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_27, CType(27, Short))
		Me._L2A_27.Location = New System.Drawing.Point(160, 64)
		Me._L2A_27.MaxLength = 1
		Me._L2A_27.Name = "_L2A_27"
		Me._L2A_27.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_27.Size = New System.Drawing.Size(17, 19)
		Me._L2A_27.TabIndex = 94
		Me._L2A_27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_26.AcceptsReturn = True
		Me._L2A_26.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_26.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_26.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_26, CType(26, Short))
		Me._L2A_26.Location = New System.Drawing.Point(144, 64)
		Me._L2A_26.MaxLength = 1
		Me._L2A_26.Name = "_L2A_26"
		Me._L2A_26.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_26.Size = New System.Drawing.Size(17, 19)
		Me._L2A_26.TabIndex = 93
		Me._L2A_26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_25.AcceptsReturn = True
		Me._L2A_25.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_25.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_25.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_25, CType(25, Short))
		Me._L2A_25.Location = New System.Drawing.Point(128, 64)
		Me._L2A_25.MaxLength = 1
		Me._L2A_25.Name = "_L2A_25"
		Me._L2A_25.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_25.Size = New System.Drawing.Size(17, 19)
		Me._L2A_25.TabIndex = 92
		Me._L2A_25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_24.AcceptsReturn = True
		Me._L2A_24.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_24.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_24.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_24, CType(24, Short))
		Me._L2A_24.Location = New System.Drawing.Point(112, 64)
		Me._L2A_24.MaxLength = 1
		Me._L2A_24.Name = "_L2A_24"
		Me._L2A_24.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_24.Size = New System.Drawing.Size(17, 19)
		Me._L2A_24.TabIndex = 91
		Me._L2A_24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_23.AcceptsReturn = True
		Me._L2A_23.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_23.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_23.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_23, CType(23, Short))
		Me._L2A_23.Location = New System.Drawing.Point(96, 64)
		Me._L2A_23.MaxLength = 1
		Me._L2A_23.Name = "_L2A_23"
		Me._L2A_23.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_23.Size = New System.Drawing.Size(17, 19)
		Me._L2A_23.TabIndex = 90
		Me._L2A_23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_22.AcceptsReturn = True
		Me._L2A_22.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_22.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_22.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_22, CType(22, Short))
		Me._L2A_22.Location = New System.Drawing.Point(80, 64)
		Me._L2A_22.MaxLength = 1
		Me._L2A_22.Name = "_L2A_22"
		Me._L2A_22.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_22.Size = New System.Drawing.Size(17, 19)
		Me._L2A_22.TabIndex = 89
		Me._L2A_22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_21.AcceptsReturn = True
		Me._L2A_21.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_21.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_21.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_21, CType(21, Short))
		Me._L2A_21.Location = New System.Drawing.Point(64, 64)
		Me._L2A_21.MaxLength = 1
		Me._L2A_21.Name = "_L2A_21"
		Me._L2A_21.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_21.Size = New System.Drawing.Size(17, 19)
		Me._L2A_21.TabIndex = 88
		Me._L2A_21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_20.AcceptsReturn = True
		Me._L2A_20.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_20.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_20.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_20, CType(20, Short))
		Me._L2A_20.Location = New System.Drawing.Point(368, 32)
		Me._L2A_20.MaxLength = 1
		Me._L2A_20.Name = "_L2A_20"
		Me._L2A_20.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_20.Size = New System.Drawing.Size(17, 19)
		Me._L2A_20.TabIndex = 87
		Me._L2A_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_19.AcceptsReturn = True
		Me._L2A_19.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_19.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_19.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_19, CType(19, Short))
		Me._L2A_19.Location = New System.Drawing.Point(352, 32)
		Me._L2A_19.MaxLength = 1
		Me._L2A_19.Name = "_L2A_19"
		Me._L2A_19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_19.Size = New System.Drawing.Size(17, 19)
		Me._L2A_19.TabIndex = 86
		Me._L2A_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_18.AcceptsReturn = True
		Me._L2A_18.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_18.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_18.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_18, CType(18, Short))
		Me._L2A_18.Location = New System.Drawing.Point(336, 32)
		Me._L2A_18.MaxLength = 1
		Me._L2A_18.Name = "_L2A_18"
		Me._L2A_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_18.Size = New System.Drawing.Size(17, 19)
		Me._L2A_18.TabIndex = 85
		Me._L2A_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_17.AcceptsReturn = True
		Me._L2A_17.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_17.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_17.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_17, CType(17, Short))
		Me._L2A_17.Location = New System.Drawing.Point(320, 32)
		Me._L2A_17.MaxLength = 1
		Me._L2A_17.Name = "_L2A_17"
		Me._L2A_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_17.Size = New System.Drawing.Size(17, 19)
		Me._L2A_17.TabIndex = 84
		Me._L2A_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_16.AcceptsReturn = True
		Me._L2A_16.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_16.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_16.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_16, CType(16, Short))
		Me._L2A_16.Location = New System.Drawing.Point(304, 32)
		Me._L2A_16.MaxLength = 1
		Me._L2A_16.Name = "_L2A_16"
		Me._L2A_16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_16.Size = New System.Drawing.Size(17, 19)
		Me._L2A_16.TabIndex = 83
		Me._L2A_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_15.AcceptsReturn = True
		Me._L2A_15.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_15.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_15.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_15, CType(15, Short))
		Me._L2A_15.Location = New System.Drawing.Point(288, 32)
		Me._L2A_15.MaxLength = 1
		Me._L2A_15.Name = "_L2A_15"
		Me._L2A_15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_15.Size = New System.Drawing.Size(17, 19)
		Me._L2A_15.TabIndex = 82
		Me._L2A_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_14.AcceptsReturn = True
		Me._L2A_14.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_14.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_14.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_14, CType(14, Short))
		Me._L2A_14.Location = New System.Drawing.Point(272, 32)
		Me._L2A_14.MaxLength = 1
		Me._L2A_14.Name = "_L2A_14"
		Me._L2A_14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_14.Size = New System.Drawing.Size(17, 19)
		Me._L2A_14.TabIndex = 81
		Me._L2A_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_13.AcceptsReturn = True
		Me._L2A_13.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_13.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_13.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_13, CType(13, Short))
		Me._L2A_13.Location = New System.Drawing.Point(256, 32)
		Me._L2A_13.MaxLength = 1
		Me._L2A_13.Name = "_L2A_13"
		Me._L2A_13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_13.Size = New System.Drawing.Size(17, 19)
		Me._L2A_13.TabIndex = 80
		Me._L2A_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_12.AcceptsReturn = True
		Me._L2A_12.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_12.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_12.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_12, CType(12, Short))
		Me._L2A_12.Location = New System.Drawing.Point(240, 32)
		Me._L2A_12.MaxLength = 1
		Me._L2A_12.Name = "_L2A_12"
		Me._L2A_12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_12.Size = New System.Drawing.Size(17, 19)
		Me._L2A_12.TabIndex = 79
		Me._L2A_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_11.AcceptsReturn = True
		Me._L2A_11.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_11.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_11.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_11, CType(11, Short))
		Me._L2A_11.Location = New System.Drawing.Point(224, 32)
		Me._L2A_11.MaxLength = 1
		Me._L2A_11.Name = "_L2A_11"
		Me._L2A_11.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_11.Size = New System.Drawing.Size(17, 19)
		Me._L2A_11.TabIndex = 78
		Me._L2A_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_10.AcceptsReturn = True
		Me._L2A_10.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_10.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_10.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_10, CType(10, Short))
		Me._L2A_10.Location = New System.Drawing.Point(208, 32)
		Me._L2A_10.MaxLength = 1
		Me._L2A_10.Name = "_L2A_10"
		Me._L2A_10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_10.Size = New System.Drawing.Size(17, 19)
		Me._L2A_10.TabIndex = 77
		Me._L2A_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_9.AcceptsReturn = True
		Me._L2A_9.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_9.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_9.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_9, CType(9, Short))
		Me._L2A_9.Location = New System.Drawing.Point(192, 32)
		Me._L2A_9.MaxLength = 1
		Me._L2A_9.Name = "_L2A_9"
		Me._L2A_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_9.Size = New System.Drawing.Size(17, 19)
		Me._L2A_9.TabIndex = 76
		Me._L2A_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_8.AcceptsReturn = True
		Me._L2A_8.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_8.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_8.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_8, CType(8, Short))
		Me._L2A_8.Location = New System.Drawing.Point(176, 32)
		Me._L2A_8.MaxLength = 1
		Me._L2A_8.Name = "_L2A_8"
		Me._L2A_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_8.Size = New System.Drawing.Size(17, 19)
		Me._L2A_8.TabIndex = 75
		Me._L2A_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_7.AcceptsReturn = True
		Me._L2A_7.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_7.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_7.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_7, CType(7, Short))
		Me._L2A_7.Location = New System.Drawing.Point(160, 32)
		Me._L2A_7.MaxLength = 1
		Me._L2A_7.Name = "_L2A_7"
		Me._L2A_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_7.Size = New System.Drawing.Size(17, 19)
		Me._L2A_7.TabIndex = 74
		Me._L2A_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_6.AcceptsReturn = True
		Me._L2A_6.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_6.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_6.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_6, CType(6, Short))
		Me._L2A_6.Location = New System.Drawing.Point(144, 32)
		Me._L2A_6.MaxLength = 1
		Me._L2A_6.Name = "_L2A_6"
		Me._L2A_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_6.Size = New System.Drawing.Size(17, 19)
		Me._L2A_6.TabIndex = 73
		Me._L2A_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_5.AcceptsReturn = True
		Me._L2A_5.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_5.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_5.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_5, CType(5, Short))
		Me._L2A_5.Location = New System.Drawing.Point(128, 32)
		Me._L2A_5.MaxLength = 1
		Me._L2A_5.Name = "_L2A_5"
		Me._L2A_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_5.Size = New System.Drawing.Size(17, 19)
		Me._L2A_5.TabIndex = 72
		Me._L2A_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_4.AcceptsReturn = True
		Me._L2A_4.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_4.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_4.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_4, CType(4, Short))
		Me._L2A_4.Location = New System.Drawing.Point(112, 32)
		Me._L2A_4.MaxLength = 1
		Me._L2A_4.Name = "_L2A_4"
		Me._L2A_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_4.Size = New System.Drawing.Size(17, 19)
		Me._L2A_4.TabIndex = 71
		Me._L2A_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_3.AcceptsReturn = True
		Me._L2A_3.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_3.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_3.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_3, CType(3, Short))
		Me._L2A_3.Location = New System.Drawing.Point(96, 32)
		Me._L2A_3.MaxLength = 1
		Me._L2A_3.Name = "_L2A_3"
		Me._L2A_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_3.Size = New System.Drawing.Size(17, 19)
		Me._L2A_3.TabIndex = 70
		Me._L2A_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_2.AcceptsReturn = True
		Me._L2A_2.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_2.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_2.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_2, CType(2, Short))
		Me._L2A_2.Location = New System.Drawing.Point(80, 32)
		Me._L2A_2.MaxLength = 1
		Me._L2A_2.Name = "_L2A_2"
		Me._L2A_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_2.Size = New System.Drawing.Size(17, 19)
		Me._L2A_2.TabIndex = 69
		Me._L2A_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._L2A_1.AcceptsReturn = True
		Me._L2A_1.BackColor = System.Drawing.SystemColors.Window
		Me._L2A_1.Cursor = System.Windows.Forms.Cursors.IBeam
		Me._L2A_1.ForeColor = System.Drawing.SystemColors.WindowText
		Me.L2A.SetIndex(Me._L2A_1, CType(1, Short))
		Me._L2A_1.Location = New System.Drawing.Point(64, 32)
		Me._L2A_1.MaxLength = 1
		Me._L2A_1.Name = "_L2A_1"
		Me._L2A_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._L2A_1.Size = New System.Drawing.Size(17, 19)
		Me._L2A_1.TabIndex = 68
		Me._L2A_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		Me._Label_L2H1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_9, CType(9, Short))
		Me._Label_L2H1_9.Location = New System.Drawing.Point(368, 130)
		Me._Label_L2H1_9.Name = "_Label_L2H1_9"
		Me._Label_L2H1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_9.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_9.TabIndex = 178
		Me._Label_L2H1_9.Text = "40"
		Me._Label_L2H1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_8, CType(8, Short))
		Me._Label_L2H1_8.Location = New System.Drawing.Point(288, 130)
		Me._Label_L2H1_8.Name = "_Label_L2H1_8"
		Me._Label_L2H1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_8.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_8.TabIndex = 177
		Me._Label_L2H1_8.Text = "35"
		Me._Label_L2H1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_7, CType(7, Short))
		Me._Label_L2H1_7.Location = New System.Drawing.Point(216, 130)
		Me._Label_L2H1_7.Name = "_Label_L2H1_7"
		Me._Label_L2H1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_7.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_7.TabIndex = 176
		Me._Label_L2H1_7.Text = "30"
		Me._Label_L2H1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_6, CType(6, Short))
		Me._Label_L2H1_6.Location = New System.Drawing.Point(136, 130)
		Me._Label_L2H1_6.Name = "_Label_L2H1_6"
		Me._Label_L2H1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_6.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_6.TabIndex = 175
		Me._Label_L2H1_6.Text = "25"
		Me._Label_L2H1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_5, CType(5, Short))
		Me._Label_L2H1_5.Location = New System.Drawing.Point(56, 130)
		Me._Label_L2H1_5.Name = "_Label_L2H1_5"
		Me._Label_L2H1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_5.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_5.TabIndex = 174
		Me._Label_L2H1_5.Text = "21"
		Me._Label_L2H1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_4, CType(4, Short))
		Me._Label_L2H1_4.Location = New System.Drawing.Point(368, 96)
		Me._Label_L2H1_4.Name = "_Label_L2H1_4"
		Me._Label_L2H1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_4.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_4.TabIndex = 173
		Me._Label_L2H1_4.Text = "20"
		Me._Label_L2H1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_3, CType(3, Short))
		Me._Label_L2H1_3.Location = New System.Drawing.Point(288, 96)
		Me._Label_L2H1_3.Name = "_Label_L2H1_3"
		Me._Label_L2H1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_3.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_3.TabIndex = 172
		Me._Label_L2H1_3.Text = "15"
		Me._Label_L2H1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_2, CType(2, Short))
		Me._Label_L2H1_2.Location = New System.Drawing.Point(216, 96)
		Me._Label_L2H1_2.Name = "_Label_L2H1_2"
		Me._Label_L2H1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_2.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_2.TabIndex = 171
		Me._Label_L2H1_2.Text = "10"
		Me._Label_L2H1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_1, CType(1, Short))
		Me._Label_L2H1_1.Location = New System.Drawing.Point(136, 96)
		Me._Label_L2H1_1.Name = "_Label_L2H1_1"
		Me._Label_L2H1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_1.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_1.TabIndex = 170
		Me._Label_L2H1_1.Text = "5"
		Me._Label_L2A1_9.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_9.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_9, CType(9, Short))
		Me._Label_L2A1_9.Location = New System.Drawing.Point(368, 50)
		Me._Label_L2A1_9.Name = "_Label_L2A1_9"
		Me._Label_L2A1_9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_9.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_9.TabIndex = 169
		Me._Label_L2A1_9.Text = "40"
		Me._Label_L2A1_8.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_8.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_8, CType(8, Short))
		Me._Label_L2A1_8.Location = New System.Drawing.Point(288, 50)
		Me._Label_L2A1_8.Name = "_Label_L2A1_8"
		Me._Label_L2A1_8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_8.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_8.TabIndex = 168
		Me._Label_L2A1_8.Text = "35"
		Me._Label_L2A1_7.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_7.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_7.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_7, CType(7, Short))
		Me._Label_L2A1_7.Location = New System.Drawing.Point(216, 50)
		Me._Label_L2A1_7.Name = "_Label_L2A1_7"
		Me._Label_L2A1_7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_7.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_7.TabIndex = 167
		Me._Label_L2A1_7.Text = "30"
		Me._Label_L2A1_6.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_6, CType(6, Short))
		Me._Label_L2A1_6.Location = New System.Drawing.Point(136, 50)
		Me._Label_L2A1_6.Name = "_Label_L2A1_6"
		Me._Label_L2A1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_6.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_6.TabIndex = 166
		Me._Label_L2A1_6.Text = "25"
		Me._Label_L2A1_5.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_5, CType(5, Short))
		Me._Label_L2A1_5.Location = New System.Drawing.Point(56, 50)
		Me._Label_L2A1_5.Name = "_Label_L2A1_5"
		Me._Label_L2A1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_5.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_5.TabIndex = 165
		Me._Label_L2A1_5.Text = "21"
		Me._Label_L2A1_4.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_4, CType(4, Short))
		Me._Label_L2A1_4.Location = New System.Drawing.Point(368, 16)
		Me._Label_L2A1_4.Name = "_Label_L2A1_4"
		Me._Label_L2A1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_4.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_4.TabIndex = 164
		Me._Label_L2A1_4.Text = "20"
		Me._Label_L2A1_3.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_3, CType(3, Short))
		Me._Label_L2A1_3.Location = New System.Drawing.Point(288, 16)
		Me._Label_L2A1_3.Name = "_Label_L2A1_3"
		Me._Label_L2A1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_3.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_3.TabIndex = 163
		Me._Label_L2A1_3.Text = "15"
		Me._Label_L2A1_2.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_2, CType(2, Short))
		Me._Label_L2A1_2.Location = New System.Drawing.Point(216, 16)
		Me._Label_L2A1_2.Name = "_Label_L2A1_2"
		Me._Label_L2A1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_2.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_2.TabIndex = 162
		Me._Label_L2A1_2.Text = "10"
		Me._Label_L2A1_1.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_1, CType(1, Short))
		Me._Label_L2A1_1.Location = New System.Drawing.Point(136, 16)
		Me._Label_L2A1_1.Name = "_Label_L2A1_1"
		Me._Label_L2A1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_1.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2A1_1.TabIndex = 161
		Me._Label_L2A1_1.Text = "5"
		Me._Label_L2H1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2H1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2H1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2H1.SetIndex(Me._Label_L2H1_0, CType(0, Short))
		Me._Label_L2H1_0.Location = New System.Drawing.Point(56, 96)
		Me._Label_L2H1_0.Name = "_Label_L2H1_0"
		Me._Label_L2H1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2H1_0.Size = New System.Drawing.Size(25, 17)
		Me._Label_L2H1_0.TabIndex = 110
		Me._Label_L2H1_0.Text = "0"
		Me._Label_L2A1_0.BackColor = System.Drawing.SystemColors.Control
		Me._Label_L2A1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._Label_L2A1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label_L2A1.SetIndex(Me._Label_L2A1_0, CType(0, Short))
		Me._Label_L2A1_0.Location = New System.Drawing.Point(56, 16)
		Me._Label_L2A1_0.Name = "_Label_L2A1_0"
		Me._Label_L2A1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._Label_L2A1_0.Size = New System.Drawing.Size(17, 17)
		Me._Label_L2A1_0.TabIndex = 67
		Me._Label_L2A1_0.Text = "0"
		Me._SSTab1_TabPage2.Controls.Add(UDC_label)
		Me._SSTab1_TabPage2.Controls.Add(Label8)
		Me._SSTab1_TabPage2.Controls.Add(Label9)
		Me._SSTab1_TabPage2.Controls.Add(Label10)
		Me._SSTab1_TabPage2.Controls.Add(Label5)
		Me._SSTab1_TabPage2.Controls.Add(Label12)
		Me._SSTab1_TabPage2.Controls.Add(_map1_1)
		Me._SSTab1_TabPage2.Controls.Add(_map2_1)
		Me._SSTab1_TabPage2.Controls.Add(_map3_1)
		Me._SSTab1_TabPage2.Controls.Add(_map4_1)
		Me._SSTab1_TabPage2.Controls.Add(_map5_1)
		Me._SSTab1_TabPage2.Controls.Add(_map1_2)
		Me._SSTab1_TabPage2.Controls.Add(_map2_2)
		Me._SSTab1_TabPage2.Controls.Add(_map3_2)
		Me._SSTab1_TabPage2.Controls.Add(_map4_2)
		Me._SSTab1_TabPage2.Controls.Add(_map5_2)
		Me._SSTab1_TabPage2.Controls.Add(_map1_3)
		Me._SSTab1_TabPage2.Controls.Add(_map2_3)
		Me._SSTab1_TabPage2.Controls.Add(_map3_3)
		Me._SSTab1_TabPage2.Controls.Add(_map4_3)
		Me._SSTab1_TabPage2.Controls.Add(_map5_3)
		Me._SSTab1_TabPage2.Controls.Add(_map1_4)
		Me._SSTab1_TabPage2.Controls.Add(_map2_4)
		Me._SSTab1_TabPage2.Controls.Add(_map3_4)
		Me._SSTab1_TabPage2.Controls.Add(_map4_4)
		Me._SSTab1_TabPage2.Controls.Add(_map5_4)
		Me._SSTab1_TabPage2.Controls.Add(_map1_5)
		Me._SSTab1_TabPage2.Controls.Add(_map2_5)
		Me._SSTab1_TabPage2.Controls.Add(_map3_5)
		Me._SSTab1_TabPage2.Controls.Add(_map4_5)
		Me._SSTab1_TabPage2.Controls.Add(_map5_5)
		Me._SSTab1_TabPage2.Controls.Add(_map1_6)
		Me._SSTab1_TabPage2.Controls.Add(_map2_6)
		Me._SSTab1_TabPage2.Controls.Add(_map3_6)
		Me._SSTab1_TabPage2.Controls.Add(_map4_6)
		Me._SSTab1_TabPage2.Controls.Add(_map5_6)
		Me._SSTab1_TabPage2.Controls.Add(UDC_UP)
		Me._SSTab1_TabPage2.Controls.Add(UDC_NEXT)
		Me._SSTab1_TabPage2.Controls.Add(UDC_TEXT)
		Me._SSTab1_TabPage2.Controls.Add(_map5_0)
		Me._SSTab1_TabPage2.Controls.Add(_map4_0)
		Me._SSTab1_TabPage2.Controls.Add(_map3_0)
		Me._SSTab1_TabPage2.Controls.Add(_map2_0)
		Me._SSTab1_TabPage2.Controls.Add(_map1_0)
		Me._SSTab1_TabPage2.Controls.Add(MAP_Clear)
		Me._SSTab1_TabPage2.Location = New System.Drawing.Point(4, 19)
		Me._SSTab1_TabPage2.Name = "_SSTab1_TabPage2"
		Me._SSTab1_TabPage2.Size = New System.Drawing.Size(465, 272)
		Me._SSTab1_TabPage2.TabIndex = 2
		Me._SSTab1_TabPage2.Text = "  "
		Me.UDC_label.BackColor = System.Drawing.SystemColors.Control
		Me.UDC_label.Cursor = System.Windows.Forms.Cursors.Default
		Me.UDC_label.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UDC_label.Location = New System.Drawing.Point(8, 40)
		Me.UDC_label.Name = "UDC_label"
		Me.UDC_label.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UDC_label.Size = New System.Drawing.Size(249, 25)
		Me.UDC_label.TabIndex = 219
		Me.UDC_label.Text = "User Defined Character  1"
		Me.UDC_label.Visible = False
		Me.Label8.BackColor = System.Drawing.SystemColors.Control
		Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label8.Location = New System.Drawing.Point(272, 48)
		Me.Label8.Name = "Label8"
		Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label8.Size = New System.Drawing.Size(33, 17)
		Me.Label8.TabIndex = 220
		Me.Label8.Text = "(Hex)"
		Me.Label8.Visible = False
		Me.Label9.BackColor = System.Drawing.SystemColors.Control
		Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label9.Location = New System.Drawing.Point(336, 192)
		Me.Label9.Name = "Label9"
		Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label9.Size = New System.Drawing.Size(113, 17)
		Me.Label9.TabIndex = 221
		Me.Label9.Text = "Range : 0x20~0x7E"
		Me.Label9.Visible = False
		Me.Label10.BackColor = System.Drawing.SystemColors.Control
		Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label10.Location = New System.Drawing.Point(336, 208)
		Me.Label10.Name = "Label10"
		Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label10.Size = New System.Drawing.Size(113, 17)
		Me.Label10.TabIndex = 222
		Me.Label10.Text = "Max Characters = 9"
		Me.Label10.Visible = False
		Me.Label5.BackColor = System.Drawing.SystemColors.Control
		Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label5.Location = New System.Drawing.Point(200, 48)
		Me.Label5.Name = "Label5"
		Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label5.Size = New System.Drawing.Size(17, 17)
		Me.Label5.TabIndex = 224
		Me.Label5.Text = "0x"
		Me.Label5.Visible = False
		Me.Label12.BackColor = System.Drawing.SystemColors.Control
		Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label12.Location = New System.Drawing.Point(24, 104)
		Me.Label12.Name = "Label12"
		Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label12.Size = New System.Drawing.Size(145, 25)
		Me.Label12.TabIndex = 227
		Me.Label12.Text = "User Defined Character"
		Me.Label12.Visible = False
		Me._map1_1.BackColor = System.Drawing.SystemColors.Control
		Me._map1_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._map1_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map1_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map1.SetIndex(Me._map1_1, CType(1, Short))
	End Sub
#End Region 
End Class
