' Holds one page of a queryable source as a list, together with the numbers a pager needs. These
' are a one-based page index, the page size, the total count and page total, the item range shown,
' and a window of nearby page numbers for navigation links. The constructor counts the source,
' settles the total, computes the page total and loads that page's items. The read-only properties
' are derived from the stored values each time they are read.
Imports System.Collections.Generic
Imports System.Linq


Namespace Helpers
    ''' <summary>
    ''' Each instance holds only the current page's items, while the paging values describe the
    ''' whole set.
    ''' </summary>
    Public Class PaginatedList(Of T)
        Inherits List(Of T)

        Public Sub New(ByVal source As IQueryable(Of T), ByVal _id As String, ByVal pageIndex As Integer, ByVal pageSize As Integer, ByVal NavigationRange As Integer, ByVal NavigationController As String, ByVal NavigationAction As String, ByVal NavigationRouteValues As System.Object, Optional ByVal ShowSummary As Boolean = False, Optional ByVal totalCount As Integer = 0)
            ' Count runs a query on the source. Its value decides below whether the source is
            ' already a single page.
            Dim intTotalItemCount As Integer = source.Count
            Me.Id = _id
            ' Page indexes below 1 become 1. There is no upper clamp, so when the source is larger
            ' than a page, an index past the end loads no items.
            If pageIndex >= 1 Then
                Me.PageIndex = pageIndex
            Else
                Me.PageIndex = 1
            End If

            Me.PageSize = pageSize

            ' Pager stuff; page navigation with pager, begining and end of current set.
            Me.NavigationRangeSize = NavigationRange
            Me.NavigationController = NavigationController
            Me.NavigationAction = NavigationAction
            Me.NavigationRouteValues = NavigationRouteValues
            Me.ShowSummary = ShowSummary

            ' Paging details for web page displays
            If totalCount = 0 Then
                Me.TotalCount = intTotalItemCount
            Else
                Me.TotalCount = totalCount
            End If

            ' Paging calculations
            Me.TotalPages = Math.Ceiling(CDbl(Me.TotalCount) / CDbl(Me.PageSize))

            ' A source no larger than one page is taken whole from its start, as it is either the
            ' entire set or an already sliced page. The index is reset to 1 only when the total
            ' also fits one page. Otherwise page 3 at 10 per page skips 20 and takes items 21 to
            ' 30.
            If intTotalItemCount <= (Me.PageSize) Then
                If Me.TotalCount <= Me.PageSize Then
                    Me.PageIndex = 1
                End If
                Me.AddRange(source.Take(Me.PageSize))
            Else
                Me.AddRange(source.Skip((Me.PageIndex - 1) * Me.PageSize).Take(Me.PageSize))
            End If

        End Sub

        Public Property Id As String

        Public Property ShowSummary As Boolean

        Private _navigationController As String

        Public Property NavigationController As String
            Get
                Return _navigationController
            End Get
            Set(ByVal value As String)
                _navigationController = value
            End Set
        End Property

        Private _navigationAction As String

        Public Property NavigationAction As String
            Get
                Return _navigationAction
            End Get
            Set(ByVal value As String)
                _navigationAction = value
            End Set
        End Property

        Private _navigationRouteValues As Object

        Public Property NavigationRouteValues As Object
            Get
                Return _navigationRouteValues
            End Get
            Set(ByVal value As Object)
                _navigationRouteValues = value
            End Set
        End Property


        Private _navigationRangeSize As Integer

        Public Property NavigationRangeSize As Integer
            Get
                Return _navigationRangeSize
            End Get
            Set(ByVal value As Integer)
                _navigationRangeSize = value
            End Set
        End Property

        ''' <summary>
        ''' Last page number of the navigation window: the start plus the size minus one, capped at
        ''' TotalPages. With size 5, page 6 and 7 pages, the start is 4, so 8 is capped to 7.
        ''' </summary>
        Public ReadOnly Property NavigationRangeEnd As Integer
            Get
                Dim intRangeStart As Integer = Me.NavigationRangeStart

                If (intRangeStart + (Me.NavigationRangeSize - 1)) < Me.TotalPages Then
                    Return (intRangeStart + (Me.NavigationRangeSize - 1))
                Else
                    Return Me.TotalPages
                End If
            End Get
        End Property

        ''' <summary>
        ''' First page number of the navigation window, never below 1. An odd size centers the
        ''' current page: size 5 on page 6 gives 6 - 2 = 4, for pages 4 to 8. An even size puts it
        ''' just left of center: size 4 on page 6 gives 6 - 1 = 5, for pages 5 to 8. The window is
        ''' not shifted back near the last page, so there it can hold fewer pages than its size.
        ''' </summary>
        Public ReadOnly Property NavigationRangeStart As Integer
            Get

                ' Need to handle this for even and odd numbers.
                ' Step one, get div/2
                Dim _doubleNRS As Double = Me.NavigationRangeSize / 2
                Dim _intNRS As Double = Fix(Me.NavigationRangeSize / 2)
                ' Equal halves mean the size is even.
                If _doubleNRS = _intNRS Then
                    ' we have an even number
                    If (Me.PageIndex - (_doubleNRS - 1)) > 1 Then
                        Return (Me.PageIndex - (_doubleNRS - 1))
                    Else
                        Return 1
                    End If
                Else
                    ' we have an odd number
                    If (Me.PageIndex - _intNRS) > 1 Then
                        Return (Me.PageIndex - _intNRS)
                    Else
                        Return 1
                    End If
                End If

            End Get
        End Property

        ''' <summary>
        ''' One-based number of the first item on the page: page 3 at 10 per page starts at 21.
        ''' </summary>
        Public ReadOnly Property SetStart As Integer
            Get
                Return (1 + (Me.PageSize * (Me.PageIndex - 1)))
            End Get
        End Property

        ''' <summary>
        ''' One-based number of the last item on the page, capped at TotalCount. Page 3 at 10 per
        ''' page with 25 items ends at 25 rather than 30.
        ''' </summary>
        Public ReadOnly Property SetEnd As Integer
            Get
                Dim _returnVal As Integer
                _returnVal = (Me.PageSize * (Me.PageIndex - 1)) + Me.PageSize
                If _returnVal > Me.TotalCount Then
                    _returnVal = Me.TotalCount
                End If
                Return _returnVal
            End Get
        End Property

        Private _pageIndex As Integer

        Public Property PageIndex As Integer
            Get
                Return _pageIndex
            End Get
            Set(ByVal value As Integer)
                _pageIndex = value
            End Set
        End Property

        Private _pageSize As Integer

        Public Property PageSize As Integer
            Get
                Return _pageSize
            End Get
            Set(ByVal value As Integer)
                _pageSize = value
            End Set
        End Property

        Private _totalCount As Integer

        Public Property TotalCount As Integer
            Get
                Return _totalCount
            End Get
            Set(ByVal value As Integer)
                _totalCount = value
            End Set
        End Property

        Private _totalPages As Integer

        Public Property TotalPages As Integer
            Get
                Return _totalPages
            End Get
            Set(ByVal value As Integer)
                _totalPages = value
            End Set
        End Property


        Public ReadOnly Property HasPreviousPage() As Boolean
            Get
                Return (Me.PageIndex > 1)
            End Get
        End Property

        Public ReadOnly Property HasNextPage() As Boolean
            Get
                ' True while a page after the current one exists; on page 5 of 5 it is False.
                Return ((Me.PageIndex + 1) <= Me.TotalPages)
            End Get
        End Property

    End Class
End Namespace
