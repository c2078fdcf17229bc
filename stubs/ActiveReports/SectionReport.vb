' Stand-in for GrapeCity ActiveReports, written from the project's callers: the section report the
' project's reports inherit, its page settings and section list. Run lays the report out over its
' data (see ReportRunner); the exports write the resulting document.
Imports System.ComponentModel
Imports System.Globalization
Imports GrapeCity.ActiveReports.Data
Imports GrapeCity.ActiveReports.Document
Imports GrapeCity.ActiveReports.SectionReportModel

Namespace GrapeCity.ActiveReports

    ' The designers write CType(1, BorderLineStyle) for a solid border.
    Public Enum BorderLineStyle
        None = 0
        Solid = 1
        Dash = 2
        ThickSolid = 3
        ExtraThickSolid = 4
        Groove = 5
    End Enum

    Public Class PageSettings
        Public ReadOnly Property Margins As New GrapeCity.ActiveReports.Document.Section.Margins()
        Public Property DefaultPaperSize As Boolean
        Public Property Gutter As Single
        Public Property MirrorMargins As Boolean
        Public Property Orientation As GrapeCity.ActiveReports.Document.Section.PageOrientation
        Public Property PaperHeight As Single = 11
        Public Property PaperWidth As Single = 8.5
        Public Property PaperKind As System.Drawing.Printing.PaperKind
        Public Property PaperName As String
    End Class

    Public Class SectionCollection
        Inherits CollectionBase

        Public Sub Add(section As Section)
            List.Add(section)
        End Sub

        Default Public ReadOnly Property Item(name As String) As Section
            Get
                For Each s As Section In List
                    If String.Equals(s.Name, name, StringComparison.OrdinalIgnoreCase) Then Return s
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public Class SectionReport
        Inherits Component
        Implements ISupportInitialize

        Public Class FetchEventArgs
            Inherits EventArgs
            ' With a data source, True ends the rows; unbound, the first record comes with it False and
            ' each further one while FetchData sets it False.
            Public Property EOF As Boolean
        End Class

        Public Event ReportStart As EventHandler
        Public Event DataInitialize As EventHandler
        Public Event FetchData(sender As Object, eArgs As FetchEventArgs)
        Public Event NoData As EventHandler
        Public Event PageStart As EventHandler
        Public Event ReportEnd As EventHandler

        Public Property DataSource As Object
        Public Property DataMember As String
        Public Property Culture As CultureInfo
        Public Property MasterReport As Boolean
        Public Property PrintWidth As Single
        Public Property Script As String
        Public Property ScriptLanguage As String
        Public Property ShowParameterUI As Boolean

        Public ReadOnly Property Document As New SectionDocument()
        Public ReadOnly Property Fields As New FieldCollection()
        Public ReadOnly Property PageSettings As New PageSettings()
        Public ReadOnly Property Parameters As New Parameters()
        Public ReadOnly Property Sections As New SectionCollection()
        Public ReadOnly Property StyleSheet As New DDCssLib.StyleSheet()

        Friend _parent As SectionReport
        Public ReadOnly Property ParentReport As SectionReport
            Get
                Return _parent
            End Get
        End Property

        Friend _pageNumber As Integer
        Public ReadOnly Property PageNumber As Integer
            Get
                Return _pageNumber
            End Get
        End Property

        Friend Cancelled As Boolean

        Public Sub Cancel()
            Cancelled = True
        End Sub

        Public Sub Run()
            Run(True)
        End Sub

        Public Sub Run(syncDocument As Boolean)
            Dim r As New ReportRunner(Me, False)
            r.Run()
        End Sub

        Friend Sub OnReportStart()
            RaiseEvent ReportStart(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnDataInitialize()
            RaiseEvent DataInitialize(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnFetchData(e As FetchEventArgs)
            RaiseEvent FetchData(Me, e)
        End Sub

        Friend Sub OnNoData()
            RaiseEvent NoData(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnPageStart()
            RaiseEvent PageStart(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnReportEnd()
            RaiseEvent ReportEnd(Me, EventArgs.Empty)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
