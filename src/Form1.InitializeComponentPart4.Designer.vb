Partial Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
		Dim resources As System.ComponentModel.ComponentResourceManager
		resources = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
		Me._map1_1.Location = New System.Drawing.Point(192, 96)
		Me._map1_1.Name = "_map1_1"
		Me._map1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map1_1.Size = New System.Drawing.Size(23, 23)
		Me._map1_1.TabIndex = 181
		Me._map1_1.UseVisualStyleBackColor = False
		Me._map1_1.Visible = False
		Me._map2_1.BackColor = System.Drawing.SystemColors.Control
		Me._map2_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._map2_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map2_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map2.SetIndex(Me._map2_1, CType(1, Short))
		Me._map2_1.Location = New System.Drawing.Point(216, 96)
		Me._map2_1.Name = "_map2_1"
		Me._map2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map2_1.Size = New System.Drawing.Size(23, 23)
		Me._map2_1.TabIndex = 182
		Me._map2_1.UseVisualStyleBackColor = False
		Me._map2_1.Visible = False
		Me._map3_1.BackColor = System.Drawing.SystemColors.Control
		Me._map3_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._map3_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map3_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map3.SetIndex(Me._map3_1, CType(1, Short))
		Me._map3_1.Location = New System.Drawing.Point(240, 96)
		Me._map3_1.Name = "_map3_1"
		Me._map3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map3_1.Size = New System.Drawing.Size(23, 23)
		Me._map3_1.TabIndex = 183
		Me._map3_1.UseVisualStyleBackColor = False
		Me._map3_1.Visible = False
		Me._map4_1.BackColor = System.Drawing.SystemColors.Control
		Me._map4_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._map4_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map4_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map4.SetIndex(Me._map4_1, CType(1, Short))
		Me._map4_1.Location = New System.Drawing.Point(264, 96)
		Me._map4_1.Name = "_map4_1"
		Me._map4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map4_1.Size = New System.Drawing.Size(23, 23)
		Me._map4_1.TabIndex = 184
		Me._map4_1.UseVisualStyleBackColor = False
		Me._map4_1.Visible = False
		Me._map5_1.BackColor = System.Drawing.SystemColors.Control
		Me._map5_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._map5_1.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map5_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map5.SetIndex(Me._map5_1, CType(1, Short))
		Me._map5_1.Location = New System.Drawing.Point(288, 96)
		Me._map5_1.Name = "_map5_1"
		Me._map5_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map5_1.Size = New System.Drawing.Size(23, 23)
		Me._map5_1.TabIndex = 185
		Me._map5_1.UseVisualStyleBackColor = False
		Me._map5_1.Visible = False
		Me._map1_2.BackColor = System.Drawing.SystemColors.Control
		Me._map1_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._map1_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map1_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map1.SetIndex(Me._map1_2, CType(2, Short))
		Me._map1_2.Location = New System.Drawing.Point(192, 120)
		Me._map1_2.Name = "_map1_2"
		Me._map1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map1_2.Size = New System.Drawing.Size(23, 23)
		Me._map1_2.TabIndex = 186
		Me._map1_2.UseVisualStyleBackColor = False
		Me._map1_2.Visible = False
		Me._map2_2.BackColor = System.Drawing.SystemColors.Control
		Me._map2_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._map2_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map2_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map2.SetIndex(Me._map2_2, CType(2, Short))
		Me._map2_2.Location = New System.Drawing.Point(216, 120)
		Me._map2_2.Name = "_map2_2"
		Me._map2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map2_2.Size = New System.Drawing.Size(23, 23)
		Me._map2_2.TabIndex = 187
		Me._map2_2.UseVisualStyleBackColor = False
		Me._map2_2.Visible = False
		Me._map3_2.BackColor = System.Drawing.SystemColors.Control
		Me._map3_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._map3_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map3_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map3.SetIndex(Me._map3_2, CType(2, Short))
		Me._map3_2.Location = New System.Drawing.Point(240, 120)
		Me._map3_2.Name = "_map3_2"
		Me._map3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map3_2.Size = New System.Drawing.Size(23, 23)
		Me._map3_2.TabIndex = 188
		Me._map3_2.UseVisualStyleBackColor = False
		Me._map3_2.Visible = False
		Me._map4_2.BackColor = System.Drawing.SystemColors.Control
		Me._map4_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._map4_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map4_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map4.SetIndex(Me._map4_2, CType(2, Short))
		Me._map4_2.Location = New System.Drawing.Point(264, 120)
		Me._map4_2.Name = "_map4_2"
		Me._map4_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map4_2.Size = New System.Drawing.Size(23, 23)
		Me._map4_2.TabIndex = 189
		Me._map4_2.UseVisualStyleBackColor = False
		Me._map4_2.Visible = False
		Me._map5_2.BackColor = System.Drawing.SystemColors.Control
		Me._map5_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._map5_2.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map5_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map5.SetIndex(Me._map5_2, CType(2, Short))
		Me._map5_2.Location = New System.Drawing.Point(288, 120)
		Me._map5_2.Name = "_map5_2"
		Me._map5_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map5_2.Size = New System.Drawing.Size(23, 23)
		Me._map5_2.TabIndex = 190
		Me._map5_2.UseVisualStyleBackColor = False
		Me._map5_2.Visible = False
		Me._map1_3.BackColor = System.Drawing.SystemColors.Control
		Me._map1_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._map1_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map1_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map1.SetIndex(Me._map1_3, CType(3, Short))
		Me._map1_3.Location = New System.Drawing.Point(192, 144)
		Me._map1_3.Name = "_map1_3"
		Me._map1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map1_3.Size = New System.Drawing.Size(23, 23)
		Me._map1_3.TabIndex = 191
		Me._map1_3.UseVisualStyleBackColor = False
		Me._map1_3.Visible = False
		Me._map2_3.BackColor = System.Drawing.SystemColors.Control
		Me._map2_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._map2_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map2_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map2.SetIndex(Me._map2_3, CType(3, Short))
		Me._map2_3.Location = New System.Drawing.Point(216, 144)
		Me._map2_3.Name = "_map2_3"
		Me._map2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map2_3.Size = New System.Drawing.Size(23, 23)
		Me._map2_3.TabIndex = 192
		Me._map2_3.UseVisualStyleBackColor = False
		Me._map2_3.Visible = False
		Me._map3_3.BackColor = System.Drawing.SystemColors.Control
		Me._map3_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._map3_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map3_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map3.SetIndex(Me._map3_3, CType(3, Short))
		Me._map3_3.Location = New System.Drawing.Point(240, 144)
		Me._map3_3.Name = "_map3_3"
		Me._map3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map3_3.Size = New System.Drawing.Size(23, 23)
		Me._map3_3.TabIndex = 193
		Me._map3_3.UseVisualStyleBackColor = False
		Me._map3_3.Visible = False
		Me._map4_3.BackColor = System.Drawing.SystemColors.Control
		Me._map4_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._map4_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map4_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map4.SetIndex(Me._map4_3, CType(3, Short))
		Me._map4_3.Location = New System.Drawing.Point(264, 144)
		Me._map4_3.Name = "_map4_3"
		Me._map4_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map4_3.Size = New System.Drawing.Size(23, 23)
		Me._map4_3.TabIndex = 194
		Me._map4_3.UseVisualStyleBackColor = False
		Me._map4_3.Visible = False
		Me._map5_3.BackColor = System.Drawing.SystemColors.Control
		Me._map5_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._map5_3.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map5_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map5.SetIndex(Me._map5_3, CType(3, Short))
		Me._map5_3.Location = New System.Drawing.Point(288, 144)
		Me._map5_3.Name = "_map5_3"
		Me._map5_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map5_3.Size = New System.Drawing.Size(23, 23)
		Me._map5_3.TabIndex = 195
		Me._map5_3.UseVisualStyleBackColor = False
		Me._map5_3.Visible = False
		Me._map1_4.BackColor = System.Drawing.SystemColors.Control
		Me._map1_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._map1_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map1_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map1.SetIndex(Me._map1_4, CType(4, Short))
		Me._map1_4.Location = New System.Drawing.Point(192, 168)
		Me._map1_4.Name = "_map1_4"
		Me._map1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map1_4.Size = New System.Drawing.Size(23, 23)
		Me._map1_4.TabIndex = 196
		Me._map1_4.UseVisualStyleBackColor = False
		Me._map1_4.Visible = False
		Me._map2_4.BackColor = System.Drawing.SystemColors.Control
		Me._map2_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._map2_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map2_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map2.SetIndex(Me._map2_4, CType(4, Short))
		Me._map2_4.Location = New System.Drawing.Point(216, 168)
		Me._map2_4.Name = "_map2_4"
		Me._map2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map2_4.Size = New System.Drawing.Size(23, 23)
		Me._map2_4.TabIndex = 197
		Me._map2_4.UseVisualStyleBackColor = False
		Me._map2_4.Visible = False
		Me._map3_4.BackColor = System.Drawing.SystemColors.Control
		Me._map3_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._map3_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map3_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map3.SetIndex(Me._map3_4, CType(4, Short))
		Me._map3_4.Location = New System.Drawing.Point(240, 168)
		Me._map3_4.Name = "_map3_4"
		Me._map3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map3_4.Size = New System.Drawing.Size(23, 23)
		Me._map3_4.TabIndex = 198
		Me._map3_4.UseVisualStyleBackColor = False
		Me._map3_4.Visible = False
		Me._map4_4.BackColor = System.Drawing.SystemColors.Control
		Me._map4_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._map4_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map4_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map4.SetIndex(Me._map4_4, CType(4, Short))
		Me._map4_4.Location = New System.Drawing.Point(264, 168)
		Me._map4_4.Name = "_map4_4"
		Me._map4_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map4_4.Size = New System.Drawing.Size(23, 23)
		Me._map4_4.TabIndex = 199
		Me._map4_4.UseVisualStyleBackColor = False
		Me._map4_4.Visible = False
		Me._map5_4.BackColor = System.Drawing.SystemColors.Control
		Me._map5_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._map5_4.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map5_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map5.SetIndex(Me._map5_4, CType(4, Short))
		Me._map5_4.Location = New System.Drawing.Point(288, 168)
		Me._map5_4.Name = "_map5_4"
		Me._map5_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map5_4.Size = New System.Drawing.Size(23, 23)
		Me._map5_4.TabIndex = 200
		Me._map5_4.UseVisualStyleBackColor = False
		Me._map5_4.Visible = False
		Me._map1_5.BackColor = System.Drawing.SystemColors.Control
		Me._map1_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._map1_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map1_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map1.SetIndex(Me._map1_5, CType(5, Short))
		Me._map1_5.Location = New System.Drawing.Point(192, 192)
		Me._map1_5.Name = "_map1_5"
		Me._map1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map1_5.Size = New System.Drawing.Size(23, 23)
		Me._map1_5.TabIndex = 201
		Me._map1_5.UseVisualStyleBackColor = False
		Me._map1_5.Visible = False
		Me._map2_5.BackColor = System.Drawing.SystemColors.Control
		Me._map2_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._map2_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map2_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map2.SetIndex(Me._map2_5, CType(5, Short))
		Me._map2_5.Location = New System.Drawing.Point(216, 192)
		Me._map2_5.Name = "_map2_5"
		Me._map2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map2_5.Size = New System.Drawing.Size(23, 23)
		Me._map2_5.TabIndex = 202
		Me._map2_5.UseVisualStyleBackColor = False
		Me._map2_5.Visible = False
		Me._map3_5.BackColor = System.Drawing.SystemColors.Control
		Me._map3_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._map3_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map3_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map3.SetIndex(Me._map3_5, CType(5, Short))
		Me._map3_5.Location = New System.Drawing.Point(240, 192)
		Me._map3_5.Name = "_map3_5"
		Me._map3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map3_5.Size = New System.Drawing.Size(23, 23)
		Me._map3_5.TabIndex = 203
		Me._map3_5.UseVisualStyleBackColor = False
		Me._map3_5.Visible = False
		Me._map4_5.BackColor = System.Drawing.SystemColors.Control
		Me._map4_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._map4_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map4_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map4.SetIndex(Me._map4_5, CType(5, Short))
		Me._map4_5.Location = New System.Drawing.Point(264, 192)
		Me._map4_5.Name = "_map4_5"
		Me._map4_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map4_5.Size = New System.Drawing.Size(23, 23)
		Me._map4_5.TabIndex = 204
		Me._map4_5.UseVisualStyleBackColor = False
		Me._map4_5.Visible = False
		Me._map5_5.BackColor = System.Drawing.SystemColors.Control
		Me._map5_5.Cursor = System.Windows.Forms.Cursors.Default
		Me._map5_5.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map5_5.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map5.SetIndex(Me._map5_5, CType(5, Short))
		Me._map5_5.Location = New System.Drawing.Point(288, 192)
		Me._map5_5.Name = "_map5_5"
		Me._map5_5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map5_5.Size = New System.Drawing.Size(23, 23)
		Me._map5_5.TabIndex = 205
		Me._map5_5.UseVisualStyleBackColor = False
		Me._map5_5.Visible = False
		Me._map1_6.BackColor = System.Drawing.SystemColors.Control
		Me._map1_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._map1_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map1_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map1.SetIndex(Me._map1_6, CType(6, Short))
		Me._map1_6.Location = New System.Drawing.Point(192, 216)
		Me._map1_6.Name = "_map1_6"
		Me._map1_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map1_6.Size = New System.Drawing.Size(23, 23)
		Me._map1_6.TabIndex = 206
		Me._map1_6.UseVisualStyleBackColor = False
		Me._map1_6.Visible = False
		Me._map2_6.BackColor = System.Drawing.SystemColors.Control
		Me._map2_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._map2_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map2_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map2.SetIndex(Me._map2_6, CType(6, Short))
		Me._map2_6.Location = New System.Drawing.Point(216, 216)
		Me._map2_6.Name = "_map2_6"
		Me._map2_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map2_6.Size = New System.Drawing.Size(23, 23)
		Me._map2_6.TabIndex = 207
		Me._map2_6.UseVisualStyleBackColor = False
		Me._map2_6.Visible = False
		Me._map3_6.BackColor = System.Drawing.SystemColors.Control
		Me._map3_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._map3_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map3_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map3.SetIndex(Me._map3_6, CType(6, Short))
		Me._map3_6.Location = New System.Drawing.Point(240, 216)
		Me._map3_6.Name = "_map3_6"
		Me._map3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map3_6.Size = New System.Drawing.Size(23, 23)
		Me._map3_6.TabIndex = 208
		Me._map3_6.UseVisualStyleBackColor = False
		Me._map3_6.Visible = False
		Me._map4_6.BackColor = System.Drawing.SystemColors.Control
		Me._map4_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._map4_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map4_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map4.SetIndex(Me._map4_6, CType(6, Short))
		Me._map4_6.Location = New System.Drawing.Point(264, 216)
		Me._map4_6.Name = "_map4_6"
		Me._map4_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map4_6.Size = New System.Drawing.Size(23, 23)
		Me._map4_6.TabIndex = 209
		Me._map4_6.UseVisualStyleBackColor = False
		Me._map4_6.Visible = False
		Me._map5_6.BackColor = System.Drawing.SystemColors.Control
		Me._map5_6.Cursor = System.Windows.Forms.Cursors.Default
		Me._map5_6.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map5_6.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map5.SetIndex(Me._map5_6, CType(6, Short))
		Me._map5_6.Location = New System.Drawing.Point(288, 216)
		Me._map5_6.Name = "_map5_6"
		Me._map5_6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map5_6.Size = New System.Drawing.Size(23, 23)
		Me._map5_6.TabIndex = 210
		Me._map5_6.UseVisualStyleBackColor = False
		Me._map5_6.Visible = False
		Me.UDC_UP.BackColor = System.Drawing.SystemColors.Control
		Me.UDC_UP.Cursor = System.Windows.Forms.Cursors.Default
		Me.UDC_UP.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UDC_UP.Location = New System.Drawing.Point(144, 40)
		Me.UDC_UP.Name = "UDC_UP"
		Me.UDC_UP.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UDC_UP.Size = New System.Drawing.Size(49, 25)
		Me.UDC_UP.TabIndex = 211
		Me.UDC_UP.Text = "<<"
		Me.UDC_UP.UseVisualStyleBackColor = False
		Me.UDC_UP.Visible = False
		Me.UDC_NEXT.BackColor = System.Drawing.SystemColors.Control
		Me.UDC_NEXT.Cursor = System.Windows.Forms.Cursors.Default
		Me.UDC_NEXT.ForeColor = System.Drawing.SystemColors.ControlText
		Me.UDC_NEXT.Location = New System.Drawing.Point(312, 40)
		Me.UDC_NEXT.Name = "UDC_NEXT"
		Me.UDC_NEXT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UDC_NEXT.Size = New System.Drawing.Size(49, 25)
		Me.UDC_NEXT.TabIndex = 212
		Me.UDC_NEXT.Text = ">>"
		Me.UDC_NEXT.UseVisualStyleBackColor = False
		Me.UDC_NEXT.Visible = False
		Me.UDC_TEXT.AcceptsReturn = True
		Me.UDC_TEXT.BackColor = System.Drawing.SystemColors.Window
		Me.UDC_TEXT.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.UDC_TEXT.ForeColor = System.Drawing.SystemColors.WindowText
		Me.UDC_TEXT.Location = New System.Drawing.Point(224, 48)
		Me.UDC_TEXT.MaxLength = 2
		Me.UDC_TEXT.Name = "UDC_TEXT"
		Me.UDC_TEXT.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.UDC_TEXT.Size = New System.Drawing.Size(41, 19)
		Me.UDC_TEXT.TabIndex = 213
		Me.UDC_TEXT.Visible = False
		Me._map5_0.BackColor = System.Drawing.SystemColors.Control
		Me._map5_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._map5_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map5_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map5.SetIndex(Me._map5_0, CType(0, Short))
		Me._map5_0.Location = New System.Drawing.Point(288, 72)
		Me._map5_0.Name = "_map5_0"
		Me._map5_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map5_0.Size = New System.Drawing.Size(23, 23)
		Me._map5_0.TabIndex = 214
		Me._map5_0.UseVisualStyleBackColor = False
		Me._map5_0.Visible = False
		Me._map4_0.BackColor = System.Drawing.SystemColors.Control
		Me._map4_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._map4_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map4_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map4.SetIndex(Me._map4_0, CType(0, Short))
		Me._map4_0.Location = New System.Drawing.Point(264, 72)
		Me._map4_0.Name = "_map4_0"
		Me._map4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map4_0.Size = New System.Drawing.Size(23, 23)
		Me._map4_0.TabIndex = 215
		Me._map4_0.UseVisualStyleBackColor = False
		Me._map4_0.Visible = False
		Me._map3_0.BackColor = System.Drawing.SystemColors.Control
		Me._map3_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._map3_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map3_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map3.SetIndex(Me._map3_0, CType(0, Short))
		Me._map3_0.Location = New System.Drawing.Point(240, 72)
		Me._map3_0.Name = "_map3_0"
		Me._map3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map3_0.Size = New System.Drawing.Size(23, 23)
		Me._map3_0.TabIndex = 216
		Me._map3_0.UseVisualStyleBackColor = False
		Me._map3_0.Visible = False
		Me._map2_0.BackColor = System.Drawing.SystemColors.Control
		Me._map2_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._map2_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map2_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map2.SetIndex(Me._map2_0, CType(0, Short))
		Me._map2_0.Location = New System.Drawing.Point(216, 72)
		Me._map2_0.Name = "_map2_0"
		Me._map2_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map2_0.Size = New System.Drawing.Size(23, 23)
		Me._map2_0.TabIndex = 217
		Me._map2_0.UseVisualStyleBackColor = False
		Me._map2_0.Visible = False
		Me._map1_0.BackColor = System.Drawing.SystemColors.Control
		Me._map1_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._map1_0.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._map1_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.map1.SetIndex(Me._map1_0, CType(0, Short))
		Me._map1_0.Location = New System.Drawing.Point(192, 72)
		Me._map1_0.Name = "_map1_0"
		Me._map1_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._map1_0.Size = New System.Drawing.Size(23, 23)
		Me._map1_0.TabIndex = 218
		Me._map1_0.UseVisualStyleBackColor = False
		Me._map1_0.Visible = False
		Me.MAP_Clear.BackColor = System.Drawing.SystemColors.Control
		Me.MAP_Clear.Cursor = System.Windows.Forms.Cursors.Default
		Me.MAP_Clear.ForeColor = System.Drawing.SystemColors.ControlText
		Me.MAP_Clear.Location = New System.Drawing.Point(128, 216)
		Me.MAP_Clear.Name = "MAP_Clear"
		Me.MAP_Clear.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.MAP_Clear.Size = New System.Drawing.Size(57, 25)
		Me.MAP_Clear.TabIndex = 223
		Me.MAP_Clear.Text = "Clear"
		Me.MAP_Clear.UseVisualStyleBackColor = False
		Me.MAP_Clear.Visible = False
		Me.SetAllDefault.BackColor = System.Drawing.SystemColors.Control
		Me.SetAllDefault.Cursor = System.Windows.Forms.Cursors.Default
		Me.SetAllDefault.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.SetAllDefault.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SetAllDefault.Location = New System.Drawing.Point(344, 16)
		Me.SetAllDefault.Name = "SetAllDefault"
		Me.SetAllDefault.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SetAllDefault.Size = New System.Drawing.Size(121, 33)
		Me.SetAllDefault.TabIndex = 0
		Me.SetAllDefault.Text = "Set All Default"
		Me.SetAllDefault.UseVisualStyleBackColor = False
		Me.Label16.BackColor = System.Drawing.SystemColors.Control
		Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label16.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label16.Location = New System.Drawing.Point(448, 336)
		Me.Label16.Name = "Label16"
		Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label16.Size = New System.Drawing.Size(25, 17)
		Me.Label16.TabIndex = 64
		Me.Label16.Text = "  15"
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(328, 336)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(25, 17)
		Me.Label15.TabIndex = 63
		Me.Label15.Text = "  10"
		Me.Label14.BackColor = System.Drawing.SystemColors.Control
		Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label14.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label14.Location = New System.Drawing.Point(208, 336)
		Me.Label14.Name = "Label14"
		Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label14.Size = New System.Drawing.Size(17, 17)
		Me.Label14.TabIndex = 62
		Me.Label14.Text = "   5"
		Me.Label13.BackColor = System.Drawing.SystemColors.Control
		Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label13.Font = New System.Drawing.Font("Arial", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label13.Location = New System.Drawing.Point(96, 336)
		Me.Label13.Name = "Label13"
		Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label13.Size = New System.Drawing.Size(17, 17)
		Me.Label13.TabIndex = 61
		Me.Label13.Text = " 0"
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.SystemColors.Control
		Me.ClientSize = New System.Drawing.Size(474, 394)
		Me.Controls.Add(Frame3)
		Me.Controls.Add(Save)
		Me.Controls.Add(Load_Renamed)
		Me.Controls.Add(Download)
		Me.Controls.Add(SSTab1)
		Me.Controls.Add(SetAllDefault)
		Me.Controls.Add(Label16)
		Me.Controls.Add(Label15)
		Me.Controls.Add(Label14)
		Me.Controls.Add(Label13)
		Me.Cursor = System.Windows.Forms.Cursors.Default
		Me.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ForeColor = System.Drawing.Color.Black
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.Location = New System.Drawing.Point(11, 22)
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "Form1"
		Me.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "VFD_setup_V5.1"
		Frame3.ResumeLayout(False)
		SSTab1.ResumeLayout(False)
		_SSTab1_TabPage0.ResumeLayout(False)
		_SSTab1_TabPage1.ResumeLayout(False)
		Frame1.ResumeLayout(False)
		Frame1.PerformLayout()
		Frame2.ResumeLayout(False)
		Frame2.PerformLayout()
		_SSTab1_TabPage2.ResumeLayout(False)
		_SSTab1_TabPage2.PerformLayout()
		CType(Me.L1A,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.L1H,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.L2A,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.L2H,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label_L1A1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label_L1H1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label_L2A1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.Label_L2H1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.map1,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.map2,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.map3,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.map4,System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.map5,System.ComponentModel.ISupportInitialize).EndInit
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
