' Stand-in for Infragistics.Win.UltraWinGrid: a small replacement written for this program, built
' on Windows Forms' DataGridView and holding only what its forms use.
Imports System.Collections.Generic

Namespace Infragistics.Win.UltraWinGrid

    Public Delegate Sub AfterSelectChangeEventHandler(ByVal sender As Object, ByVal e As AfterSelectChangeEventArgs)

    ''' <summary>
    ''' This class carries no data in this stub, unlike Infragistics' AfterSelectChangeEventArgs,
    ''' which tells the type of the items whose selection changed.
    ''' </summary>
    Public Class AfterSelectChangeEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' A read-only grid that shows the rows of its DataSource (a DataView or a DataTable) and
    ''' follows it live. Rows are the rows of the bound list; Selected.Rows are the rows the user
    ''' picked with the mouse, in list order. Between BeginUpdate and EndUpdate the selection is
    ''' held as it was, so a walk over Selected.Rows keeps its rows while they leave the list.
    ''' </summary>
    Public Class UltraGrid
        Inherits DataGridView

        Public Event AfterSelectChange As AfterSelectChangeEventHandler

        Public ReadOnly Property DisplayLayout As New UltraGridLayout
        Public Shadows ReadOnly Property Rows As RowsCollection
        Public ReadOnly Property Selected As New Selected
        Public Property UseOsThemes As DefaultableBoolean
        Private UpdateLevel As Integer

        Public Sub New()
            Rows = New RowsCollection(Me)
            Selected.Rows.Grid = Me
            AllowUserToAddRows = False
            AllowUserToDeleteRows = False
            [ReadOnly] = True
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
            EnableHeadersVisualStyles = False
        End Sub

        ''' <summary>
        ''' A new binding keeps selected the rows it still lists, and selects nothing else.
        ''' </summary>
        Public Shadows Property DataSource As Object
            Get
                Return MyBase.DataSource
            End Get
            Set(ByVal value As Object)
                Dim Picked As List(Of DataRow) = Selected.Rows.Items
                MyBase.DataSource = value
                SelectPicked(Picked)
            End Set
        End Property

        ''' <summary>
        ''' Selects the picked rows the list still holds, and nothing else.
        ''' </summary>
        Private Sub SelectPicked(ByVal Picked As List(Of DataRow))
            ClearSelection()
            For Each Row As DataGridViewRow In MyBase.Rows
                If Picked.Contains(CType(Row.DataBoundItem, DataRowView).Row) Then Row.Selected = True
            Next
        End Sub

        ''' <summary>
        ''' The list the DataSource stands for: a DataView, or a DataTable's default view.
        ''' </summary>
        Friend ReadOnly Property List As IList
            Get
                Return CType(ListBindingHelper.GetList(DataSource), IList)
            End Get
        End Property

        ''' <summary>
        ''' Binds the grid to its DataSource again, so it is rebuilt from it at once.
        ''' </summary>
        Public Sub DataBind()
            Dim Source As Object = DataSource
            DataSource = Nothing
            DataSource = Source
        End Sub

        Public Sub BeginUpdate()
            UpdateLevel += 1
            SuspendLayout()
        End Sub

        ''' <summary>
        ''' When picked rows have left the list, the grid selects no other row in their place.
        ''' </summary>
        Public Sub EndUpdate()
            If UpdateLevel = 1 Then SelectPicked(Selected.Rows.Items)
            UpdateLevel -= 1
            ResumeLayout()
            If UpdateLevel = 0 Then OnSelectionChanged(EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Ctrl+click adds a row to the selection or takes it out (Mono's DataGridView clears it).
        ''' </summary>
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            Dim Hit As HitTestInfo = HitTest(e.X, e.Y)
            If ModifierKeys = Keys.Control AndAlso Hit.RowIndex >= 0 Then
                MyBase.Rows(Hit.RowIndex).Selected = Not MyBase.Rows(Hit.RowIndex).Selected
            Else
                MyBase.OnMouseDown(e)
            End If
        End Sub

        Protected Overrides Sub OnSelectionChanged(ByVal e As EventArgs)
            MyBase.OnSelectionChanged(e)
            If UpdateLevel > 0 Then Exit Sub
            Selected.Rows.Items = New List(Of DataRow)
            For Each Row As DataGridViewRow In MyBase.Rows
                If Row.Selected Then Selected.Rows.Items.Add(CType(Row.DataBoundItem, DataRowView).Row)
            Next
            RaiseEvent AfterSelectChange(Me, New AfterSelectChangeEventArgs)
        End Sub

        ''' <summary>
        ''' A new binding keeps the columns as the code set them.
        ''' </summary>
        Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
            MyBase.OnDataBindingComplete(e)
            For Each Column As UltraGridColumn In Rows.Band.ByKey.Values
                Column.Apply()
            Next
        End Sub

        ''' <summary>
        ''' Applies the designer's layout where Windows Forms has the same setting.
        ''' </summary>
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' The layout is copied into DataGridView settings only once, when the control is
            ' created. Later changes to DisplayLayout have no effect here, unlike in Infragistics,
            ' which shows them at once.
            With DisplayLayout
                If .Appearance IsNot Nothing Then
                    BackgroundColor = .Appearance.BackColor
                    GridColor = .Appearance.BackColor
                    Font = .Appearance.Font(Font)
                End If
                If .AutoFitStyle = AutoFitStyle.ResizeAllColumns Then AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
                If .BorderStyle = UIElementBorderStyle.None Then BorderStyle = Windows.Forms.BorderStyle.None
                RowHeadersVisible = .Override.RowSelectors <> DefaultableBoolean.False
                MultiSelect = .Override.SelectTypeRow <> SelectType.None
                If .Override.HeaderAppearance IsNot Nothing Then
                    ColumnHeadersDefaultCellStyle.BackColor = .Override.HeaderAppearance.BackColor
                    ColumnHeadersDefaultCellStyle.ForeColor = .Override.HeaderAppearance.ForeColor
                    ColumnHeadersDefaultCellStyle.Font = .Override.HeaderAppearance.Font(Font)
                End If
                If .Override.RowAppearance IsNot Nothing Then
                    DefaultCellStyle.BackColor = .Override.RowAppearance.BackColor
                    DefaultCellStyle.ForeColor = .Override.RowAppearance.ForeColor
                End If
                If .Override.SelectedRowAppearance IsNot Nothing Then
                    DefaultCellStyle.SelectionBackColor = .Override.SelectedRowAppearance.BackColor
                    DefaultCellStyle.SelectionForeColor = .Override.SelectedRowAppearance.ForeColor
                End If
            End With
        End Sub
    End Class

    Public Class RowsCollection
        Private ReadOnly Grid As UltraGrid

        Friend Sub New(ByVal Grid As UltraGrid)
            Me.Grid = Grid
            Band = New UltraGridBand(Grid)
        End Sub

        Public ReadOnly Property Band As UltraGridBand

        Public ReadOnly Property Count As Integer
            Get
                Return If(Grid.List Is Nothing, 0, Grid.List.Count)
            End Get
        End Property

        ''' <summary>
        ''' Each read wraps the bound row in a new UltraGridRow, unlike Infragistics, whose
        ''' collection hands back the same row object each time.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal Index As Integer) As UltraGridRow
            Get
                Return New UltraGridRow(CType(Grid.List(Index), DataRowView).Row)
            End Get
        End Property
    End Class

    Public Class UltraGridRow
        Private ReadOnly Row As DataRow

        Friend Sub New(ByVal Row As DataRow)
            Me.Row = Row
        End Sub

        ''' <summary>
        ''' This gives a new cell holding only the field's text, read at the time of the call. In
        ''' Infragistics, Cells is a collection of cells that also carry a Value.
        ''' </summary>
        Public ReadOnly Property Cells(ByVal Key As String) As UltraGridCell
            Get
                Return New UltraGridCell(Row(Key).ToString)
            End Get
        End Property
    End Class

    Public Class UltraGridCell
        Friend Sub New(ByVal Text As String)
            Me.Text = Text
        End Sub

        Public ReadOnly Property Text As String
    End Class

    Public Class Selected
        Public ReadOnly Property Rows As New SelectedRowsCollection
    End Class

    Public Class SelectedRowsCollection
        Friend Items As New List(Of DataRow)
        Friend Grid As UltraGrid

        Public ReadOnly Property Count As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal Index As Integer) As UltraGridRow
            Get
                Return New UltraGridRow(Items(Index))
            End Get
        End Property

        ''' <summary>
        ''' This clears the grid's selection rather than the collection, so Items keeps its rows
        ''' until OnSelectionChanged runs outside BeginUpdate and EndUpdate. Infragistics empties
        ''' the collection at once.
        ''' </summary>
        Public Sub Clear()
            Grid.ClearSelection()
        End Sub
    End Class

    ''' <summary>
    ''' Keeps each column's caption and visibility by name, so that they hold also for columns the
    ''' next binding makes.
    ''' </summary>
    Public Class UltraGridBand
        Private ReadOnly Grid As UltraGrid
        Friend ReadOnly ByKey As New Dictionary(Of String, UltraGridColumn)

        Friend Sub New(ByVal Grid As UltraGrid)
            Me.Grid = Grid
        End Sub

        ''' <summary>
        ''' This makes an entry for any key, even one that no column has yet, whereas Infragistics
        ''' throws for a key its band does not hold.
        ''' </summary>
        Public ReadOnly Property Columns(ByVal Key As String) As UltraGridColumn
            Get
                If Not ByKey.ContainsKey(Key) Then ByKey(Key) = New UltraGridColumn(Grid, Key)
                Return ByKey(Key)
            End Get
        End Property
    End Class

    Public Class UltraGridColumn
        Private ReadOnly Grid As UltraGrid
        Private ReadOnly Key As String
        Private HiddenValue As Boolean

        Friend Sub New(ByVal Grid As UltraGrid, ByVal Key As String)
            Me.Grid = Grid
            Me.Key = Key
            Header = New ColumnHeader(Me)
        End Sub

        Public ReadOnly Property Header As ColumnHeader

        Public Property Hidden As Boolean
            Get
                Return HiddenValue
            End Get
            Set(ByVal value As Boolean)
                HiddenValue = value
                Apply()
            End Set
        End Property

        Friend Sub Apply()
            If Not Grid.Columns.Contains(Key) Then Exit Sub
            Grid.Columns(Key).Visible = Not HiddenValue
            Grid.PerformLayout()
            If Header.Caption IsNot Nothing Then Grid.Columns(Key).HeaderText = Header.Caption
        End Sub
    End Class

    Public Class ColumnHeader
        Private ReadOnly Column As UltraGridColumn
        Private CaptionValue As String

        Friend Sub New(ByVal Column As UltraGridColumn)
            Me.Column = Column
        End Sub

        Public Property Caption As String
            Get
                Return CaptionValue
            End Get
            Set(ByVal value As String)
                CaptionValue = value
                Column.Apply()
            End Set
        End Property
    End Class

    Public Class UltraGridLayout
        Public Property Appearance As Appearance
        Public Property AutoFitStyle As AutoFitStyle
        Public Property BorderStyle As UIElementBorderStyle
        Public ReadOnly Property ColScrollRegions As New List(Of ColScrollRegion)
        Public ReadOnly Property GroupByBox As New GroupByBox
        Public Property MaxRowScrollRegions As Integer
        Public ReadOnly Property Override As New UltraGridOverride
        Public Property ScrollBarLook As UltraWinScrollBar.ScrollBarLook
        Public Property ScrollBounds As ScrollBounds
        Public Property ScrollStyle As ScrollStyle
        Public Property TabNavigation As TabNavigation
        Public Property ViewStyle As ViewStyle
    End Class

    Public Class UltraGridOverride
        Public Property AllowAddNew As AllowAddNew
        Public Property AllowColSizing As AllowColSizing
        Public Property AllowDelete As DefaultableBoolean
        Public Property AllowUpdate As DefaultableBoolean
        Public Property BorderStyleHeader As UIElementBorderStyle
        Public Property CardAreaAppearance As Appearance
        Public Property CellClickAction As CellClickAction
        Public Property ColumnAutoSizeMode As ColumnAutoSizeMode
        Public Property HeaderAppearance As Appearance
        Public Property RowAppearance As Appearance
        Public Property RowSelectorAppearance As Appearance
        Public Property RowSelectors As DefaultableBoolean
        Public Property RowSizing As RowSizing
        Public Property SelectedRowAppearance As Appearance
        Public Property SelectTypeCell As SelectType
        Public Property SelectTypeCol As SelectType
        Public Property SelectTypeRow As SelectType
    End Class

    Public Class GroupByBox
        Public Property Hidden As Boolean
    End Class

    Public Class ColScrollRegion
        Public Sub New(ByVal Extent As Integer)
            Me.Extent = Extent
        End Sub

        Public ReadOnly Property Extent As Integer
    End Class

    Public Enum AllowAddNew
        [Default]
        Yes
    End Enum

    Public Enum AllowColSizing
        [Default]
        Free
    End Enum

    Public Enum AutoFitStyle
        None
        ResizeAllColumns
    End Enum

    Public Enum CellClickAction
        [Default]
        EditAndSelectText
    End Enum

    Public Enum ColumnAutoSizeMode
        [Default]
        AllRowsInBand
    End Enum

    Public Enum RowSizing
        [Default]
        Fixed
    End Enum

    Public Enum ScrollBounds
        [Default]
        ScrollToLastItem
    End Enum

    Public Enum ScrollStyle
        [Default]
        Immediate
    End Enum

    Public Enum SelectType
        [Default]
        None
        SingleAutoDrag
    End Enum

    Public Enum TabNavigation
        [Default]
        NextControl
    End Enum

    Public Enum ViewStyle
        [Default]
        SingleBand
    End Enum

End Namespace
