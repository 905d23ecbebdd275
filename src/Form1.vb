' Declares the controls and form-wide fields of a Windows Forms window that works with a serial
' port, pick lists, open and save dialogs, and grids of text boxes and labels. Nearly every
' control is a public WithEvents field, so Handles clauses can attach event handlers to it and
' other forms can reach it directly. The plain fields after the region are private, form-wide
' state. Any method of the form can read or overwrite them between events.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	''' <summary>
	''' Without WithEvents, ToolTip1 cannot appear in a Handles clause. The same holds for the two
	''' dialog fields.
	''' </summary>
	Public ToolTip1 As System.Windows.Forms.ToolTip
	''' <summary>
	''' WithEvents means that assigning a different Button to this field moves any Handles-based
	''' handlers to the new instance.
	''' </summary>
	Public WithEvents GetSetting_Renamed As System.Windows.Forms.Button
	''' <summary>
	''' Baud and BaudRate are two separate combo boxes, so a value chosen in one is not reflected in
	''' the other.
	''' </summary>
	Public WithEvents Baud As System.Windows.Forms.ComboBox
	Public WithEvents Comm As System.Windows.Forms.ComboBox
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	''' <summary>
	''' Despite the shared prefix, OpenFileOpen is an OpenFileDialog and OpenFileSave is a
	''' SaveFileDialog. The two have different prompts and overwrite behaviour.
	''' </summary>
	Public OpenFileOpen As System.Windows.Forms.OpenFileDialog
	Public OpenFileSave As System.Windows.Forms.SaveFileDialog
	Public WithEvents Save As System.Windows.Forms.Button
	Public WithEvents Load_Renamed As System.Windows.Forms.Button
	Public WithEvents Download As System.Windows.Forms.Button
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label11 As System.Windows.Forms.Label
	''' <summary>
	''' These five combo boxes are independent fields. Reading a selection means reading each one by
	''' its own name.
	''' </summary>
	Public WithEvents Char_Renamed As System.Windows.Forms.ComboBox
	Public WithEvents Command_Renamed As System.Windows.Forms.ComboBox
	Public WithEvents BaudRate As System.Windows.Forms.ComboBox
	Public WithEvents Passthru As System.Windows.Forms.ComboBox
	Public WithEvents standby As System.Windows.Forms.ComboBox
	Public WithEvents _SSTab1_TabPage0 As System.Windows.Forms.TabPage
	''' <summary>
	''' A CheckBox, so its state is read through Checked or CheckState. It does not change the text
	''' boxes by itself.
	''' </summary>
	Public WithEvents Scrollupline As System.Windows.Forms.CheckBox
	Public WithEvents CLR_MSG1 As System.Windows.Forms.Button
	''' <summary>
	''' _L1H_1 to _L1H_20 give twenty separate TextBox fields, not an array. Code cannot index them
	''' by number directly and must name each one or collect them first.
	''' </summary>
	Public WithEvents _L1H_20 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_19 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_18 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_17 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_16 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_15 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_14 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_13 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_12 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_11 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_10 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_9 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_8 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_7 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_6 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_5 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_4 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_3 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_2 As System.Windows.Forms.TextBox
	Public WithEvents _L1H_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' Op_L1H and Op_L1A are RadioButtons. They are mutually exclusive only when they share the
	''' same parent container.
	''' </summary>
	Public WithEvents Op_L1H As System.Windows.Forms.RadioButton
	Public WithEvents Op_L1A As System.Windows.Forms.RadioButton
	''' <summary>
	''' _L1A_1 to _L1A_20 mirror the twenty _L1H_ boxes one for one by their numeric suffix.
	''' </summary>
	Public WithEvents _L1A_20 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_19 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_18 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_17 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_16 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_15 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_14 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_13 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_12 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_11 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_10 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_9 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_8 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_7 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_6 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_5 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_4 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_3 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_2 As System.Windows.Forms.TextBox
	Public WithEvents _L1A_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' The _Label_L1H1_ and _Label_L1A1_ labels are numbered 0 to 4, five of each. Their numbering
	''' starts at 0, while the text boxes start at 1.
	''' </summary>
	Public WithEvents _Label_L1H1_4 As System.Windows.Forms.Label
	Public WithEvents _Label_L1H1_3 As System.Windows.Forms.Label
	Public WithEvents _Label_L1H1_2 As System.Windows.Forms.Label
	Public WithEvents _Label_L1H1_1 As System.Windows.Forms.Label
	Public WithEvents _Label_L1A1_4 As System.Windows.Forms.Label
	Public WithEvents _Label_L1A1_3 As System.Windows.Forms.Label
	Public WithEvents _Label_L1A1_2 As System.Windows.Forms.Label
	Public WithEvents _Label_L1A1_1 As System.Windows.Forms.Label
	Public WithEvents _Label_L1A1_0 As System.Windows.Forms.Label
	Public WithEvents _Label_L1H1_0 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	''' <summary>
	''' This checkbox pairs with CLR_MSG2 and the _L2H_/_L2A_ boxes, in the same way Scrollupline
	''' pairs with CLR_MSG1 and the _L1 boxes.
	''' </summary>
	Public WithEvents Scrolllowline As System.Windows.Forms.CheckBox
	Public WithEvents CLR_MSG2 As System.Windows.Forms.Button
	''' <summary>
	''' The _L2H_ boxes run from 1 to 40, twice as many as the _L1H_ boxes. A loop written for one
	''' line cannot be reused for the other without changing its bound.
	''' </summary>
	Public WithEvents _L2H_40 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_39 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_38 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_37 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_36 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_35 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_34 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_33 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_32 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_31 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_30 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_29 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_28 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_27 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_26 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_25 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_24 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_23 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_22 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_21 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_20 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_19 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_18 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_17 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_16 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_15 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_14 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_13 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_12 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_11 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_10 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_9 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_8 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_7 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_6 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_5 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_4 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_3 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_2 As System.Windows.Forms.TextBox
	Public WithEvents _L2H_1 As System.Windows.Forms.TextBox
	''' <summary>
	''' Op_L2H and Op_L2A follow the same exclusivity rule as Op_L1H and Op_L1A: it applies only
	''' within one parent container.
	''' </summary>
	Public WithEvents Op_L2H As System.Windows.Forms.RadioButton
	Public WithEvents Op_L2A As System.Windows.Forms.RadioButton
	''' <summary>
	''' The _L2A_ boxes share their numbering with the _L2H_ boxes, so a given suffix names the
	''' matching box on each side.
	''' </summary>
	Public WithEvents _L2A_40 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_39 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_38 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_37 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_36 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_35 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_34 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_33 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_32 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_31 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_30 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_29 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_28 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_27 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_26 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_25 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_24 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_23 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_22 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_21 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_20 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_19 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_18 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_17 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_16 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_15 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_14 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_13 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_12 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_11 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_10 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_9 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_8 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_7 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_6 As System.Windows.Forms.TextBox
	Public WithEvents _L2A_5 As System.Windows.Forms.TextBox
	''' <summary>
	''' SerialPort raises DataReceived and ErrorReceived on a thread-pool thread. Any handler that
	''' updates these text boxes must marshal the call to the UI thread with Invoke or BeginInvoke.
	''' </summary>
	Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort
