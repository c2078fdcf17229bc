' Declares the private control fields of a partial class derived from SectionReport: labels, text
' boxes, lines and outlined shapes. No field is initialized here, so each one is Nothing until
' something assigns it, and reading a member through it before then throws a
' NullReferenceException.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class ContractingDataFormReport

    Inherits SectionReport

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events through a Handles
    ''' clause. Renaming or removing a field therefore also means changing any such clause.
    ''' Assigning a different control to a field moves those handlers to the new instance.
    ''' </summary>
    Private WithEvents Label99 As Label
    Private WithEvents Label100 As Label
    Private WithEvents Label101 As Label
    Private WithEvents Label102 As Label
    Private WithEvents Label103 As Label
    Private WithEvents Label108 As Label
    Private WithEvents Label109 As Label
    ''' <summary>
    ''' TextBox, like Label, Line and Shape here, resolves through the SectionReportModel import, so
    ''' importing another namespace with types of the same names would make these declarations
    ''' ambiguous.
    ''' </summary>
    Private WithEvents Text111 As TextBox
    Private WithEvents Text112 As TextBox
    Private WithEvents Text113 As TextBox
    ''' <summary>
    ''' txtFamilyAddress and txtProvider are the only fields named without a trailing number, but
    ''' they are declared exactly like the numbered text boxes.
    ''' </summary>
    Private WithEvents txtFamilyAddress As TextBox
    Private WithEvents txtProvider As TextBox
    Private WithEvents Label238 As Label
    Private WithEvents Label241 As Label
    Private WithEvents Label243 As Label
    Private WithEvents Label245 As Label
    Private WithEvents Label248 As Label
    Private WithEvents Text249 As TextBox
    Private WithEvents Text250 As TextBox
    Private WithEvents Text280 As TextBox
    ''' <summary>
    ''' Line fields are also WithEvents, so any handler attached to them follows the same renaming
    ''' and reassignment rule as the labels.
    ''' </summary>
    Private WithEvents Line281 As Line
    Private WithEvents Line282 As Line
    Private WithEvents Line283 As Line
    ''' <summary>
    ''' Boxes are declared as Shape, the section-report control that draws outlined areas, rather
    ''' than as a separate box type.
    ''' </summary>
    Private WithEvents Box284 As Shape
    Private WithEvents Box285 As Shape
    Private WithEvents Label288 As Label
    Private WithEvents Label292 As Label
    Private WithEvents Label295 As Label
    Private WithEvents Label300 As Label
    Private WithEvents Label303 As Label
    Private WithEvents Label305 As Label
    Private WithEvents Label307 As Label
    Private WithEvents Label310 As Label
    Private WithEvents Label311 As Label
    Private WithEvents Label313 As Label
    Private WithEvents Label315 As Label
    Private WithEvents Label317 As Label
    ''' <summary>
    ''' The numbers in field names do not follow declaration order (Label257 comes after Label317),
    ''' so search for a field by name.
    ''' </summary>
    Private WithEvents Label257 As Label
    Private WithEvents Text279 As TextBox
    Private WithEvents Label319 As Label
    Private WithEvents Label110 As Label
    Private WithEvents Box439 As Shape
    Private WithEvents Label71 As Label
    Private WithEvents Text79 As TextBox
    Private WithEvents Line446 As Line
    Private WithEvents Text454 As TextBox
    Private WithEvents Box369 As Shape
    Private WithEvents Box373 As Shape
    Private WithEvents Box389 As Shape
    Private WithEvents Box386 As Shape
    Private WithEvents Box445 As Shape
    Private WithEvents Box412 As Shape
    Private WithEvents Box413 As Shape
    Private WithEvents Box414 As Shape
    Private WithEvents Box415 As Shape
    Private WithEvents Box416 As Shape
    Private WithEvents Box417 As Shape
    Private WithEvents Box420 As Shape
    Private WithEvents Box421 As Shape
    Private WithEvents Label129 As Label
    Private WithEvents Label130 As Label
    Private WithEvents Label131 As Label
    Private WithEvents Label132 As Label
    Private WithEvents Label133 As Label
    Private WithEvents Label134 As Label
    Private WithEvents Label135 As Label
    Private WithEvents Label137 As Label
    Private WithEvents Text138 As TextBox
    Private WithEvents Text139 As TextBox
    Private WithEvents Text140 As TextBox
    Private WithEvents Text141 As TextBox
    Private WithEvents Text143 As TextBox
    Private WithEvents Box150 As Shape
    Private WithEvents Label152 As Label
    Private WithEvents Label322 As Label
    ''' <summary>
    ''' Private fields are visible to every part of this partial class but not to subclasses or
    ''' outside code, which must go through the report's own members.
    ''' </summary>
    Private WithEvents Label324 As Label
End Class
