' Stand-in for the DevExpress grid and editors, which no package registry serves: only the members
' that the screens call, written from those calls. A GridControl is a DataGridView that shows the
' rows of its DataSource under its MainView's visible columns.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits DataGridView
        Implements ISupportInitialize

        Public Property MainView As Views.Base.BaseView
        Public ReadOnly Property RepositoryItems As New List(Of RepositoryItem)
        Public ReadOnly Property ViewCollection As New List(Of Views.Base.BaseView)

        Public Sub New()
            AutoGenerateColumns = False
            AllowUserToAddRows = False
            ' Always read-only here, and OptionsBehavior.Editable and ReadOnly are never read,
            ' while a DevExpress grid view is editable by default.
            [ReadOnly] = True
            RowHeadersVisible = False
            SelectionMode = DataGridViewSelectionMode.FullRowSelect
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' The main view's visible columns become the grid's columns, in the order that the view shows them.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Dim view As Views.Grid.GridView = MainView
            Columns.Clear()
            For Each col In view.VisibleColumns()
                Dim shown = Columns(Columns.Add(col.FieldName, view.HeaderOf(col)))
                shown.DataPropertyName = col.FieldName
                shown.Width = col.Width
                shown.Tag = col
            Next
        End Sub

        ' A column whose editor uses its mask as display format shows its values through that mask.
        Protected Overrides Sub OnCellFormatting(ByVal e As DataGridViewCellFormattingEventArgs)
            MyBase.OnCellFormatting(e)
            Dim edit = TryCast(CType(Columns(e.ColumnIndex).Tag, GridColumn).ColumnEdit, RepositoryItemTextEdit)
            If edit IsNot Nothing AndAlso edit.Mask.UseMaskAsDisplayFormat AndAlso Not IsDBNull(e.Value) Then
                e.Value = edit.Mask.Format(e.Value.ToString())
                e.FormattingApplied = True
            End If
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class BaseView
        Inherits Component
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
    Public Class GridView
        Inherits Base.BaseView

        Public ReadOnly Property Columns As New List(Of GridColumn)
        Public ReadOnly Property OptionsBehavior As New ViewOptions
        Public ReadOnly Property OptionsPrint As New ViewOptions
        Public ReadOnly Property OptionsView As New ViewOptions

        Public ReadOnly Property RowCount As Integer
            Get
                Return GridControl.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' With no current cell this gives -1, where DevExpress gives GridControl.InvalidRowHandle
        ''' when no row is focused.
        ''' </summary>
        Public ReadOnly Property FocusedRowHandle As Integer
            Get
                Return GridControl.CurrentCellAddress.Y
            End Get
        End Property

        ' Nothing for a handle with no row, such as the focused row of an empty list.
        Public Function GetRowCellValue(ByVal rowHandle As Integer, ByVal fieldName As String) As Object
            If rowHandle < 0 OrElse rowHandle >= RowCount Then Return Nothing
            Return CType(GridControl.Rows(rowHandle).DataBoundItem, DataRowView)(fieldName)
        End Function

        ' An .xls workbook of the rows shown: the column headers, then each row's cells as the grid shows them.
        Public Sub ExportToXls(ByVal fileName As String)
            Dim book As New NPOI.HSSF.UserModel.HSSFWorkbook
            Dim sheet = book.CreateSheet()
            If OptionsPrint.PrintHeader Then
                Dim header = sheet.CreateRow(0)
                For Each col As DataGridViewColumn In GridControl.Columns
                    header.CreateCell(col.Index).SetCellValue(col.HeaderText)
                Next
            End If
            For Each row As DataGridViewRow In GridControl.Rows
                Dim line = sheet.CreateRow(sheet.PhysicalNumberOfRows)
                For Each cell As DataGridViewCell In row.Cells
                    line.CreateCell(cell.ColumnIndex).SetCellValue(CStr(cell.FormattedValue))
                Next
            Next
            Using file = IO.File.Create(fileName)
                book.Write(file)
            End Using
        End Sub

        Public Overridable Function VisibleColumns() As List(Of GridColumn)
            Return Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
        End Function

        Public Overridable Function HeaderOf(ByVal col As GridColumn) As String
            Return col.Caption
        End Function
    End Class

    ''' <summary>
    ''' These options are only stored. Nothing here reads any but PrintHeader, in ExportToXls, and
    ''' ShowColumnHeaders, in the banded HeaderOf, while DevExpress applies each to the view.
    ''' </summary>
    Public Class ViewOptions
        Public Property AutoWidth As Boolean
        Public Property Editable As Boolean
        Public Property ExpandAllDetails As Boolean
        Public Property PrintHeader As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property ShowColumnHeaders As Boolean = True
        Public Property ShowGroupPanel As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.BandedGrid
    ' Its columns stand under their bands; with column headers hidden, the band captions head them.
    Public Class AdvBandedGridView
        Inherits Grid.GridView

        Public ReadOnly Property Appearance As New BandedViewAppearance
        Public ReadOnly Property Bands As New List(Of GridBand)

        Public Overrides Function VisibleColumns() As List(Of GridColumn)
            Return Bands.SelectMany(Function(b) b.Columns).Where(Function(c) c.Visible).ToList()
        End Function

        Public Overrides Function HeaderOf(ByVal col As GridColumn) As String
            If OptionsView.ShowColumnHeaders Then Return col.Caption
            Return Bands.First(Function(b) b.Columns.Contains(col)).Caption
        End Function
    End Class

    Public Class BandedViewAppearance
        Public ReadOnly Property BandPanel As New Utils.AppearanceObject
    End Class

    Public Class GridBand
        Inherits Component

        Public Property Caption As String
        Public ReadOnly Property Columns As New List(Of GridColumn)
        Public Property Name As String
        Public Property Width As Integer
    End Class

    Public Class BandedGridColumn
        Inherits GridColumn
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits Component

        Public Property Caption As String
        Public Property ColumnEdit As RepositoryItem
        Public Property FieldName As String
        Public Property Name As String
        Public Property Visible As Boolean
        Public Property VisibleIndex As Integer
        Public Property Width As Integer
    End Class
End Namespace

Namespace DevExpress.XtraEditors
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize

        Public Property AutoHeight As Boolean
        Public Property Name As String

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Public ReadOnly Property Mask As New Mask.MaskProperties
    End Class
End Namespace

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None
        Simple
    End Enum

    Public Class MaskProperties
        Public Property EditMask As String
        Public Property MaskType As MaskType
        Public Property UseMaskAsDisplayFormat As Boolean

        ' A Simple mask's placeholders take the value's characters in turn; its other characters stand as they are.
        Public Function Format(ByVal value As String) As String
            ' Unlike DevExpress Simple masks, a \ escape and the < and > case shifts are copied
            ' here as literal characters.
            If MaskType <> MaskType.Simple Then Return value
            Dim shown As New Text.StringBuilder
            Dim taken As Integer
            For Each c In EditMask
                If "09#L?Aa&C".IndexOf(c) < 0 Then
                    shown.Append(c)
                ElseIf taken < value.Length Then
                    shown.Append(value(taken))
                    taken += 1
                End If
            Next
            Return shown.ToString()
        End Function
    End Class
End Namespace

Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default]
        Center
    End Enum

    Public Class AppearanceObject
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class AppearanceOptions
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class
End Namespace
