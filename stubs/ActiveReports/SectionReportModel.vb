' Stand-in for GrapeCity ActiveReports, written from the project's callers: the controls,
' sections, parameters and enums of a section report, with only the members the project uses.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Globalization

Namespace GrapeCity.ActiveReports.SectionReportModel

    Public Enum NewPage
        None = 0
        Before = 1
        After = 2
        BeforeAfter = 3
    End Enum

    Public Enum NewColumn
        None = 0
        Before = 1
        After = 2
    End Enum

    ' CD9400Report.3 writes CType(3, SummaryType) for a running count within a group.
    Public Enum SummaryType
        None = 0
        GrandTotal = 1
        PageTotal = 2
        SubTotal = 3
        PageCount = 4
    End Enum

    Public Enum SummaryRunning
        None = 0
        Group = 1
        All = 2
    End Enum

    Public Enum SummaryFunc
        Sum = 0
        Count = 1
        Min = 2
        Max = 3
        DCount = 4
    End Enum

    Public Enum GroupKeepTogether
        None = 0
        FirstDetail = 1
        All = 2
    End Enum

    Public Enum RepeatStyle
        None = 0
        OnPage = 1
        OnColumn = 2
        All = 3
        OnPageIncludeNoDetail = 4
    End Enum

    Public Enum SizeModes
        Clip = 0
        Stretch = 1
        Zoom = 2
    End Enum

    Public Enum LineStyle
        Solid = 0
        Dash = 1
        Dot = 2
        DashDotDot = 3
        Transparent = 4
    End Enum

    Public Enum ColumnDirection
        DownAcross = 0
        AcrossDown = 1
    End Enum

    Public Enum BarCodeStyle
        None = 0
        DataMatrix = 1
    End Enum

    Public Enum PictureAlignment
        TopLeft = 0
        Center = 1
    End Enum

    Public Enum ShapeType
        Rectangle = 0
        RoundRect = 1
        Ellipse = 2
    End Enum

    Public Class Border
        Public Property TopStyle As BorderLineStyle
        Public Property BottomStyle As BorderLineStyle
        Public Property LeftStyle As BorderLineStyle
        Public Property RightStyle As BorderLineStyle
        Public Property TopColor As Color
        Public Property BottomColor As Color
        Public Property LeftColor As Color
        Public Property RightColor As Color
    End Class

    Public MustInherit Class ARControl
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Tag As Object
        Public Property Left As Single
        Public Property Top As Single
        Public Property Width As Single
        Public Property Height As Single
        Public Property Visible As Boolean = True
        Public Property DataField As String
        Public ReadOnly Property Border As New Border()

        Public Property Location As PointF
            Get
                Return New PointF(Left, Top)
            End Get
            Set(value As PointF)
                Left = value.X
                Top = value.Y
            End Set
        End Property

        Public Property Size As SizeF
            Get
                Return New SizeF(Width, Height)
            End Get
            Set(value As SizeF)
                Width = value.Width
                Height = value.Height
            End Set
        End Property

        ' The report's run binds DataField values here before the section's Format event.
        Friend Overridable Sub Bind(value As Object)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class TextBox
        Inherits ARControl

        Private _value As Object

        Public Property BackColor As Color
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property CurrencyCulture As CultureInfo
        Public Property DistinctField As String
        Public Property Font As Font
        Public Property HyperLink As String
        Public Property LineSpacing As Single
        Public Property MultiLine As Boolean
        Public Property OutputFormat As String
        Public Property Style As String
        Public Property SummaryFunc As SummaryFunc
        Public Property SummaryGroup As String
        Public Property SummaryRunning As SummaryRunning
        Public Property SummaryType As SummaryType
        Public Property WrapMode As GrapeCity.ActiveReports.Document.Section.WrapMode

        ' A designer Text that starts with "=" is an expression, kept for each run.
        Friend Expression As String
        ' A designer Text "=Sum(expression)": what the box's summary adds up, as "=expression".
        Friend Aggregate As String

        ' Value is the bound or assigned value; Text is what shows: the Value in its OutputFormat, until
        ' Text itself is set (a designer's text shows until a value comes).
        Private _text As String
        Private _textSet As Boolean

        Public Property Value As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                _value = value
                _textSet = False
            End Set
        End Property

        Public Property Text As String
            Get
                Return If(_textSet, _text, ReportText.Format(_value, OutputFormat, CurrencyCulture))
            End Get
            Set(value As String)
                If value IsNot Nothing AndAlso value.StartsWith("=") Then
                    If String.IsNullOrEmpty(DataField) Then Expression = value
                    Dim sum = System.Text.RegularExpressions.Regex.Match(value, "^=\s*Sum\((.*)\)$", System.Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If sum.Success Then Aggregate = "=" & sum.Groups(1).Value
                End If
                _text = value
                _textSet = True
            End Set
        End Property

        Friend Overrides Sub Bind(value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class Label
        Inherits ARControl

        Public Property Angle As Integer
        Public Property HyperLink As String
        Public Property LineSpacing As Single
        Public Property MultiLine As Boolean
        Public Property Style As String
        Public Property Text As String

        Public Property Value As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = ReportText.Format(value, Nothing, Nothing)
            End Set
        End Property

        Friend Overrides Sub Bind(value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class CheckBox
        Inherits ARControl

        Public Property CheckAlignment As ContentAlignment
        Public Property Checked As Boolean
        Public Property Style As String
        Public Property Text As String

        Friend Overrides Sub Bind(value As Object)
            Checked = ReportText.IsTrue(value)
        End Sub
    End Class

    Public Class ReportInfo
        Inherits ARControl

        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property FormatString As String
        Public Property Style As String
        Public Property SummaryGroup As String
        Public Property SummaryRunning As SummaryRunning

        Private _text As String
        Public ReadOnly Property Text As String
            Get
                Return _text
            End Get
        End Property

        Friend Overrides Sub Bind(value As Object)
            _text = CStr(value)
        End Sub
    End Class

    Public Class RichTextBox
        Inherits ARControl

        Public Property AutoReplaceFields As Boolean
        Public Property CanGrow As Boolean = True
        Public Property Font As Font
        Public Property SelectionFont As Font
        Public Property SelectionLength As Integer
        Public Property SelectionStart As Integer

        Private _text As String
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
            End Set
        End Property

        ' The RTF is kept as its plain text: control words and groups of the header are dropped.
        Public Property RTF As String
            Get
                ' Reading RTF back gives the plain text that ReportText.PlainFromRtf left, with no
                ' control words. ActiveReports' RichTextBox returns the RTF markup itself.
                Return _text
            End Get
            Set(value As String)
                _text = ReportText.PlainFromRtf(value)
            End Set
        End Property

        Friend Overrides Sub Bind(value As Object)
            _text = ReportText.Format(value, Nothing, Nothing)
        End Sub
    End Class

    Public Class Barcode
        Inherits ARControl

        Public Property CheckSumEnabled As Boolean
        Public Property Code128Options As String
        Public Property Code49Options As String
        Public Property DataMatrixOptions As String
        Public Property GS1CompositeOptions As String
        Public Property MaxiCodeOptions As String
        Public Property MicroPDF417Options As String
        Public Property MicroQRCodeOptions As String
        Public Property PDF417Options As String
        Public Property QRCodeOptions As String
        Public Property RssExpandedStackedOptions As String
        Public Property Font As Font
        Public Property QuietZoneBottom As Single
        Public Property QuietZoneLeft As Single
        Public Property QuietZoneRight As Single
        Public Property QuietZoneTop As Single
        Public Property Style As BarCodeStyle
        Public Property Text As String

        Friend Overrides Sub Bind(value As Object)
            Text = ReportText.Format(value, Nothing, Nothing)
        End Sub
    End Class

    Public Class Line
        Inherits ARControl

        Public Property AnchorBottom As Boolean
        Public Property LineColor As Color
        Public Property LineStyle As LineStyle
        Public Property LineWeight As Single = 1
        Public Property X1 As Single
        Public Property X2 As Single
        Public Property Y1 As Single
        Public Property Y2 As Single
    End Class

    Public Class Shape
        Inherits ARControl

        Public Property BackColor As Color
        Public Property LineColor As Color
        Public Property LineStyle As LineStyle
        Public Property LineWeight As Single = 1
        Public Property RoundingRadius As GrapeCity.ActiveReports.Controls.CornersRadius
        Public Property Style As ShapeType
    End Class

    ''' <summary>
    ''' Picture keeps ARControl's empty Bind, so a DataField on it leaves Image, ImageBytes and
    ''' ImageData as they were. In ActiveReports, a Picture bound to a field shows the image held in
    ''' that field.
    ''' </summary>
    Public Class Picture
        Inherits ARControl

        Public Property HyperLink As String
        Public Property Image As Image
        Public Property ImageBytes As Byte()
        Public Property ImageData As System.IO.Stream
        Public Property LineColor As Color
        Public Property LineWeight As Single
        Public Property PictureAlignment As PictureAlignment
        Public Property SizeMode As SizeModes
    End Class

    Public Class SubReport
        Inherits ARControl

        Public Property CloseBorder As Boolean
        Public Property Report As SectionReport
        Public Property ReportName As String
    End Class

    Public Class PageBreak
        Inherits ARControl
    End Class

    Public Class ControlCollection
        Inherits CollectionBase

        Public Sub AddRange(controls As ARControl())
            For Each c In controls
                List.Add(c)
            Next
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As ARControl
            Get
                Return CType(List(index), ARControl)
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As ARControl
            Get
                For Each c As ARControl In List
                    If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) Then Return c
                Next
                Return Nothing
            End Get
        End Property
    End Class

    Public MustInherit Class Section
        Public ReadOnly Property Controls As New ControlCollection()
        Public Property BackColor As Color
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property KeepTogether As Boolean
        Public Property Name As String
        Public Property Tag As Object
        Public Property Visible As Boolean = True

        ' Whether the layout gives the height: a section without one holds its controls; one with a height that cannot
        ' grow leaves out the controls below it (ReportRunner.Render).
        Friend HeightSet As Boolean
        Private _height As Single
        Public Property Height As Single
            Get
                Return _height
            End Get
            Set(value As Single)
                _height = value
                HeightSet = True
            End Set
        End Property

        Public Event Format As EventHandler
        Public Event BeforePrint As EventHandler

        Friend Sub OnFormat()
            RaiseEvent Format(Me, EventArgs.Empty)
        End Sub

        Friend Sub OnBeforePrint()
            RaiseEvent BeforePrint(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Detail
        Inherits Section
        Public Property ColumnCount As Integer = 1
        Public Property ColumnDirection As ColumnDirection
        Public Property ColumnSpacing As Single
        Public Property NewPage As NewPage
        Public Property RepeatToFill As Boolean
    End Class

    Public Class GroupHeader
        Inherits Section
        Public Property ColumnGroupKeepTogether As Boolean
        Public Property DataField As String
        Public Property GroupKeepTogether As GroupKeepTogether
        Public Property NewColumn As NewColumn
        Public Property NewPage As NewPage
        Public Property RepeatStyle As RepeatStyle

        Friend Repeating As Boolean
        Public ReadOnly Property IsRepeating As Boolean
            Get
                Return Repeating
            End Get
        End Property
    End Class

    Public Class GroupFooter
        Inherits Section
        Public Property ColumnLayout As Boolean
        Public Property NewPage As NewPage
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class PageHeader
        Inherits Section
    End Class

    Public Class PageFooter
        Inherits Section
    End Class

    Public Class ReportHeader
        Inherits Section
    End Class

    Public Class ReportFooter
        Inherits Section
        Public Property NewPage As NewPage
        Public Property PrintAtBottom As Boolean
    End Class

    Public Class Parameter
        Public Enum DataType
            [String] = 0
            [Integer] = 1
            Int32 = 2
            BigInt = 3
            [Boolean] = 2
        End Enum

        Private _value As Object
        Public Property Key As String
        Public Property [Type] As DataType
        ' The report controllers hand each value over as text, with the SqlDbType as its Type (Bit = 2):
        ' a Boolean's text is read back as a Boolean, the type that the reports take it as.
        Public Property Value As Object
            Get
                Dim flag As Boolean
                If Type = DataType.Boolean AndAlso TypeOf _value Is String AndAlso Boolean.TryParse(CStr(_value), flag) Then Return flag
                Return _value
            End Get
            Set(value As Object)
                _value = value
            End Set
        End Property
        Public Property PromptUser As Boolean
    End Class

    ' Enumerates as Parameter: the reports pass an enumerated parameter's Key to SqlParameter's constructor.
    Public Class Parameters
        Inherits System.Collections.ObjectModel.Collection(Of Parameter)

        Default Public Overloads ReadOnly Property Item(key As String) As Parameter
            Get
                Return Me.FirstOrDefault(Function(p) String.Equals(p.Key, key, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

End Namespace
