' Runs the application with Form1 as its main window, and frees the form's designer components
' when the form is disposed.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Friend Class Form1
	Inherits System.Windows.Forms.Form
	<System.STAThread()> _
	Public Shared Sub Main()
		System.Windows.Forms.Application.Run(Form1)
	End Sub
	''' <summary>
	''' VB array bounds are inclusive, so this holds 1025 bytes, indexed 0 through 1024.
	''' </summary>
	Dim rec_data(1024) As Byte

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

End Class
