' Stand-in for the control arrays of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which cannot be had here: only the members that the forms of this program use. Not the library itself.

''' <summary>Controls of one kind, each held under the Short index that SetIndex gives it.</summary>
Public MustInherit Class BaseControlArray(Of T As Control)
    Inherits Component
    Implements ISupportInitialize

    Private ReadOnly indices As New Dictionary(Of T, Short)
    Private ReadOnly controls As New SortedDictionary(Of Short, T)

    Protected Sub New(container As IContainer)
        If container IsNot Nothing Then container.Add(Me)
    End Sub

    Public Sub SetIndex(control As T, index As Short)
        indices(control) = index
        controls(index) = control
        HookUp(control)
    End Sub

    Public Function GetIndex(control As T) As Short
        Return indices(control)
    End Function

    Default Public ReadOnly Property Item(index As Short) As T
        Get
            Return controls(index)
        End Get
    End Property

    ''' <summary>Joins the member's events to the array's own.</summary>
    Protected Overridable Sub HookUp(control As T)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class ButtonArray
    Inherits BaseControlArray(Of Button)

    Public Event Click As EventHandler

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub HookUp(control As Button)
        AddHandler control.Click, Sub(sender, e) RaiseEvent Click(sender, e)
    End Sub
End Class

Public Class CheckBoxArray
    Inherits BaseControlArray(Of CheckBox)

    Public Event CheckedChanged As EventHandler

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub HookUp(control As CheckBox)
        AddHandler control.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class

Public Class LabelArray
    Inherits BaseControlArray(Of Label)

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class TextBoxArray
    Inherits BaseControlArray(Of TextBox)

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class GroupBoxArray
    Inherits BaseControlArray(Of GroupBox)

    Public Sub New(container As IContainer)
        MyBase.New(container)
    End Sub
End Class
