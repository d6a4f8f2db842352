' Stand-in for the control arrays of Microsoft.VisualBasic.Compatibility.VB6, the VB6 compatibility
' library that is not to be had here: only what GeoKoord's form calls.

Namespace Microsoft.VisualBasic.Compatibility.VB6

    ''' <summary>
    ''' The controls of one array by their index, as the designer numbers them with SetIndex.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly byIndex As New Dictionary(Of Short, T)
        Private ReadOnly indexOf As New Dictionary(Of T, Short)

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal ctl As T, ByVal index As Short)
            byIndex(index) = ctl
            indexOf(ctl) = index
            HookUp(ctl)
        End Sub

        Public Function GetIndex(ByVal ctl As T) As Short
            Return indexOf(ctl)
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return byIndex(index)
            End Get
        End Property

        ''' <summary>Passes the events of a new member on as the array's own.</summary>
        Protected Overridable Sub HookUp(ByVal ctl As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>
    ''' Only Click is passed on by ButtonArray and only Enter by TextBoxArray, and the combo box,
    ''' group box and label arrays pass on no events, while the library's control arrays pass on the
    ''' events of their controls.
    ''' </summary>
    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUp(ByVal ctl As Button)
            AddHandler ctl.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)

        Public Event Enter As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookUp(ByVal ctl As TextBox)
            AddHandler ctl.Enter, Sub(sender, e) RaiseEvent Enter(sender, e)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

End Namespace
