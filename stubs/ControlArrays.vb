' Stand-in for the control arrays of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which is not to be had here. It holds only the members this program calls: each array keeps its
' controls by index, answers the index of a control and the control at an index, and a ButtonArray
' raises Click for whichever member button is clicked, with that button as sender.
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controlsByIndex As New Dictionary(Of Short, T)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return controlsByIndex(index)
            End Get
        End Property

        Public Sub SetIndex(ByVal control As T, ByVal index As Short)
            controlsByIndex(index) = control
            HookUpEvents(control)
        End Sub

        Public Function GetIndex(ByVal control As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In controlsByIndex
                If pair.Value Is control Then Return pair.Key
            Next
            Throw New ArgumentException("The control is not a member of this array.", "control")
        End Function

        Protected Overridable Sub HookUpEvents(ByVal control As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal control As Button)
            AddHandler control.Click, AddressOf MemberClick
        End Sub

        Private Sub MemberClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
