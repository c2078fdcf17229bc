Imports System.Text.RegularExpressions
Imports System.Web
Imports System.Web.Mvc
Imports System.Web.Routing
Imports CAREData.ModelValidation

Public Module ControllerValidationHelpers
    ''' <summary>
    ''' Carries one validation error to the browser. Message may hold numbered placeholders such as
    ''' {0}. Each EmbeddedFormat supplies the content for the placeholder whose index equals its
    ''' FormatKey.
    ''' </summary>
    Public Class ClientSideValidationError
#Region "properties"
        Private _Field As String
        Public Property Field As String
            Get
                Return _Field
            End Get
            Set(value As String)
                _Field = value
            End Set
        End Property

        ''' <summary>
        ''' The scope is stored as text, but TransformValidationErrors converts it with CInt and
        ''' looks it up in ValidationScope. It must therefore be the numeric value of a defined
        ''' member.
        ''' </summary>
        Private _Scope As String
        Public Property Scope As String
            Get
                Return _Scope
            End Get
            Set(value As String)
                _Scope = value
            End Set
        End Property

        Private _Message As MvcHtmlString
        Public Property Message As MvcHtmlString
            Get
                Return _Message
            End Get
            Set(value As MvcHtmlString)
                _Message = value
            End Set
        End Property

        Private _HasEmbeddedFormats As Boolean
        Public Property HasEmbeddedFormats As Boolean
            Get
                Return _HasEmbeddedFormats
            End Get
            Set(value As Boolean)
                _HasEmbeddedFormats = value
            End Set
        End Property

        Private _EmbeddedFormats As List(Of EmbeddedFormat)
        Public Property EmbeddedFormats As List(Of EmbeddedFormat)
            Get
                Return _EmbeddedFormats
            End Get
            Set(value As List(Of EmbeddedFormat))
                _EmbeddedFormats = value
            End Set
        End Property
