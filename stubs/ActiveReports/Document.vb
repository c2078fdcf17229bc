' Stand-in for GrapeCity ActiveReports, written from the project's callers: the document a run
' lays out (its pages are read by the exports), page settings and the printer settings.
Imports System.Drawing.Printing

Namespace GrapeCity.ActiveReports.Document.Section

    Public Enum PageOrientation
        [Default] = 0
        Portrait = 1
        Landscape = 2
    End Enum

    Public Enum WrapMode
        NoWrap = 0
        WordWrap = 1
    End Enum

    Public Class Margins
        Public Property Top As Single = 1
        Public Property Bottom As Single = 1
        Public Property Left As Single = 1
        Public Property Right As Single = 1
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Printing

    Public Class Printer
        Private _settings As PrinterSettings
        Public Property PrinterName As String
        Public Property Landscape As Boolean
        Public Property PaperKind As PaperKind

        Public ReadOnly Property PrinterSettings As PrinterSettings
            Get
                If _settings Is Nothing Then _settings = New PrinterSettings()
                Return _settings
            End Get
        End Property
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Document

    Public Class SectionDocument
        Implements IDisposable

        Public ReadOnly Property Printer As New GrapeCity.ActiveReports.Printing.Printer()
        Public Property CacheToDisk As Boolean
        Public Property CacheToDiskLocation As String

        ' The laid-out pages, in inches from each page's top left corner.
        Friend ReadOnly Pages As New List(Of DocPage)()

        Public Sub Dispose() Implements IDisposable.Dispose
            Pages.Clear()
        End Sub
    End Class

    Friend Class DocPage
        Public Width As Single
        Public Height As Single
        Public ReadOnly Items As New List(Of PageItem)()
    End Class

    Friend Enum ItemKind
        Text
        Line
        Rect
    End Enum

    ' One thing on a page: a line of text at (X, Y) (Y is its top), or a stroke from (X, Y) to
    ' (X2, Y2), or a rectangle X, Y, W, H.
    Friend Class PageItem
        Public Kind As ItemKind
        Public X, Y, W, H, X2, Y2 As Single
        Public Text As String
        Public FontSize As Single = 10
        Public Align As Integer   ' 0 left, 1 center, 2 right
        Public Weight As Single = 1
        Public Deferred As String ' a ReportInfo format that needs the page count
        Public GroupKey As Integer = -1

        Public Function Moved(dx As Single, dy As Single) As PageItem
            Dim c = DirectCast(MemberwiseClone(), PageItem)
            c.X += dx : c.X2 += dx : c.Y += dy : c.Y2 += dy
            Return c
        End Function
    End Class

End Namespace

Namespace GrapeCity.ActiveReports.Controls

    ' Shapes are drawn with square corners, so the radius is not kept.
    Public Structure CornersRadius
        Public Sub New(all As Single)
        End Sub

        Public Sub New(all As Single?, topLeft As Single?, topRight As Single?, bottomLeft As Single?, bottomRight As Single?)
        End Sub

        Public Shared Widening Operator CType(value As Single) As CornersRadius
            Return New CornersRadius(value)
        End Operator
    End Structure

End Namespace
