' Stand-in for the control arrays of the VB6 compatibility library
' (Microsoft.VisualBasic.Compatibility.VB6), which is not to be had here. It holds only the members
' that Form1 calls: New(IContainer), BeginInit/EndInit, SetIndex, GetIndex, the default indexer and
' ButtonArray's Click, raised with the clicked button as sender.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Class ControlArray(Of T As System.Windows.Forms.Control)
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly items As New Dictionary(Of Short, T)

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

        Public Overridable Sub SetIndex(ByVal control As T, ByVal index As Short)
            items(index) = control
        End Sub

        Public Function GetIndex(ByVal control As T) As Short
            Return items.First(Function(pair) pair.Value Is control).Key
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return items(index)
            End Get
        End Property
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of System.Windows.Forms.TextBox)
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of System.Windows.Forms.Label)
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of System.Windows.Forms.Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub

        Public Overrides Sub SetIndex(ByVal control As System.Windows.Forms.Button, ByVal index As Short)
            MyBase.SetIndex(control, index)
            AddHandler control.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class
End Namespace