#End Region

        ''' <summary>
        ''' Create an instance of ClientSideValidationError
        ''' </summary>
        Sub New()
            ' Field, Scope and Message stay Nothing here. TransformValidationErrors calls
            ' Message.ToString, so Message must be set before rendering.
            HasEmbeddedFormats = False
            EmbeddedFormats = New List(Of EmbeddedFormat)
        End Sub

        ''' <summary>
        ''' Create an instance of ClientSideValidationError
        ''' </summary>
        ''' <param name="_field">Name of the field this message is associated with</param>
        ''' <param name="_errorMessage">Embedded Link Validation Error Message</param>
        Sub New(_field As String, _scope As String, _errorMessage As MvcHtmlString)
            Field = _field
            Message = _errorMessage
            Scope = _scope
            HasEmbeddedFormats = False
            EmbeddedFormats = New List(Of EmbeddedFormat)
        End Sub

        ''' <summary>
        ''' Add Embedded Format Definition
        ''' </summary>
        ''' <param name="Key">Key assined to the embedded link being defined</param>
        ''' <param name="type">type of embedded format</param>
        ''' <param name="data">format data (link coordinates)</param>
        Public Function AddEmbeddedFormat(Key As String, type As String, data As String) As EmbeddedFormat
            Dim result As New EmbeddedFormat(Key, type, data)
            EmbeddedFormats.Add(result)
            ' HasEmbeddedFormats stays in step with the list only when formats are added through
            ' this method. Assigning EmbeddedFormats directly does not update it.
            HasEmbeddedFormats = True
            Return result
        End Function

        ''' <summary>
        ''' Defines embedded links and formatting for client side rendering
        ''' </summary>
        Public Class EmbeddedFormat
#Region "properties"
            Private _FormatKey As String
            Public Property FormatKey As String
                Get
                    Return _FormatKey
                End Get
                Set(value As String)
                    _FormatKey = value
                End Set
            End Property
            Private _FormatType As String
            Public Property FormatType As String
                Get
                    Return _FormatType
                End Get
                Set(value As String)
                    _FormatType = value
                End Set
            End Property
            ''' <summary>
            ''' TransformValidationErrors splits FormatData on ':' as "type:id:label" and needs at
            ''' least three parts.
            ''' </summary>
            Private _FormatData As String
            Public Property FormatData As String
                Get
                    Return _FormatData
                End Get
                Set(value As String)
                    _FormatData = value
                End Set
            End Property
#End Region

            ''' <summary>
            '''    Defines embedded links and formatting for client side rendering
            ''' </summary>
            ''' <param name="key">Key to be used for string delimination (used for spliting the error messages)</param>
            ''' <param name="type">embedded format type</param>
            ''' <param name="data">embedded format information</param>
            Public Sub New(key As String, type As String, data As String)
                FormatKey = key
                FormatType = type
                FormatData = data
            End Sub
        End Class
    End Class

    ''' <summary>
    ''' marshalls th list of validation errors into a format consumable by the client-side logic
    ''' </summary>
    ''' <param name="ValidationErrors">List(Of ValidationBase)</param>
    ''' <returns>List(Of ClientSideValidationError)</returns>
    Function EncodeValidationErrors(ValidationErrors As List(Of ValidationBase)) As List(Of ClientSideValidationError)
        'Results object
        Dim Result As New List(Of ClientSideValidationError)

        'list of embedded formats
        Dim formats As New ArrayList
        ' Each name here goes unescaped into the patterns below as "(name)[data]", so it must
        ' contain no regex metacharacters.
        formats.Add("link")

        ' A Nothing list throws in For Each, and an empty list returns an empty result. Every
        ' error yields exactly one entry, whether or not it has links.
        For Each VE As ValidationBase In ValidationErrors
            'create instance of error
            Dim tempError As New ClientSideValidationError(VE.Field, VE.Scope, MvcHtmlString.Create(VE.Message))
            For Each format As Object In formats

                ' Matches are found in the original message. The replacements below go into
                ' tempError.Message, which already holds the earlier placeholders.
                Dim formatError As String = VE.Message
                ' Bracket data cannot contain ']', so each match ends at the first closing
                ' bracket.
                Dim LinkRegex As New Regex("\(" & format & "\)\[[^\]]*\]")

                Dim LinkMatch As Match = LinkRegex.Match(formatError)

                'to find the key (Label text)
                Dim englishRegex As New Regex("\(" & format & "\)")
                Dim key As String
                'to find the data
                Dim dataRegex As New Regex("\[.*\]")
                Dim data As String

                ' Placeholder numbers restart at 0 for each format. The Byte conversion throws
                ' OverflowException after the 256th token of one format in a message.
                Dim iv As Byte = 0
                Do While LinkMatch.Success
                    Dim regexResult As String = LinkMatch.Value
                    ' This yields the format name, for example "link", which becomes FormatType.
                    ' The placeholder index becomes FormatKey.
                    key = englishRegex.Match(regexResult).ToString.Replace("(", "").Replace(")", "")
                    ' Example: "See (link)[child:42:Record] now" becomes "See {0} now", with key
                    ' "0", type "link" and data "child:42:Record". Any '[' inside the data is also
                    ' removed.
                    data = dataRegex.Match(regexResult).ToString.Replace("[", "").Replace("]", "")

                    ' String.Replace swaps every occurrence, so identical tokens all become the
                    ' same placeholder. Later matches of that text find nothing left to replace.
                    formatError = tempError.Message.ToString.Replace(regexResult, "{" & iv & "}")
                    tempError.Message = MvcHtmlString.Create(formatError)

                    ' iv is converted to text implicitly, so FormatKey is "0", "1" and so on.
                    tempError.AddEmbeddedFormat(iv, key, data)

                    ' Next match
                    LinkMatch = LinkMatch.NextMatch()
                    iv = iv + 1
                Loop

            Next

            Result.Add(tempError)
        Next

        Return Result


    End Function

    ''' <summary>
    ''' marshalls th list of validation errors into a format consumable by the client-side logic
    ''' </summary>
    ''' <param name="ValidationErrors">List(Of ValidationBase)</param>
    ''' <returns>List(Of ClientSideValidationError)</returns>
    Function OldCode(ValidationErrors As List(Of ValidationBase)) As List(Of ClientSideValidationError)

        Dim Result As New List(Of ClientSideValidationError)

        'regex to match [link:%%%%%%%%%]
        Dim LinkRegex As New Regex("\[link:.+\]")
        Dim LinkMatch As Match

        Dim details As Array

        Dim urlHelper As New UrlHelper(New System.Web.Routing.RequestContext(New HttpContextWrapper(HttpContext.Current), New System.Web.Routing.RouteData()), RouteTable.Routes)

        For Each VE As ValidationBase In ValidationErrors
            LinkMatch = LinkRegex.Match(VE.Message)
            If LinkMatch.Length > 0 Then
                'see if we have a valid type
                details = LinkMatch.ToString.Replace("[", "").Replace("]", "").Split(":")

                ' [link: preferredname: %%%%%%%%%  : Primary Name]
                If details(1) = "child" Then
                    Dim Link As New TagBuilder("a")
                    Link.Attributes("href") = urlHelper.Action("Show", "Child", New With {.id = details(2)})
                    Link.SetInnerText(details(3))

                    Dim Result4 As String = Link.ToString(TagRenderMode.Normal)
                ElseIf details(1) = "family" Then
                    Dim Link As New TagBuilder("a")
                    Link.Attributes("href") = urlHelper.Action("Show", "Family", New With {.id = details(2)})
                    Link.SetInnerText(details(3))

                    Dim Result3 As String = Link.ToString(TagRenderMode.Normal)
                End If

            End If

        Next

        Return Result
    End Function

End Module
