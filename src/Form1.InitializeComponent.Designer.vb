Option Strict Off
Option Explicit On
Imports System
Imports System.IO.Ports
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.GetSetting_Renamed = New System.Windows.Forms.Button
        Me.Baud = New System.Windows.Forms.ComboBox
        Me.Comm = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.OpenFileOpen = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileSave = New System.Windows.Forms.SaveFileDialog
        Me.Save = New System.Windows.Forms.Button
        Me.Load_Renamed = New System.Windows.Forms.Button
        Me.Download = New System.Windows.Forms.Button
        Me.SSTab1 = New System.Windows.Forms.TabControl
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Char_Renamed = New System.Windows.Forms.ComboBox
        Me.Command_Renamed = New System.Windows.Forms.ComboBox
        Me.BaudRate = New System.Windows.Forms.ComboBox
        Me.Passthru = New System.Windows.Forms.ComboBox
        Me.standby = New System.Windows.Forms.ComboBox
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Scrollupline = New System.Windows.Forms.CheckBox
        Me.CLR_MSG1 = New System.Windows.Forms.Button
        Me._L1H_20 = New System.Windows.Forms.TextBox
        Me._L1H_19 = New System.Windows.Forms.TextBox
        Me._L1H_18 = New System.Windows.Forms.TextBox
        Me._L1H_17 = New System.Windows.Forms.TextBox
        Me._L1H_16 = New System.Windows.Forms.TextBox
        Me._L1H_15 = New System.Windows.Forms.TextBox
        Me._L1H_14 = New System.Windows.Forms.TextBox
        Me._L1H_13 = New System.Windows.Forms.TextBox
        Me._L1H_12 = New System.Windows.Forms.TextBox
        Me._L1H_11 = New System.Windows.Forms.TextBox
        Me._L1H_10 = New System.Windows.Forms.TextBox
        Me._L1H_9 = New System.Windows.Forms.TextBox
        Me._L1H_8 = New System.Windows.Forms.TextBox
        Me._L1H_7 = New System.Windows.Forms.TextBox
        Me._L1H_6 = New System.Windows.Forms.TextBox
        Me._L1H_5 = New System.Windows.Forms.TextBox
        Me._L1H_4 = New System.Windows.Forms.TextBox
        Me._L1H_3 = New System.Windows.Forms.TextBox
        Me._L1H_2 = New System.Windows.Forms.TextBox
        Me._L1H_1 = New System.Windows.Forms.TextBox
        Me.Op_L1H = New System.Windows.Forms.RadioButton
        Me.Op_L1A = New System.Windows.Forms.RadioButton
        Me._L1A_20 = New System.Windows.Forms.TextBox
        Me._L1A_19 = New System.Windows.Forms.TextBox
        Me._L1A_18 = New System.Windows.Forms.TextBox
        Me._L1A_17 = New System.Windows.Forms.TextBox
        Me._L1A_16 = New System.Windows.Forms.TextBox
        Me._L1A_15 = New System.Windows.Forms.TextBox
        Me._L1A_14 = New System.Windows.Forms.TextBox
        Me._L1A_13 = New System.Windows.Forms.TextBox
        Me._L1A_12 = New System.Windows.Forms.TextBox
        Me._L1A_11 = New System.Windows.Forms.TextBox
        Me._L1A_10 = New System.Windows.Forms.TextBox
        Me._L1A_9 = New System.Windows.Forms.TextBox
        Me._L1A_8 = New System.Windows.Forms.TextBox
        Me._L1A_7 = New System.Windows.Forms.TextBox
        Me._L1A_6 = New System.Windows.Forms.TextBox
        Me._L1A_5 = New System.Windows.Forms.TextBox
        Me._L1A_4 = New System.Windows.Forms.TextBox
        Me._L1A_3 = New System.Windows.Forms.TextBox
        Me._L1A_2 = New System.Windows.Forms.TextBox
        Me._L1A_1 = New System.Windows.Forms.TextBox
        Me._Label_L1H1_4 = New System.Windows.Forms.Label
        Me._Label_L1H1_3 = New System.Windows.Forms.Label
        Me._Label_L1H1_2 = New System.Windows.Forms.Label
        Me._Label_L1H1_1 = New System.Windows.Forms.Label
        Me._Label_L1A1_4 = New System.Windows.Forms.Label
        Me._Label_L1A1_3 = New System.Windows.Forms.Label
        Me._Label_L1A1_2 = New System.Windows.Forms.Label
        Me._Label_L1A1_1 = New System.Windows.Forms.Label
        Me._Label_L1A1_0 = New System.Windows.Forms.Label
        Me._Label_L1H1_0 = New System.Windows.Forms.Label
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.Scrolllowline = New System.Windows.Forms.CheckBox
        Me.CLR_MSG2 = New System.Windows.Forms.Button
        Me._L2H_40 = New System.Windows.Forms.TextBox
        Me._L2H_39 = New System.Windows.Forms.TextBox
        Me._L2H_38 = New System.Windows.Forms.TextBox
        Me._L2H_37 = New System.Windows.Forms.TextBox
        Me._L2H_36 = New System.Windows.Forms.TextBox
        Me._L2H_35 = New System.Windows.Forms.TextBox
        Me._L2H_34 = New System.Windows.Forms.TextBox
        Me._L2H_33 = New System.Windows.Forms.TextBox
        Me._L2H_32 = New System.Windows.Forms.TextBox
        Me._L2H_31 = New System.Windows.Forms.TextBox
        Me._L2H_30 = New System.Windows.Forms.TextBox
        Me._L2H_29 = New System.Windows.Forms.TextBox
        Me._L2H_28 = New System.Windows.Forms.TextBox
        Me._L2H_27 = New System.Windows.Forms.TextBox
        Me._L2H_26 = New System.Windows.Forms.TextBox
        Me._L2H_25 = New System.Windows.Forms.TextBox
        Me._L2H_24 = New System.Windows.Forms.TextBox
        Me._L2H_23 = New System.Windows.Forms.TextBox
        Me._L2H_22 = New System.Windows.Forms.TextBox
        Me._L2H_21 = New System.Windows.Forms.TextBox
        Me._L2H_20 = New System.Windows.Forms.TextBox
        Me._L2H_19 = New System.Windows.Forms.TextBox
        Me._L2H_18 = New System.Windows.Forms.TextBox
        Me._L2H_17 = New System.Windows.Forms.TextBox
        Me._L2H_16 = New System.Windows.Forms.TextBox
        Me._L2H_15 = New System.Windows.Forms.TextBox
        Me._L2H_14 = New System.Windows.Forms.TextBox
        Me._L2H_13 = New System.Windows.Forms.TextBox
        Me._L2H_12 = New System.Windows.Forms.TextBox
        Me._L2H_11 = New System.Windows.Forms.TextBox
        Me._L2H_10 = New System.Windows.Forms.TextBox
        Me._L2H_9 = New System.Windows.Forms.TextBox
        Me._L2H_8 = New System.Windows.Forms.TextBox
        Me._L2H_7 = New System.Windows.Forms.TextBox
        Me._L2H_6 = New System.Windows.Forms.TextBox
        Me._L2H_5 = New System.Windows.Forms.TextBox
        Me._L2H_4 = New System.Windows.Forms.TextBox
        Me._L2H_3 = New System.Windows.Forms.TextBox
        Me._L2H_2 = New System.Windows.Forms.TextBox
        Me._L2H_1 = New System.Windows.Forms.TextBox
        Me.Op_L2H = New System.Windows.Forms.RadioButton
        Me.Op_L2A = New System.Windows.Forms.RadioButton
        Me._L2A_40 = New System.Windows.Forms.TextBox
        Me._L2A_39 = New System.Windows.Forms.TextBox
        Me._L2A_38 = New System.Windows.Forms.TextBox
        Me._L2A_37 = New System.Windows.Forms.TextBox
        Me._L2A_36 = New System.Windows.Forms.TextBox
        Me._L2A_35 = New System.Windows.Forms.TextBox
        Me._L2A_34 = New System.Windows.Forms.TextBox
        Me._L2A_33 = New System.Windows.Forms.TextBox
        Me._L2A_32 = New System.Windows.Forms.TextBox
        Me._L2A_31 = New System.Windows.Forms.TextBox
        Me._L2A_30 = New System.Windows.Forms.TextBox
        Me._L2A_29 = New System.Windows.Forms.TextBox
        Me._L2A_28 = New System.Windows.Forms.TextBox
        Me._L2A_27 = New System.Windows.Forms.TextBox
        Me._L2A_26 = New System.Windows.Forms.TextBox
        Me._L2A_25 = New System.Windows.Forms.TextBox
        Me._L2A_24 = New System.Windows.Forms.TextBox
        Me._L2A_23 = New System.Windows.Forms.TextBox
        Me._L2A_22 = New System.Windows.Forms.TextBox
        Me._L2A_21 = New System.Windows.Forms.TextBox
        Me._L2A_20 = New System.Windows.Forms.TextBox
        Me._L2A_19 = New System.Windows.Forms.TextBox
        Me._L2A_18 = New System.Windows.Forms.TextBox
        Me._L2A_17 = New System.Windows.Forms.TextBox
        Me._L2A_16 = New System.Windows.Forms.TextBox
        Me._L2A_15 = New System.Windows.Forms.TextBox
        Me._L2A_14 = New System.Windows.Forms.TextBox
        Me._L2A_13 = New System.Windows.Forms.TextBox
        Me._L2A_12 = New System.Windows.Forms.TextBox
        Me._L2A_11 = New System.Windows.Forms.TextBox
        Me._L2A_10 = New System.Windows.Forms.TextBox
        Me._L2A_9 = New System.Windows.Forms.TextBox
        Me._L2A_8 = New System.Windows.Forms.TextBox
        Me._L2A_7 = New System.Windows.Forms.TextBox
        Me._L2A_6 = New System.Windows.Forms.TextBox
        Me._L2A_5 = New System.Windows.Forms.TextBox
        Me._L2A_4 = New System.Windows.Forms.TextBox
        Me._L2A_3 = New System.Windows.Forms.TextBox
        Me._L2A_2 = New System.Windows.Forms.TextBox
        Me._L2A_1 = New System.Windows.Forms.TextBox
        Me._Label_L2H1_9 = New System.Windows.Forms.Label
        Me._Label_L2H1_8 = New System.Windows.Forms.Label
        Me._Label_L2H1_7 = New System.Windows.Forms.Label
        Me._Label_L2H1_6 = New System.Windows.Forms.Label
        Me._Label_L2H1_5 = New System.Windows.Forms.Label
        Me._Label_L2H1_4 = New System.Windows.Forms.Label
        Me._Label_L2H1_3 = New System.Windows.Forms.Label
        Me._Label_L2H1_2 = New System.Windows.Forms.Label
        Me._Label_L2H1_1 = New System.Windows.Forms.Label
        Me._Label_L2A1_9 = New System.Windows.Forms.Label
        Me._Label_L2A1_8 = New System.Windows.Forms.Label
        Me._Label_L2A1_7 = New System.Windows.Forms.Label
        Me._Label_L2A1_6 = New System.Windows.Forms.Label
        Me._Label_L2A1_5 = New System.Windows.Forms.Label
        Me._Label_L2A1_4 = New System.Windows.Forms.Label
        Me._Label_L2A1_3 = New System.Windows.Forms.Label
        Me._Label_L2A1_2 = New System.Windows.Forms.Label
        Me._Label_L2A1_1 = New System.Windows.Forms.Label
        Me._Label_L2H1_0 = New System.Windows.Forms.Label
        Me._Label_L2A1_0 = New System.Windows.Forms.Label
        Me._SSTab1_TabPage2 = New System.Windows.Forms.TabPage
        Me.UDC_label = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me._map1_1 = New System.Windows.Forms.Button
        Me._map2_1 = New System.Windows.Forms.Button
        Me._map3_1 = New System.Windows.Forms.Button
        Me._map4_1 = New System.Windows.Forms.Button
        Me._map5_1 = New System.Windows.Forms.Button
        Me._map1_2 = New System.Windows.Forms.Button
        Me._map2_2 = New System.Windows.Forms.Button
        Me._map3_2 = New System.Windows.Forms.Button
        Me._map4_2 = New System.Windows.Forms.Button
        Me._map5_2 = New System.Windows.Forms.Button
        Me._map1_3 = New System.Windows.Forms.Button
        Me._map2_3 = New System.Windows.Forms.Button
        Me._map3_3 = New System.Windows.Forms.Button
        Me._map4_3 = New System.Windows.Forms.Button
        Me._map5_3 = New System.Windows.Forms.Button
        Me._map1_4 = New System.Windows.Forms.Button
        Me._map2_4 = New System.Windows.Forms.Button
        Me._map3_4 = New System.Windows.Forms.Button
        Me._map4_4 = New System.Windows.Forms.Button
        Me._map5_4 = New System.Windows.Forms.Button
        Me._map1_5 = New System.Windows.Forms.Button
        Me._map2_5 = New System.Windows.Forms.Button
        Me._map3_5 = New System.Windows.Forms.Button
        Me._map4_5 = New System.Windows.Forms.Button
        Me._map5_5 = New System.Windows.Forms.Button
        Me._map1_6 = New System.Windows.Forms.Button
        Me._map2_6 = New System.Windows.Forms.Button
        Me._map3_6 = New System.Windows.Forms.Button
        Me._map4_6 = New System.Windows.Forms.Button
        Me._map5_6 = New System.Windows.Forms.Button
        Me.UDC_UP = New System.Windows.Forms.Button
        Me.UDC_NEXT = New System.Windows.Forms.Button
        Me.UDC_TEXT = New System.Windows.Forms.TextBox
        Me._map5_0 = New System.Windows.Forms.Button
        Me._map4_0 = New System.Windows.Forms.Button
        Me._map3_0 = New System.Windows.Forms.Button
        Me._map2_0 = New System.Windows.Forms.Button
        Me._map1_0 = New System.Windows.Forms.Button
        Me.MAP_Clear = New System.Windows.Forms.Button
        Me.SetAllDefault = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.L1A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.L1H = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.L2A = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.L2H = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Label_L1A1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label_L1H1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label_L2A1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Label_L2H1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.map1 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.map2 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.map3 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.map4 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.map5 = New Microsoft.VisualBasic.Compatibility.VB6.ButtonArray(Me.components)
        Me.SerialPort1 = New System.IO.Ports.SerialPort(Me.components)
        Me.Frame3.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me._SSTab1_TabPage0.SuspendLayout()
        Me._SSTab1_TabPage1.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me._SSTab1_TabPage2.SuspendLayout()
        CType(Me.L1A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L1H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L2A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.L2H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_L1A1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_L1H1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_L2A1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label_L2H1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.map1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.map2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.map3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.map4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.map5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.GetSetting_Renamed)
        Me.Frame3.Controls.Add(Me.Baud)
        Me.Frame3.Controls.Add(Me.Comm)
        Me.Frame3.Controls.Add(Me.Label7)
        Me.Frame3.Controls.Add(Me.Label6)
        Me.Frame3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(0, 0)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(257, 97)
        Me.Frame3.TabIndex = 13
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "Interface Setting"
        '
        'GetSetting_Renamed
        '
        Me.GetSetting_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.GetSetting_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.GetSetting_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GetSetting_Renamed.Location = New System.Drawing.Point(136, 48)
        Me.GetSetting_Renamed.Name = "GetSetting_Renamed"
        Me.GetSetting_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GetSetting_Renamed.Size = New System.Drawing.Size(113, 33)
        Me.GetSetting_Renamed.TabIndex = 16
        Me.GetSetting_Renamed.Text = "Get Setting From VFD"
        Me.GetSetting_Renamed.UseVisualStyleBackColor = False
        '
        'Baud
        '
        Me.Baud.BackColor = System.Drawing.SystemColors.Window
        Me.Baud.Cursor = System.Windows.Forms.Cursors.Default
        Me.Baud.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Baud.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Baud.Location = New System.Drawing.Point(24, 72)
        Me.Baud.Name = "Baud"
        Me.Baud.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Baud.Size = New System.Drawing.Size(97, 20)
        Me.Baud.TabIndex = 15
        '
        'Comm
        '
        Me.Comm.BackColor = System.Drawing.SystemColors.Window
        Me.Comm.Cursor = System.Windows.Forms.Cursors.Default
        Me.Comm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Comm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Comm.Location = New System.Drawing.Point(24, 32)
        Me.Comm.Name = "Comm"
        Me.Comm.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Comm.Size = New System.Drawing.Size(97, 20)
        Me.Comm.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(24, 56)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(97, 17)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "Baud Rate :"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(24, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(129, 17)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Com Port Select :"
        '
        'Save
        '
        Me.Save.BackColor = System.Drawing.SystemColors.Control
        Me.Save.Cursor = System.Windows.Forms.Cursors.Default
        Me.Save.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Save.Location = New System.Drawing.Point(264, 72)
        Me.Save.Name = "Save"
        Me.Save.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Save.Size = New System.Drawing.Size(49, 25)
        Me.Save.TabIndex = 12
        Me.Save.Text = "Save"
        Me.Save.UseVisualStyleBackColor = False
        '
        'Load_Renamed
        '
        Me.Load_Renamed.BackColor = System.Drawing.SystemColors.Control
        Me.Load_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Load_Renamed.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Load_Renamed.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Load_Renamed.Location = New System.Drawing.Point(264, 40)
        Me.Load_Renamed.Name = "Load_Renamed"
        Me.Load_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Load_Renamed.Size = New System.Drawing.Size(49, 26)
        Me.Load_Renamed.TabIndex = 11
        Me.Load_Renamed.Text = "Load"
        Me.Load_Renamed.UseVisualStyleBackColor = False
        '
        'Download
        '
        Me.Download.BackColor = System.Drawing.SystemColors.Control
        Me.Download.Cursor = System.Windows.Forms.Cursors.Default
        Me.Download.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Download.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Download.Location = New System.Drawing.Point(344, 56)
        Me.Download.Name = "Download"
        Me.Download.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Download.Size = New System.Drawing.Size(121, 33)
        Me.Download.TabIndex = 10
        Me.Download.Text = "Download Setting To VFD"
        Me.Download.UseVisualStyleBackColor = False
        '
        'SSTab1
        '
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage2)
        Me.SSTab1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SSTab1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 15)
        Me.SSTab1.Location = New System.Drawing.Point(0, 99)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 1
        Me.SSTab1.Size = New System.Drawing.Size(473, 295)
        Me.SSTab1.TabIndex = 1
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Controls.Add(Me.Label1)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label2)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label3)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label4)
        Me._SSTab1_TabPage0.Controls.Add(Me.Label11)
        Me._SSTab1_TabPage0.Controls.Add(Me.Char_Renamed)
        Me._SSTab1_TabPage0.Controls.Add(Me.Command_Renamed)
        Me._SSTab1_TabPage0.Controls.Add(Me.BaudRate)
        Me._SSTab1_TabPage0.Controls.Add(Me.Passthru)
        Me._SSTab1_TabPage0.Controls.Add(Me.standby)
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 19)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(465, 272)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "Command Setting"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(16, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 17)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = " Character Type :"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(16, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(97, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Command Mode :"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(16, 144)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(97, 17)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "BaudRate Select :"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(16, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 17)
        Me.Label4.TabIndex = 179
        Me.Label4.Text = " Passthru Mode :"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(16, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(215, 17)
        Me.Label11.TabIndex = 225
        Me.Label11.Text = "Time To enter Stand-by Status(around) :"
        '
        'Char_Renamed
        '
        Me.Char_Renamed.BackColor = System.Drawing.SystemColors.Window
        Me.Char_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Char_Renamed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Char_Renamed.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Char_Renamed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Char_Renamed.Location = New System.Drawing.Point(120, 64)
        Me.Char_Renamed.Name = "Char_Renamed"
        Me.Char_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Char_Renamed.Size = New System.Drawing.Size(161, 20)
        Me.Char_Renamed.TabIndex = 2
        '
        'Command_Renamed
        '
        Me.Command_Renamed.BackColor = System.Drawing.SystemColors.Window
        Me.Command_Renamed.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command_Renamed.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Command_Renamed.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Command_Renamed.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Command_Renamed.Location = New System.Drawing.Point(120, 104)
        Me.Command_Renamed.Name = "Command_Renamed"
        Me.Command_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command_Renamed.Size = New System.Drawing.Size(161, 20)
        Me.Command_Renamed.TabIndex = 3
        '
        'BaudRate
        '
        Me.BaudRate.BackColor = System.Drawing.SystemColors.Window
        Me.BaudRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.BaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.BaudRate.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BaudRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.BaudRate.Location = New System.Drawing.Point(120, 144)
        Me.BaudRate.Name = "BaudRate"
        Me.BaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BaudRate.Size = New System.Drawing.Size(161, 20)
        Me.BaudRate.TabIndex = 4
        '
        'Passthru
        '
        Me.Passthru.BackColor = System.Drawing.SystemColors.Window
        Me.Passthru.Cursor = System.Windows.Forms.Cursors.Default
        Me.Passthru.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Passthru.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Passthru.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Passthru.Location = New System.Drawing.Point(120, 184)
        Me.Passthru.Name = "Passthru"
        Me.Passthru.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Passthru.Size = New System.Drawing.Size(161, 20)
        Me.Passthru.TabIndex = 180
        '
        'standby
        '
        Me.standby.BackColor = System.Drawing.SystemColors.Window
        Me.standby.Cursor = System.Windows.Forms.Cursors.Default
        Me.standby.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.standby.Font = New System.Drawing.Font("Arial", 7.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.standby.ForeColor = System.Drawing.SystemColors.WindowText
        Me.standby.Location = New System.Drawing.Point(238, 224)
        Me.standby.Name = "standby"
        Me.standby.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.standby.Size = New System.Drawing.Size(169, 20)
        Me.standby.TabIndex = 226
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Controls.Add(Me.Frame1)
        Me._SSTab1_TabPage1.Controls.Add(Me.Frame2)
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 19)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(465, 272)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "Welcome Msg"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Scrollupline)
        Me.Frame1.Controls.Add(Me.CLR_MSG1)
        Me.Frame1.Controls.Add(Me._L1H_20)
        Me.Frame1.Controls.Add(Me._L1H_19)
        Me.Frame1.Controls.Add(Me._L1H_18)
        Me.Frame1.Controls.Add(Me._L1H_17)
        Me.Frame1.Controls.Add(Me._L1H_16)
        Me.Frame1.Controls.Add(Me._L1H_15)
        Me.Frame1.Controls.Add(Me._L1H_14)
        Me.Frame1.Controls.Add(Me._L1H_13)
        Me.Frame1.Controls.Add(Me._L1H_12)
        Me.Frame1.Controls.Add(Me._L1H_11)
        Me.Frame1.Controls.Add(Me._L1H_10)
        Me.Frame1.Controls.Add(Me._L1H_9)
        Me.Frame1.Controls.Add(Me._L1H_8)
        Me.Frame1.Controls.Add(Me._L1H_7)
        Me.Frame1.Controls.Add(Me._L1H_6)
        Me.Frame1.Controls.Add(Me._L1H_5)
        Me.Frame1.Controls.Add(Me._L1H_4)
        Me.Frame1.Controls.Add(Me._L1H_3)
        Me.Frame1.Controls.Add(Me._L1H_2)
        Me.Frame1.Controls.Add(Me._L1H_1)
        Me.Frame1.Controls.Add(Me.Op_L1H)
        Me.Frame1.Controls.Add(Me.Op_L1A)
        Me.Frame1.Controls.Add(Me._L1A_20)
        Me.Frame1.Controls.Add(Me._L1A_19)
        Me.Frame1.Controls.Add(Me._L1A_18)
        Me.Frame1.Controls.Add(Me._L1A_17)
        Me.Frame1.Controls.Add(Me._L1A_16)
        Me.Frame1.Controls.Add(Me._L1A_15)
        Me.Frame1.Controls.Add(Me._L1A_14)
        Me.Frame1.Controls.Add(Me._L1A_13)
        Me.Frame1.Controls.Add(Me._L1A_12)
        Me.Frame1.Controls.Add(Me._L1A_11)
        Me.Frame1.Controls.Add(Me._L1A_10)
        Me.Frame1.Controls.Add(Me._L1A_9)
        Me.Frame1.Controls.Add(Me._L1A_8)
        Me.Frame1.Controls.Add(Me._L1A_7)
        Me.Frame1.Controls.Add(Me._L1A_6)
        Me.Frame1.Controls.Add(Me._L1A_5)
        Me.Frame1.Controls.Add(Me._L1A_4)
        Me.Frame1.Controls.Add(Me._L1A_3)
        Me.Frame1.Controls.Add(Me._L1A_2)
        Me.Frame1.Controls.Add(Me._L1A_1)
        Me.Frame1.Controls.Add(Me._Label_L1H1_4)
        Me.Frame1.Controls.Add(Me._Label_L1H1_3)
        Me.Frame1.Controls.Add(Me._Label_L1H1_2)
        Me.Frame1.Controls.Add(Me._Label_L1H1_1)
        Me.Frame1.Controls.Add(Me._Label_L1A1_4)
        Me.Frame1.Controls.Add(Me._Label_L1A1_3)
        Me.Frame1.Controls.Add(Me._Label_L1A1_2)
        Me.Frame1.Controls.Add(Me._Label_L1A1_1)
        Me.Frame1.Controls.Add(Me._Label_L1A1_0)
        Me.Frame1.Controls.Add(Me._Label_L1H1_0)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(6, 7)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(457, 97)
        Me.Frame1.TabIndex = 8
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Welcome Msg 1"
        '
        'Scrollupline
        '
        Me.Scrollupline.BackColor = System.Drawing.SystemColors.Control
        Me.Scrollupline.Checked = True
        Me.Scrollupline.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Scrollupline.Cursor = System.Windows.Forms.Cursors.Default
        Me.Scrollupline.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Scrollupline.Location = New System.Drawing.Point(392, 48)
        Me.Scrollupline.Name = "Scrollupline"
        Me.Scrollupline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Scrollupline.Size = New System.Drawing.Size(57, 25)
        Me.Scrollupline.TabIndex = 228
        Me.Scrollupline.Text = "Scroll"
        Me.Scrollupline.UseVisualStyleBackColor = False
        '
        'CLR_MSG1
        '
        Me.CLR_MSG1.BackColor = System.Drawing.SystemColors.Control
        Me.CLR_MSG1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CLR_MSG1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CLR_MSG1.Location = New System.Drawing.Point(392, 16)
        Me.CLR_MSG1.Name = "CLR_MSG1"
        Me.CLR_MSG1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CLR_MSG1.Size = New System.Drawing.Size(57, 26)
        Me.CLR_MSG1.TabIndex = 152
        Me.CLR_MSG1.Text = "Clear"
        Me.CLR_MSG1.UseVisualStyleBackColor = False
        '
        '_L1H_20
        '
        Me._L1H_20.AcceptsReturn = True
        Me._L1H_20.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_20, CType(20, Short))
        Me._L1H_20.Location = New System.Drawing.Point(368, 72)
        Me._L1H_20.MaxLength = 2
        Me._L1H_20.Name = "_L1H_20"
        Me._L1H_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_20.Size = New System.Drawing.Size(17, 19)
        Me._L1H_20.TabIndex = 60
        Me._L1H_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_19
        '
        Me._L1H_19.AcceptsReturn = True
        Me._L1H_19.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_19, CType(19, Short))
        Me._L1H_19.Location = New System.Drawing.Point(352, 72)
        Me._L1H_19.MaxLength = 2
        Me._L1H_19.Name = "_L1H_19"
        Me._L1H_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_19.Size = New System.Drawing.Size(17, 19)
        Me._L1H_19.TabIndex = 59
        Me._L1H_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_18
        '
        Me._L1H_18.AcceptsReturn = True
        Me._L1H_18.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_18, CType(18, Short))
        Me._L1H_18.Location = New System.Drawing.Point(336, 72)
        Me._L1H_18.MaxLength = 2
        Me._L1H_18.Name = "_L1H_18"
        Me._L1H_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_18.Size = New System.Drawing.Size(17, 19)
        Me._L1H_18.TabIndex = 58
        Me._L1H_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_17
        '
        Me._L1H_17.AcceptsReturn = True
        Me._L1H_17.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_17, CType(17, Short))
        Me._L1H_17.Location = New System.Drawing.Point(320, 72)
        Me._L1H_17.MaxLength = 2
        Me._L1H_17.Name = "_L1H_17"
        Me._L1H_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_17.Size = New System.Drawing.Size(17, 19)
        Me._L1H_17.TabIndex = 57
        Me._L1H_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_16
        '
        Me._L1H_16.AcceptsReturn = True
        Me._L1H_16.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_16, CType(16, Short))
        Me._L1H_16.Location = New System.Drawing.Point(304, 72)
        Me._L1H_16.MaxLength = 2
        Me._L1H_16.Name = "_L1H_16"
        Me._L1H_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_16.Size = New System.Drawing.Size(17, 19)
        Me._L1H_16.TabIndex = 56
        Me._L1H_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_15
        '
        Me._L1H_15.AcceptsReturn = True
        Me._L1H_15.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_15, CType(15, Short))
        Me._L1H_15.Location = New System.Drawing.Point(288, 72)
        Me._L1H_15.MaxLength = 2
        Me._L1H_15.Name = "_L1H_15"
        Me._L1H_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_15.Size = New System.Drawing.Size(17, 19)
        Me._L1H_15.TabIndex = 55
        Me._L1H_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_14
        '
        Me._L1H_14.AcceptsReturn = True
        Me._L1H_14.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_14, CType(14, Short))
        Me._L1H_14.Location = New System.Drawing.Point(272, 72)
        Me._L1H_14.MaxLength = 2
        Me._L1H_14.Name = "_L1H_14"
        Me._L1H_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_14.Size = New System.Drawing.Size(17, 19)
        Me._L1H_14.TabIndex = 54
        Me._L1H_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_13
        '
        Me._L1H_13.AcceptsReturn = True
        Me._L1H_13.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_13, CType(13, Short))
        Me._L1H_13.Location = New System.Drawing.Point(256, 72)
        Me._L1H_13.MaxLength = 2
        Me._L1H_13.Name = "_L1H_13"
        Me._L1H_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_13.Size = New System.Drawing.Size(17, 19)
        Me._L1H_13.TabIndex = 53
        Me._L1H_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_12
        '
        Me._L1H_12.AcceptsReturn = True
        Me._L1H_12.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_12, CType(12, Short))
        Me._L1H_12.Location = New System.Drawing.Point(240, 72)
        Me._L1H_12.MaxLength = 2
        Me._L1H_12.Name = "_L1H_12"
        Me._L1H_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_12.Size = New System.Drawing.Size(17, 19)
        Me._L1H_12.TabIndex = 52
        Me._L1H_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_11
        '
        Me._L1H_11.AcceptsReturn = True
        Me._L1H_11.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_11, CType(11, Short))
        Me._L1H_11.Location = New System.Drawing.Point(224, 72)
        Me._L1H_11.MaxLength = 2
        Me._L1H_11.Name = "_L1H_11"
        Me._L1H_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_11.Size = New System.Drawing.Size(17, 19)
        Me._L1H_11.TabIndex = 51
        Me._L1H_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_10
        '
        Me._L1H_10.AcceptsReturn = True
        Me._L1H_10.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_10, CType(10, Short))
        Me._L1H_10.Location = New System.Drawing.Point(208, 72)
        Me._L1H_10.MaxLength = 2
        Me._L1H_10.Name = "_L1H_10"
        Me._L1H_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_10.Size = New System.Drawing.Size(17, 19)
        Me._L1H_10.TabIndex = 50
        Me._L1H_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_9
        '
        Me._L1H_9.AcceptsReturn = True
        Me._L1H_9.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_9, CType(9, Short))
        Me._L1H_9.Location = New System.Drawing.Point(192, 72)
        Me._L1H_9.MaxLength = 2
        Me._L1H_9.Name = "_L1H_9"
        Me._L1H_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_9.Size = New System.Drawing.Size(17, 19)
        Me._L1H_9.TabIndex = 49
        Me._L1H_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_8
        '
        Me._L1H_8.AcceptsReturn = True
        Me._L1H_8.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_8, CType(8, Short))
        Me._L1H_8.Location = New System.Drawing.Point(176, 72)
        Me._L1H_8.MaxLength = 2
        Me._L1H_8.Name = "_L1H_8"
        Me._L1H_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_8.Size = New System.Drawing.Size(17, 19)
        Me._L1H_8.TabIndex = 48
        Me._L1H_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_7
        '
        Me._L1H_7.AcceptsReturn = True
        Me._L1H_7.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_7, CType(7, Short))
        Me._L1H_7.Location = New System.Drawing.Point(160, 72)
        Me._L1H_7.MaxLength = 2
        Me._L1H_7.Name = "_L1H_7"
        Me._L1H_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_7.Size = New System.Drawing.Size(17, 19)
        Me._L1H_7.TabIndex = 47
        Me._L1H_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_6
        '
        Me._L1H_6.AcceptsReturn = True
        Me._L1H_6.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_6, CType(6, Short))
        Me._L1H_6.Location = New System.Drawing.Point(144, 72)
        Me._L1H_6.MaxLength = 2
        Me._L1H_6.Name = "_L1H_6"
        Me._L1H_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_6.Size = New System.Drawing.Size(17, 19)
        Me._L1H_6.TabIndex = 46
        Me._L1H_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_5
        '
        Me._L1H_5.AcceptsReturn = True
        Me._L1H_5.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_5, CType(5, Short))
        Me._L1H_5.Location = New System.Drawing.Point(128, 72)
        Me._L1H_5.MaxLength = 2
        Me._L1H_5.Name = "_L1H_5"
        Me._L1H_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_5.Size = New System.Drawing.Size(17, 19)
        Me._L1H_5.TabIndex = 45
        Me._L1H_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_4
        '
        Me._L1H_4.AcceptsReturn = True
        Me._L1H_4.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_4, CType(4, Short))
        Me._L1H_4.Location = New System.Drawing.Point(112, 72)
        Me._L1H_4.MaxLength = 2
        Me._L1H_4.Name = "_L1H_4"
        Me._L1H_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_4.Size = New System.Drawing.Size(17, 19)
        Me._L1H_4.TabIndex = 44
        Me._L1H_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_3
        '
        Me._L1H_3.AcceptsReturn = True
        Me._L1H_3.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_3, CType(3, Short))
        Me._L1H_3.Location = New System.Drawing.Point(96, 72)
        Me._L1H_3.MaxLength = 2
        Me._L1H_3.Name = "_L1H_3"
        Me._L1H_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_3.Size = New System.Drawing.Size(17, 19)
        Me._L1H_3.TabIndex = 43
        Me._L1H_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_2
        '
        Me._L1H_2.AcceptsReturn = True
        Me._L1H_2.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_2, CType(2, Short))
        Me._L1H_2.Location = New System.Drawing.Point(80, 72)
        Me._L1H_2.MaxLength = 2
        Me._L1H_2.Name = "_L1H_2"
        Me._L1H_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_2.Size = New System.Drawing.Size(17, 19)
        Me._L1H_2.TabIndex = 42
        Me._L1H_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1H_1
        '
        Me._L1H_1.AcceptsReturn = True
        Me._L1H_1.BackColor = System.Drawing.SystemColors.Window
        Me._L1H_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1H_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1H.SetIndex(Me._L1H_1, CType(1, Short))
        Me._L1H_1.Location = New System.Drawing.Point(64, 72)
        Me._L1H_1.MaxLength = 2
        Me._L1H_1.Name = "_L1H_1"
        Me._L1H_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1H_1.Size = New System.Drawing.Size(17, 19)
        Me._L1H_1.TabIndex = 41
        Me._L1H_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Op_L1H
        '
        Me.Op_L1H.BackColor = System.Drawing.SystemColors.Control
        Me.Op_L1H.Cursor = System.Windows.Forms.Cursors.Default
        Me.Op_L1H.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Op_L1H.Location = New System.Drawing.Point(8, 72)
        Me.Op_L1H.Name = "Op_L1H"
        Me.Op_L1H.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Op_L1H.Size = New System.Drawing.Size(49, 18)
        Me.Op_L1H.TabIndex = 40
        Me.Op_L1H.TabStop = True
        Me.Op_L1H.Text = "Hex"
        Me.Op_L1H.UseVisualStyleBackColor = False
        '
        'Op_L1A
        '
        Me.Op_L1A.BackColor = System.Drawing.SystemColors.Control
        Me.Op_L1A.Cursor = System.Windows.Forms.Cursors.Default
        Me.Op_L1A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Op_L1A.Location = New System.Drawing.Point(8, 32)
        Me.Op_L1A.Name = "Op_L1A"
        Me.Op_L1A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Op_L1A.Size = New System.Drawing.Size(50, 18)
        Me.Op_L1A.TabIndex = 39
        Me.Op_L1A.TabStop = True
        Me.Op_L1A.Text = "ASCII"
        Me.Op_L1A.UseVisualStyleBackColor = False
        '
        '_L1A_20
        '
        Me._L1A_20.AcceptsReturn = True
        Me._L1A_20.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_20, CType(20, Short))
        Me._L1A_20.Location = New System.Drawing.Point(368, 32)
        Me._L1A_20.MaxLength = 1
        Me._L1A_20.Name = "_L1A_20"
        Me._L1A_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_20.Size = New System.Drawing.Size(17, 19)
        Me._L1A_20.TabIndex = 38
        Me._L1A_20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1A_19
        '
        Me._L1A_19.AcceptsReturn = True
        Me._L1A_19.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_19, CType(19, Short))
        Me._L1A_19.Location = New System.Drawing.Point(352, 32)
        Me._L1A_19.MaxLength = 1
        Me._L1A_19.Name = "_L1A_19"
        Me._L1A_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_19.Size = New System.Drawing.Size(17, 19)
        Me._L1A_19.TabIndex = 37
        Me._L1A_19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '_L1A_18
        '
        Me._L1A_18.AcceptsReturn = True
        Me._L1A_18.BackColor = System.Drawing.SystemColors.Window
        Me._L1A_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._L1A_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.L1A.SetIndex(Me._L1A_18, CType(18, Short))
        Me._L1A_18.Location = New System.Drawing.Point(336, 32)
        Me._L1A_18.MaxLength = 1
        Me._L1A_18.Name = "_L1A_18"
        Me._L1A_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._L1A_18.Size = New System.Drawing.Size(17, 19)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
#End Region
End Class
