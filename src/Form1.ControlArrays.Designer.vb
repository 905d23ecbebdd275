Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Public WithEvents L2A As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents L2H As Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray
    Public WithEvents Label_L1A1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label_L1H1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label_L2A1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents Label_L2H1 As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents map1 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents map2 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents map3 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents map4 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
    Public WithEvents map5 As Microsoft.VisualBasic.Compatibility.VB6.ButtonArray
#End Region 
End Class
