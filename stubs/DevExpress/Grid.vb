' Stand-in for the DevExpress WinForms controls, which cannot be had here: a read-only grid on a
' Windows Forms ListView, with a footer of column sums.

Imports System.Collections.ObjectModel
Imports System.ComponentModel
Imports DevExpress.Data
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Shows the rows of the table that DataSource and DataMember name in the visible columns of
    ''' MainView, and under them each column's summaries when the view's ShowFooter is set. It
    ''' follows the table's changes.
    ''' </summary>
    Public Class GridControl
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' Because the rows sit in a ListView, cells can never be edited in this stub, whatever
        ''' OptionsBehavior or OptionsColumn say; a DevExpress grid edits cells unless these
        ''' settings forbid it.
        ''' </summary>
        Private ReadOnly mList As New ListView With {.View = View.Details, .Dock = DockStyle.Fill, .FullRowSelect = True, .GridLines = True, .HeaderStyle = ColumnHeaderStyle.Nonclickable}
        Private ReadOnly mFooter As New Panel With {.Dock = DockStyle.Bottom, .Height = 20, .BackColor = SystemColors.Control}
        Private mDataSource As Object
        Private mDataMember As String = ""
        Private mTable As DataTable

        Public Sub New()
            Controls.Add(mList)
            Controls.Add(mFooter)
            AddHandler mFooter.Paint, AddressOf PaintFooter
        End Sub

        Public Property MainView As BaseView
        Public ReadOnly Property ViewCollection As New List(Of BaseView)
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel

        Public Property DataSource As Object
            Get
                Return mDataSource
            End Get
            Set(ByVal value As Object)
                mDataSource = value
                RefreshData()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return mDataMember
            End Get
            Set(ByVal value As String)
                mDataMember = value
                RefreshData()
            End Set
        End Property

        ''' <summary>
        ''' The table shown: DataSource itself, or its table named DataMember. It is looked up each
        ''' time, since the designer fills the DataSet only after it sets DataSource.
        ''' </summary>
        Friend ReadOnly Property Table As DataTable
            Get
                Dim data = TryCast(mDataSource, DataSet)
                If data IsNot Nothing AndAlso data.Tables.Contains(mDataMember) Then Return data.Tables(mDataMember)
                Return TryCast(mDataSource, DataTable)
            End Get
        End Property

        ''' <summary>Follows the changes of the table shown.</summary>
        Private Sub Follow(ByVal shown As DataTable)
            If shown Is mTable Then Return
            If mTable IsNot Nothing Then
                RemoveHandler mTable.RowChanged, AddressOf TableChanged
                RemoveHandler mTable.RowDeleted, AddressOf TableChanged
                RemoveHandler mTable.TableCleared, AddressOf TableChanged
            End If
            mTable = shown
            If mTable IsNot Nothing Then
                AddHandler mTable.RowChanged, AddressOf TableChanged
                AddHandler mTable.RowDeleted, AddressOf TableChanged
                AddHandler mTable.TableCleared, AddressOf TableChanged
            End If
        End Sub

        Private Sub TableChanged(ByVal sender As Object, ByVal e As EventArgs)
            RefreshData()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            RefreshData()
        End Sub

        ''' <summary>Lays out the columns and rows again from the view and the table.</summary>
        Friend Sub RefreshData()
            Follow(Table)
            Dim grid = TryCast(MainView, GridView)
            mList.BeginUpdate()
            mList.Items.Clear()
            mList.Columns.Clear()
            If grid IsNot Nothing Then
                Dim columns = grid.VisibleColumns()
                For Each column In columns
                    mList.Columns.Add(grid.CaptionOf(column), column.Width, If(column.IsNumeric, HorizontalAlignment.Right, HorizontalAlignment.Left))
                Next
                For Each row In grid.Rows()
                    mList.Items.Add(New ListViewItem(columns.Select(Function(c) grid.CellText(row, c)).ToArray()))
                Next
                mFooter.Visible = grid.OptionsView.ShowFooter
            End If
            mList.EndUpdate()
            mFooter.Invalidate()
        End Sub

        Private Sub PaintFooter(ByVal sender As Object, ByVal e As PaintEventArgs)
            Dim grid = TryCast(MainView, GridView)
            If grid Is Nothing Then Return
            Dim x As Integer = 0
            Dim columns = grid.VisibleColumns()
            Using format As New StringFormat With {.Alignment = StringAlignment.Far, .LineAlignment = StringAlignment.Center}
                For i As Integer = 0 To Math.Min(columns.Count, mList.Columns.Count) - 1
                    Dim width = mList.Columns(i).Width
                    e.Graphics.DrawString(grid.FooterText(columns(i)), Font, Brushes.Black, New RectangleF(x, 0, width - 4, mFooter.Height), format)
                    x += width
                Next
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RefreshData()
        End Sub
    End Class

    Public Class GridSummaryItem
        Public Property SummaryType As SummaryItemType
        Public Property FieldName As String
        Public Property DisplayFormat As String
    End Class

    Public Class GridColumnSummaryItem
        Inherits GridSummaryItem

        Public Sub New(ByVal summaryType As SummaryItemType, ByVal fieldName As String, ByVal displayFormat As String)
            Me.SummaryType = summaryType
            Me.FieldName = fieldName
            Me.DisplayFormat = displayFormat
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Base

    Public Class BaseView
        Implements ISupportInitialize

        Public Property GridControl As GridControl
        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridViewAppearances
        ''' <summary>
        ''' Only stored in this stub: the grid on screen uses none of them, and printing reads just
        ''' the BackColor of HeaderPanel and FooterPanel in AppearancePrint, whereas DevExpress
        ''' paints rows, headers and footers with them.
        ''' </summary>
        Public ReadOnly Property EvenRow As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property GroupRow As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Lines As New AppearanceObject
        Public ReadOnly Property OddRow As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
    End Class

    Public Class GridOptionsBehavior
        Public Property AllowAddRows As DefaultBoolean
        Public Property AllowDeleteRows As DefaultBoolean
        Public Property Editable As Boolean
        Public Property [ReadOnly] As Boolean
    End Class

    Public Class GridOptionsMenu
        Public Property EnableColumnMenu As Boolean
        Public Property EnableFooterMenu As Boolean
        Public Property EnableGroupPanelMenu As Boolean
    End Class

    Public Class GridOptionsPrint
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property UsePrintStyles As Boolean
    End Class

    Public Class GridOptionsSelection
        Public Property InvertSelection As Boolean
    End Class

    Public Class GridOptionsView
        ''' <summary>
        ''' Of these options, only ShowFooter has an effect in this stub and the rest are ignored;
        ''' in DevExpress they change how the rows, the group panel and the row indicator show.
        ''' </summary>
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean
        Public Property RowAutoHeight As Boolean
        Public Property ShowFooter As Boolean
        Public Property ShowGroupPanel As Boolean
        Public Property ShowIndicator As Boolean
    End Class

    ''' <summary>
    ''' The grid's layout: its columns, their captions and formats, and the summaries of its
    ''' footer, read from the table of its GridControl.
    ''' </summary>
    Public Class GridView
        Inherits BaseView

        Public Sub New()
            Columns = New GridColumnCollection(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property Appearance As New GridViewAppearances
        Public ReadOnly Property AppearancePrint As New GridViewAppearances
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior
        Public ReadOnly Property OptionsMenu As New GridOptionsMenu
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection
        Public ReadOnly Property OptionsView As New GridOptionsView

        Private ReadOnly Property Table As DataTable
            Get
                Return If(GridControl Is Nothing, Nothing, GridControl.Table)
            End Get
        End Property

        Friend Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Friend Function Rows() As List(Of DataRow)
            If Table Is Nothing Then Return New List(Of DataRow)
            ' Rows come in the table's own order, and only deleted ones are skipped, so a sort or
            ' RowFilter set on the table's DefaultView has no effect; DevExpress binds through
            ' that view and follows both.
            Return Table.Rows.Cast(Of DataRow)().Where(Function(r) r.RowState <> DataRowState.Deleted).ToList()
        End Function

        ''' <summary>The column's Caption, else the caption of the table's column it shows.</summary>
        Friend Function CaptionOf(ByVal column As GridColumn) As String
            If column.Caption <> "" Then Return column.Caption
            If Table IsNot Nothing AndAlso Table.Columns.Contains(column.FieldName) Then Return Table.Columns(column.FieldName).Caption
            Return column.FieldName
        End Function

        Friend Function CellText(ByVal row As DataRow, ByVal column As GridColumn) As String
            If Not row.Table.Columns.Contains(column.FieldName) Then Return ""
            Return column.DisplayFormat.Format(row(column.FieldName))
        End Function

        Friend Function FooterText(ByVal column As GridColumn) As String
            Dim texts As New List(Of String)
            For Each item In column.Summary
                ' Every summary becomes the sum of its FieldName over the rows, whatever
                ' SummaryType says, so a Count, Average, Min or Max item also shows a sum;
                ' DevExpress computes the kind asked for.
                Dim sum As Double = 0
                For Each row In Rows()
                    If Not IsDBNull(row(item.FieldName)) Then sum += CDbl(row(item.FieldName))
                Next
                texts.Add(String.Format(item.DisplayFormat, sum))
            Next
            Return String.Join("  ", texts)
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Columns

    Public Class OptionsColumn
        Public Property AllowEdit As Boolean
        Public Property AllowGroup As DefaultBoolean
        Public Property AllowMove As Boolean
        Public Property AllowShowHide As Boolean
        Public Property [ReadOnly] As Boolean
        Public Property ShowInCustomizationForm As Boolean
        Public Property ShowInExpressionEditor As Boolean
    End Class

    Public Class GridColumn
        Private mCaption As String = ""

        Public ReadOnly Property AppearanceCell As New AppearanceObject
        Public ReadOnly Property AppearanceHeader As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property OptionsColumn As New OptionsColumn
        Public ReadOnly Property Summary As New List(Of GridSummaryItem)
        Public Property FieldName As String = ""
        Public Property Name As String
        Public Property Visible As Boolean
        ''' <summary>
        ''' Visible and VisibleIndex are independent in this stub, so setting VisibleIndex alone
        ''' leaves a column hidden; in DevExpress a VisibleIndex of 0 or more shows the column and
        ''' -1 hides it.
        ''' </summary>
        Public Property VisibleIndex As Integer
        Public Property Width As Integer = 75
        Friend Property View As GridView

        ''' <summary>Numbers are shown and printed aligned right.</summary>
        Friend ReadOnly Property IsNumeric As Boolean
            Get
                Return DisplayFormat.FormatType = FormatType.Numeric
            End Get
        End Property

        ''' <summary>A caption set at run time shows at once.</summary>
        Public Property Caption As String
            Get
                Return mCaption
            End Get
            Set(ByVal value As String)
                mCaption = value
                If View IsNot Nothing AndAlso View.GridControl IsNot Nothing Then View.GridControl.RefreshData()
            End Set
        End Property
    End Class

    Public Class GridColumnCollection
        Inherits Collection(Of GridColumn)

        Private ReadOnly mView As GridView

        Friend Sub New(ByVal view As GridView)
            mView = view
        End Sub

        Public Sub AddRange(ByVal columns As GridColumn())
            For Each column In columns
                Add(column)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As GridColumn)
            item.View = mView
            MyBase.InsertItem(index, item)
        End Sub
    End Class

End Namespace
