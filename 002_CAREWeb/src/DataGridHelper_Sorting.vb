' Renders a sequence of objects as an HTML table string: a header row of sort links, one row per
' item with one cell per column, and a pager row of page links. Cell values are read by
' reflection, so every column name must be a public property of T. The header and pager links both
' point back to the current action. They pass the chosen sort and the zero-based page as route
' values, which DataGrid reads again on the next request.
Imports System.Linq
Imports System.Reflection
Imports System.Web.Mvc
Imports System.Web.Mvc.Html
Imports System.Web.UI
Imports System.IO

Public Module DataGridHelper_Sorting
    Enum CellType As Byte
        Data = 1
        Button = 2
    End Enum
    Private itemCount As Integer

    Enum Status As Integer
        Inactive = 1
        Reconciled = 2
        Outstanding = 3
        RedFlagStatus = 4
        Cleared = 5
        Exported = 6
        [Void] = 7
    End Enum

    Public Function DataGrid(Of T)(ByVal helper As System.Web.Mvc.HtmlHelper) As String
        Return DataGrid(Of T)(helper, Nothing, Nothing)
    End Function

    Public Function DataGrid(Of T)(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal data As Object) As String
        Return DataGrid(Of T)(helper, data, Nothing)
    End Function

    Public Function DataGrid(Of T)(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal data As Object, ByVal columns() As String) As String
        ' Data must be an IEnumerable(Of T) or Nothing. When it is Nothing the view model is used
        ' instead, and any other type makes DirectCast throw.
        Dim items As IEnumerable(Of T) = DirectCast(data, IEnumerable(Of T))

        If (items Is Nothing) Then
            items = DirectCast(helper.ViewData.Model, IEnumerable(Of T))
        End If

        If (columns Is Nothing) Then
            ' Without explicit columns, each public property of T becomes a column, in the order
            ' reflection returns them.
            Dim props() As Reflection.PropertyInfo = GetType(T).GetProperties()
            columns = (From p As PropertyInfo In props
                Select p.Name).ToArray()
        End If

        ' All markup goes into a StringWriter, and the returned string is read from it at the end.
        Dim writer As New HtmlTextWriter(New StringWriter())

        writer.RenderBeginTag(HtmlTextWriterTag.Table)

        ' Thead
        writer.RenderBeginTag(HtmlTextWriterTag.Thead)
        RenderHeader(helper, writer, columns)
        writer.RenderEndTag()

        writer.RenderBeginTag(HtmlTextWriterTag.Tbody)

        ' Items
        For Each item As T In items
            RenderRow(Of T)(helper, writer, columns, item)
        Next

        writer.RenderEndTag() ' </tbody>

        ' Pager
        Dim currentPageIndex As Integer = CInt(helper.ViewContext.RouteData.Values("Page"))

        ' The page size is fixed at 10 and the sort defaults to "ID". Every item passed in is rendered as a
        ' row, so any slicing must happen before this call; a page from ToPagedList brings the total count
        ' of all its items, so the page links cover every page.
        Dim sortExpression As String = CStr(helper.ViewContext.RouteData.Values("sort"))
        ' The sort is taken from route data first and from the query string second.
        If String.IsNullOrEmpty(sortExpression) Then sortExpression = helper.ViewContext.HttpContext.Request.QueryString("sort")
        If String.IsNullOrEmpty(sortExpression) Then sortExpression = "ID"
        ' The PagedList here only carries counts to the pager. For 25 plain items the total is 25,
        ' giving Ceiling(25 / 10) = 3 page links. A missing Page route value converts to 0, the
        ' first page.
        Dim pagedItems As New PagedList(Of T)(items, currentPageIndex, 10, If(TypeOf items Is PagedList(Of T), DirectCast(items, PagedList(Of T)).TotalItemCount, items.Count), sortExpression)

        ' The column count becomes the pager cell's colspan, so that cell spans the whole table.
        RenderPagerRow(Of T)(helper, writer, pagedItems, columns.Count())

        writer.RenderEndTag() ' </table>

        Return writer.InnerWriter.ToString()
    End Function

    ''' <summary>
    ''' Each header cell is a link to the current action with sort set to that column name. The
    ''' route value named action is passed as the action argument of ActionLink.
    ''' </summary>
    Private Sub RenderHeader(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal writer As System.Web.UI.HtmlTextWriter, ByVal columns() As String)
        writer.RenderBeginTag(HtmlTextWriterTag.Tr)

        For Each column As String In columns
            writer.RenderBeginTag(HtmlTextWriterTag.Th)
            Dim controllerName = CType(helper.ViewContext.RouteData.Values("action"), String)
            Dim link As MvcHtmlString = helper.ActionLink(column, controllerName, New With {.sort = column})
            writer.Write(link)
            writer.RenderEndTag()
        Next

        writer.RenderEndTag()
    End Sub

    Private Sub RenderRow(Of T)(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal writer As System.Web.UI.HtmlTextWriter, ByVal columns() As String, ByVal item As T)
        writer.RenderBeginTag(HtmlTextWriterTag.Tr)

        For Each column As String In columns
            ' Rows always use the Data cell type; Button is not chosen anywhere in this module.
            RenderCell(Of T)(helper, writer, column, item, CellType.Data)
        Next

        writer.RenderEndTag()
    End Sub

    Private Sub RenderCell(Of T)(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal writer As System.Web.UI.HtmlTextWriter, ByVal columnName As String, ByVal item As T, ByVal cell As CellType)
        writer.RenderBeginTag(HtmlTextWriterTag.Td)

        If cell = CellType.Data Then

            ' GetProperty returns Nothing for a column that is not a public property of T, and the
            ' GetValue call then throws NullReferenceException.
            Dim cellValue As Object = GetType(T).GetProperty(columnName).GetValue(item, Nothing)

            ' Null values become an empty cell instead of failing on ToString.
            If IsNothing(cellValue) Then
                cellValue = String.Empty
            End If

            ' The ID column is written as an Action link whose href calls setID with the value and
            ' whose class is the full type name of T. All other values go through helper.Encode.
            If (columnName = "ID") Then
                writer.Write(String.Format("<a class=" & GetType(T).FullName & " href=""javascript:setID({0})"" id={0}>Action</a>", cellValue.ToString))
            Else
                writer.Write(helper.Encode(cellValue.ToString()))
            End If

        ElseIf cell = CellType.Button Then
            Dim cellValue As Object = GetType(T).GetProperty(columnName).GetValue(item, Nothing)
            ' Button cells render the same Action link for whatever column they are given.
            writer.Write(String.Format("<a class=" & GetType(T).FullName & " href=""javascript:setID({0})"" id={0}>Action</a>", cellValue.ToString))

        End If


        writer.RenderEndTag()
    End Sub

    Private Sub RenderPagerRow(Of T)(ByVal helper As System.Web.Mvc.HtmlHelper, ByVal writer As System.Web.UI.HtmlTextWriter, ByVal items As PagedList(Of T), ByVal columnCount As Integer)
        writer.RenderBeginTag(HtmlTextWriterTag.Tr)
        ' AddAttribute must come before RenderBeginTag, which consumes the pending attributes, so
        ' the colspan lands on the td.
        writer.AddAttribute(HtmlTextWriterAttribute.Colspan, columnCount.ToString())
        writer.RenderBeginTag(HtmlTextWriterTag.Td)
        Dim controllerName = CType(helper.ViewContext.RouteData.Values("action"), String)
        For pageIndex As Integer = 0 To items.TotalPageCount - 1
            ' Page numbers shown are one-based while the page route value stays zero-based. With 3
            ' pages on index 1, the output is link 1, bold 2, then link 3.
            If pageIndex = items.PageIndex Then
                writer.Write(String.Format("<strong>{0}</strong>&nbsp;", pageIndex + 1))
            Else
                Dim pageLinkText As String = String.Format("{0}", pageIndex + 1)
                ' Each link keeps the current sort, so moving to another page does not reset the
                ' order.
                Dim link As MvcHtmlString = helper.ActionLink(pageLinkText, controllerName, New With {.page = pageIndex, .sort = items.SortExpression})
                writer.Write(link)
            End If
        Next

        writer.RenderEndTag()
        writer.RenderEndTag()
    End Sub

End Module