#End Region

	''' <summary>
	''' A class-level Dim is Private and lives as long as the form does. A value set in one event
	''' handler is still there in the next.
	''' </summary>
	Dim length As Integer
	''' <summary>
	''' The .vfd file last chosen in the Save or Load dialog. Like the other String fields, it starts
	''' as Nothing, not as an empty string, until it is first assigned.
	''' </summary>
	Dim file_name As String
	''' <summary>
	''' In VB.NET the As clause applies to every name in the list, so str2, str1 and str3 are all
	''' String. Each starts as Nothing.
	''' </summary>
	Dim str2, str1, str3 As String
	''' <summary>
	''' A Byte holds 0 to 255. Under Option Strict Off, storing a Char's code or an Integer here
	''' succeeds only when the value is in that range.
	''' </summary>
	Dim c_data As Byte
	Dim tmp_text As String
	''' <summary>
	''' This Byte field keeps its value between events. Incrementing it past 255 raises
	''' OverflowException unless integer overflow checks are disabled.
	''' </summary>
	Dim Rcont As Byte
	''' <summary>
	''' Both udc_addr and udc_cont are Byte, because the As clause covers the whole list.
	''' </summary>
	Dim udc_addr, udc_cont As Byte
	''' <summary>
	''' I, j and q are form-wide Shorts, not locals. If a method using one as a loop counter calls
	''' another method that also uses it, the outer loop's position is overwritten.
	''' </summary>
	Dim I As Short
	Dim j As Short
	Dim q As Short
	''' <summary>
	''' T is an Integer, so unlike the Short counters it can exceed 32767.
	''' </summary>
	Dim T As Integer
	''' <summary>
	''' x2, x1 and x3 are all Byte and start at 0, so arithmetic on them that goes below 0 or above
	''' 255 overflows.
	''' </summary>
	Dim x2, x1, x3 As Byte
	''' <summary>
	''' This field starts at 0, like every numeric field here, and keeps its value until a method
	''' assigns it.
	''' </summary>
	Dim welcom_scroll As Byte
End Class
