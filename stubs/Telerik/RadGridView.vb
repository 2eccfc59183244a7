' Stands in for Telerik.WinControls.UI.RadGridView: a read-only grid built on a DataGridView, bound
' through its MasterTemplate, with a row of filter boxes above it when filtering is enabled.

Namespace Telerik.WinControls.UI

    ''' <summary>
    ''' A read-only, single-row-select grid. After every (re)bind or filter change the first shown
    ''' row is current and selected, and RowsChanged is raised.
    ''' </summary>
    Public Class RadGridView
        Inherits Telerik.WinControls.RadControl
        Implements ISupportInitialize

        Friend ReadOnly Grid As New DataGridView()
        Friend ReadOnly FilterBar As New Panel()
        Private ReadOnly Hidden As New HashSet(Of Integer)
        Private Manager As CurrencyManager
        Private Syncing As Boolean

        Public Event FilterChanged As EventHandler(Of GridViewCollectionChangedEventArgs)
        Public Event RowsChanging As EventHandler(Of GridViewCollectionChangingEventArgs)
        Public Event RowsChanged As EventHandler(Of GridViewCollectionChangedEventArgs)
        Public Event CellFormatting As EventHandler(Of CellFormattingEventArgs)
        Public Event RowFormatting As EventHandler(Of RowFormattingEventArgs)

        Public Sub New()
            MasterTemplate = New GridViewTemplate(Me)
            Grid.Dock = DockStyle.Fill
            Grid.ReadOnly = True
            Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grid.MultiSelect = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.RowHeadersVisible = False
            Grid.BackgroundColor = SystemColors.Window
            FilterBar.Dock = DockStyle.Top
            FilterBar.Height = 0
            FilterBar.Visible = False
            Controls.Add(Grid)
            Controls.Add(FilterBar)
            AddHandler Grid.DoubleClick, Sub(s, e) OnDoubleClick(e)
            AddHandler Grid.DataBindingComplete, AddressOf Bound
            AddHandler Grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Grid.CellFormatting, AddressOf FormatCell
            AddHandler Grid.RowPrePaint, AddressOf RowPrePaint
            AddHandler Grid.ColumnAdded, Sub(s, e) AddFilterBox(e.Column)
            AddHandler Grid.ColumnRemoved, Sub(s, e) FilterBar.Controls.Remove(FilterBar.Controls.Cast(Of Control)().First(Function(b) b.Tag Is e.Column))
            AddHandler Grid.Paint, Sub(s, e) LayoutFilterBoxes()
        End Sub

        Public ReadOnly Property MasterTemplate As GridViewTemplate

        ''' <summary>The same as MasterTemplate.DataSource.</summary>
        Public Property DataSource As Object
            Get
                Return MasterTemplate.DataSource
            End Get
            Set(value As Object)
                MasterTemplate.DataSource = value
            End Set
        End Property

        Public ReadOnly Property FilterDescriptors As FilterDescriptorCollection
            Get
                Return MasterTemplate.FilterDescriptors
            End Get
        End Property

        Public Property [ReadOnly] As Boolean
            Get
                Return Grid.ReadOnly
            End Get
            Set(value As Boolean)
                Grid.ReadOnly = value
            End Set
        End Property

        ''' <summary>Kept only: there is no grouping.</summary>
        Public Property ShowGroupPanel As Boolean = True

        ''' <summary>The selected row (at most one), among the rows left by the filter.</summary>
        Public ReadOnly Property SelectedRows As List(Of GridViewRowInfo)
            Get
                Return Grid.SelectedRows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso Not Hidden.Contains(r.Index)).OrderBy(Function(r) r.Index).Select(Function(r) New GridViewRowInfo(r)).ToList()
            End Get
        End Property

        ''' <summary>The rows left after filtering, in display order.</summary>
        Public ReadOnly Property ChildRows As List(Of GridViewRowInfo)
            Get
                Return Grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) r.Visible AndAlso Not Hidden.Contains(r.Index)).Select(Function(r) New GridViewRowInfo(r)).ToList()
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            CType(Grid, ISupportInitialize).BeginInit()
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            CType(Grid, ISupportInitialize).EndInit()
        End Sub

        ''' <summary>Cells and headers take the control's font (Mono's grid keeps its own otherwise).</summary>
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            Grid.DefaultCellStyle.Font = Font
            Grid.ColumnHeadersDefaultCellStyle.Font = Font
            Grid.RowTemplate.Height = Font.Height + 8
            Grid.ColumnHeadersHeight = Font.Height + 8
        End Sub

        Friend Sub UpdateAutoGenerate()
            Grid.AutoGenerateColumns = MasterTemplate.AutoGenerateColumns AndAlso MasterTemplate.Columns.Count = 0
        End Sub

        ''' <summary>After a bind: follows the list's later changes (Mono's grid reports no new bind for them).</summary>
        Private Sub Bound(sender As Object, e As EventArgs)
            Dim cm = If(Grid.DataSource Is Nothing, Nothing, TryCast(Grid.BindingContext(Grid.DataSource, Grid.DataMember), CurrencyManager))
            If cm IsNot Manager Then
                If Manager IsNot Nothing Then RemoveHandler Manager.ListChanged, AddressOf ListChanged
                Manager = cm
                If cm IsNot Nothing Then AddHandler cm.ListChanged, AddressOf ListChanged
            End If
            ApplyFilter(False)
        End Sub

        Private Sub ListChanged(sender As Object, e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.ItemChanged Then ApplyFilter(False)
        End Sub

        ''' <summary>Shows the rows that meet every filter, then makes the first of them current.</summary>
        Friend Sub ApplyFilter(filterChanged As Boolean)
            RaiseEvent RowsChanging(Me, New GridViewCollectionChangingEventArgs())
            Dim rows = Grid.Rows.Cast(Of DataGridViewRow)().ToList()
            Hidden.Clear()
            For Each r In rows
                If FilterDescriptors.All(Function(d) d.Matches(GridViewCellInfo.ValueOf(r, d.PropertyName))) Then r.Visible = True Else Hidden.Add(r.Index)
            Next
            Dim first = rows.FirstOrDefault(Function(r) Not Hidden.Contains(r.Index))
            Dim col = Grid.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).FirstOrDefault()
            Grid.CurrentCell = If(first Is Nothing OrElse col Is Nothing, Nothing, first.Cells(col.Index))
            ' The row at the binding position can't be hidden; a filtered-out one stays as a blank line.
            For Each i In Hidden
                Try
                    rows(i).Visible = False
                Catch ex As InvalidOperationException
                End Try
            Next
            Grid.ClearSelection()
            If first IsNot Nothing Then first.Selected = True
            Grid.Invalidate()
            If filterChanged Then RaiseEvent FilterChanged(Me, New GridViewCollectionChangedEventArgs())
            RaiseEvent RowsChanged(Me, New GridViewCollectionChangedEventArgs())
        End Sub

        ''' <summary>
        ''' A bound cell shows its own column's property: Mono's grid reads bound cells by a property index
        ''' that is off for Entity Framework's proxy items (their navigation properties come first).
        ''' </summary>
        Private Sub FormatCell(sender As Object, e As DataGridViewCellFormattingEventArgs)
            If e.RowIndex >= 0 AndAlso e.ColumnIndex >= 0 AndAlso Grid.Rows(e.RowIndex).DataBoundItem IsNot Nothing Then
                Dim v = GridViewCellInfo.ValueOf(Grid.Rows(e.RowIndex), Grid.Columns(e.ColumnIndex).Name)
                If e.DesiredType Is GetType(String) Then
                    Dim f = TryCast(v, IFormattable)
                    e.Value = If(v Is Nothing, "", If(f IsNot Nothing AndAlso e.CellStyle.Format <> "", f.ToString(e.CellStyle.Format, e.CellStyle.FormatProvider), v.ToString()))
                    e.FormattingApplied = True
                ElseIf e.DesiredType Is GetType(Boolean) Then
                    e.Value = TypeOf v Is Boolean AndAlso CBool(v)
                    e.FormattingApplied = True
                Else
                    e.Value = v
                End If
            End If
            RaiseEvent CellFormatting(Me, New CellFormattingEventArgs())
        End Sub

        Private Sub RowPrePaint(sender As Object, e As DataGridViewRowPrePaintEventArgs)
            If Hidden.Contains(e.RowIndex) Then e.PaintParts = DataGridViewPaintParts.Background
            RaiseEvent RowFormatting(Me, New RowFormattingEventArgs())
        End Sub

        ''' <summary>Called on any change of FilterDescriptors: the boxes show it and the rows follow.</summary>
        Friend Sub FiltersChanged()
            Syncing = True
            For Each box As Control In FilterBar.Controls
                Dim d = FindFilter(CType(box.Tag, DataGridViewColumn).Name)
                Dim text = If(d Is Nothing OrElse d.Value Is Nothing, "", d.Value.ToString())
                If box.Text <> text Then box.Text = text
            Next
            Syncing = False
            ApplyFilter(True)
        End Sub

        Private Function FindFilter(name As String) As FilterDescriptor
            Return FilterDescriptors.FirstOrDefault(Function(d) d.Operator = FilterOperator.Contains AndAlso d.PropertyName = name)
        End Function

        Private Sub AddFilterBox(column As DataGridViewColumn)
            Dim box As New TextBox With {.Tag = column}
            AddHandler box.TextChanged, AddressOf FilterTyped
            FilterBar.Controls.Add(box)
            FilterBar.Height = box.Height
        End Sub

        ''' <summary>Typing in a box adds, updates or removes a Contains filter on its column.</summary>
        Private Sub FilterTyped(sender As Object, e As EventArgs)
            If Syncing Then Return
            Dim box = CType(sender, TextBox)
            Dim name = CType(box.Tag, DataGridViewColumn).Name
            Dim d = FindFilter(name)
            If box.Text = "" Then
                If d IsNot Nothing Then FilterDescriptors.Remove(d)
            ElseIf d Is Nothing Then
                FilterDescriptors.Add(New FilterDescriptor(name, FilterOperator.Contains, box.Text))
            Else
                d.Value = box.Text
                FiltersChanged()
            End If
        End Sub

        ''' <summary>Puts each filter box over its column.</summary>
        Private Sub LayoutFilterBoxes()
            If Not MasterTemplate.EnableFiltering Then Return
            For Each box As Control In FilterBar.Controls
                Dim col = CType(box.Tag, DataGridViewColumn)
                Dim r = If(col.Visible, Grid.GetColumnDisplayRectangle(col.Index, False), Rectangle.Empty)
                box.Visible = r.Width > 0
                box.SetBounds(r.X, 0, r.Width, box.Height)
                FilterBar.Height = box.Height
            Next
        End Sub
    End Class

End Namespace
