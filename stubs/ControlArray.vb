' Stands in for Microsoft.VisualBasic.Compatibility.VB6, the VB6 compatibility library, which is
' not available here: only the control-array members that the forms call.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        ''' <summary>
        ''' Click is the only event passed on here, from SetIndex; the library's control arrays also
        ''' pass on their controls' other events, such as mouse and key events.
        ''' </summary>
        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return controls(Index)
            End Get
        End Property

        ' Records the control under Index and passes its clicks on to the array's Click event.
        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            controls(Index) = o
            AddHandler o.Click, AddressOf OnClick
        End Sub

        Public Function GetIndex(ByVal o As Object) As Short
            Return controls.First(Function(p) p.Value Is o).Key
        End Function

        Private Sub OnClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelArray
        Inherits ControlArray(Of Label)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class ButtonArray
        Inherits ControlArray(Of Button)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class PictureBoxArray
        Inherits ControlArray(Of PictureBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class
End Namespace
