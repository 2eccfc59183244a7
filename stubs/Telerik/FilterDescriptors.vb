' Stands in for Telerik's filter descriptors (FilterDescriptor, FilterOperator and the
' FilterDescriptors collection of a grid). They live in Telerik.WinControls.UI here, because a
' namespace named Data inside Telerik.WinControls would hide System.Data in the program's files.

Namespace Telerik.WinControls.UI

    ''' <summary>How a filter compares a cell's text with its value.</summary>
    Public Enum FilterOperator
        Contains
        IsEqualTo
    End Enum

    ''' <summary>One filter condition on a column (by Name) or property.</summary>
    Public Class FilterDescriptor
        Public Sub New(propertyName As String, filterOperator As FilterOperator, value As Object)
            Me.PropertyName = propertyName
            Me.Operator = filterOperator
            Me.Value = value
        End Sub

        Public Property PropertyName As String
        Public Property [Operator] As FilterOperator
        Public Property Value As Object

        ''' <summary>Contains ignores case; IsEqualTo compares the texts exactly.</summary>
        Friend Function Matches(cellValue As Object) As Boolean
            Dim text = If(cellValue Is Nothing, "", cellValue.ToString())
            Dim wanted = If(Value Is Nothing, "", Value.ToString())
            If Me.Operator = FilterOperator.Contains Then Return text.IndexOf(wanted, StringComparison.CurrentCultureIgnoreCase) >= 0
            Return text = wanted
        End Function
    End Class

    ''' <summary>A grid's filter conditions (all must hold); any change refilters the grid.</summary>
    Public Class FilterDescriptorCollection
        Inherits Collection(Of FilterDescriptor)

        Private ReadOnly Owner As RadGridView

        Friend Sub New(owner As RadGridView)
            Me.Owner = owner
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As FilterDescriptor)
            MyBase.InsertItem(index, item)
            Owner.FiltersChanged()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As FilterDescriptor)
            MyBase.SetItem(index, item)
            Owner.FiltersChanged()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Owner.FiltersChanged()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Owner.FiltersChanged()
        End Sub
    End Class

End Namespace
