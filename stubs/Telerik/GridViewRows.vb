' Stands in for Telerik.WinControls.UI's row and cell objects (GridViewRowInfo, its Cells and
' GridViewCellInfo). A row wraps a DataGridView row; a cell's Value is read from the bound item.

Namespace Telerik.WinControls.UI

    ''' <summary>One grid row; Cells("Name") finds a cell by column Name.</summary>
    Public Class GridViewRowInfo
        Friend ReadOnly Row As DataGridViewRow

        Friend Sub New(row As DataGridViewRow)
            Me.Row = row
            Cells = New GridViewCellInfoCollection(row)
        End Sub

        Public ReadOnly Property Cells As GridViewCellInfoCollection
    End Class

    ''' <summary>The cells of a row, looked up by column Name (hidden columns included).</summary>
    Public Class GridViewCellInfoCollection
        Private ReadOnly Row As DataGridViewRow

        Friend Sub New(row As DataGridViewRow)
            Me.Row = row
        End Sub

        Default Public ReadOnly Property Item(name As String) As GridViewCellInfo
            Get
                Return New GridViewCellInfo(Row, name)
            End Get
        End Property
    End Class

    ''' <summary>One cell; Value is the bound item's property (Nothing for null or no such property).</summary>
    Public Class GridViewCellInfo
        Private ReadOnly Row As DataGridViewRow
        Private ReadOnly Name As String

        Friend Sub New(row As DataGridViewRow, name As String)
            Me.Row = row
            Me.Name = name
        End Sub

        Public ReadOnly Property Value As Object
            Get
                Return ValueOf(Row, Name)
            End Get
        End Property

        ''' <summary>The value under column (or property) name in a row.</summary>
        Friend Shared Function ValueOf(row As DataGridViewRow, name As String) As Object
            Dim col = row.DataGridView.Columns.Cast(Of DataGridViewColumn)().FirstOrDefault(Function(c) c.Name = name)
            Dim item = row.DataBoundItem
            Dim v As Object = Nothing
            If item Is Nothing Then
                If col IsNot Nothing Then v = row.Cells(col.Index).Value
            Else
                Dim field = If(col Is Nothing OrElse String.IsNullOrEmpty(col.DataPropertyName), name, col.DataPropertyName)
                Dim p = TypeDescriptor.GetProperties(item).Find(field, False)
                If p IsNot Nothing Then v = p.GetValue(item)
            End If
            Return If(TypeOf v Is DBNull, Nothing, v)
        End Function
    End Class

End Namespace
