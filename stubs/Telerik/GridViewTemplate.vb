' Stands in for Telerik.WinControls.UI.GridViewTemplate (RadGridView.MasterTemplate) and its
' column collection: the data source, columns and filter settings of a grid.

Namespace Telerik.WinControls.UI

    ''' <summary>Holds what a grid shows; setting DataSource binds the grid.</summary>
    Public Class GridViewTemplate
        Implements ISupportInitialize

        Private ReadOnly Owner As RadGridView
        Private _dataSource As Object
        Private _autoGenerateColumns As Boolean = True
        Private _enableFiltering As Boolean

        Friend Sub New(owner As RadGridView)
            Me.Owner = owner
            Columns = New GridViewColumnCollection(owner)
            FilterDescriptors = New FilterDescriptorCollection(owner)
        End Sub

        Public ReadOnly Property Columns As GridViewColumnCollection
        Public ReadOnly Property FilterDescriptors As FilterDescriptorCollection

        ''' <summary>Kept only: the grid is read-only and never shows a new-row line.</summary>
        Public Property AllowAddNewRow As Boolean = True

        ''' <summary>Columns are generated from the data only while no column was added.</summary>
        Public Property AutoGenerateColumns As Boolean
            Get
                Return _autoGenerateColumns
            End Get
            Set(value As Boolean)
                _autoGenerateColumns = value
                Owner.UpdateAutoGenerate()
            End Set
        End Property

        ''' <summary>Shows the filter row above the grid.</summary>
        Public Property EnableFiltering As Boolean
            Get
                Return _enableFiltering
            End Get
            Set(value As Boolean)
                _enableFiltering = value
                Owner.FilterBar.Visible = value
            End Set
        End Property

        ''' <summary>A BindingSource or a list; the grid binds to it directly.</summary>
        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Owner.UpdateAutoGenerate()
                Owner.Grid.DataSource = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The template's columns; adding one adds its DataGridView column.</summary>
    Public Class GridViewColumnCollection
        Inherits Collection(Of GridViewDataColumn)

        Private ReadOnly Owner As RadGridView

        Friend Sub New(owner As RadGridView)
            Me.Owner = owner
        End Sub

        Public Sub AddRange(columns As GridViewDataColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As GridViewDataColumn)
            MyBase.InsertItem(index, item)
            Owner.UpdateAutoGenerate()
            Owner.Grid.Columns.Add(item.Column)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Owner.Grid.Columns.Remove(Me(index).Column)
            MyBase.RemoveItem(index)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                Owner.Grid.Columns.Remove(c.Column)
            Next
            MyBase.ClearItems()
        End Sub
    End Class

End Namespace
