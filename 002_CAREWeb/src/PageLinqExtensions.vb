' Slices a queryable into one zero-based page with ToPagedList. It wraps that page in a PagedList
' that also records the sort text, the full item count and the page count, which the grid helper's
' pager reads.
Imports System.Linq

Public Class PagedList(Of T)
    Inherits List(Of T)

    Public Sub New(ByVal items As IEnumerable(Of T), ByVal pageIndex As Integer, ByVal pageSize As Integer, ByVal totalItemCount As Integer, ByVal sortExpression As String)
        ' AddRange enumerates the items, so a deferred query runs during construction.
        Me.AddRange(items)
        Me.PageIndex = pageIndex
        Me.PageSize = pageSize
        Me.SortExpression = sortExpression
        Me.TotalItemCount = totalItemCount
        ' pageSize must be positive: 25 items at 10 per page give Ceiling(2.5) = 3 pages.
        Me.TotalPageCount = Fix(Math.Ceiling(totalItemCount / pageSize))

    End Sub

    Public Property PageIndex() As Integer

    Public Property PageSize() As Integer

    Public Property SortExpression() As String

    Public Property TotalItemCount() As Integer

    Private _totalPageCount As Integer

    Public Property TotalPageCount() As Integer
        Get
            Return _totalPageCount
        End Get
        Private Set(ByVal value As Integer)
            _totalPageCount = value
        End Set
    End Property
End Class
Public Module PageLinqExtensions
    Public Function ToPagedList(Of T)(ByVal allItems As IQueryable(Of T), ByVal pageIndex As Integer?, ByVal pageSize As Integer) As PagedList(Of T)
        Return ToPagedList(allItems, pageIndex, pageSize, String.Empty)
    End Function

    Public Function ToPagedList(Of T)(ByVal allItems As IQueryable(Of T), ByVal pageIndex As Integer?, ByVal pageSize As Integer, ByVal sort As String) As PagedList(Of T)
        ' A missing index means the first page; index 2 at 10 per page skips 20 rows and takes 10.
        Dim idx As Integer? = If(pageIndex, 0)
        Dim startRow As Integer?

        startRow = idx * pageSize

        Dim items As System.Linq.IQueryable(Of T) = allItems.Skip(startRow.Value).Take(pageSize)
        ' Count runs on the unsliced source, so the total covers every page.
        Dim totalItemCount As Integer = allItems.Count()

        Return New PagedList(Of T)(items, idx.Value, pageSize, totalItemCount, sort)
    End Function

End Module
