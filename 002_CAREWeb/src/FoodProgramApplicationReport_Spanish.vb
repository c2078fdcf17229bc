' Declares the sections and controls of an ActiveReports section report as private fields of a
' partial class: group header and footer pairs, labels, text boxes, shapes and lines. Each is
' declared WithEvents, so handlers in this class can attach to a control or section through
' Handles clauses. The fields are only references and stay Nothing until objects are assigned to
' them, so no handler fires before then.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FoodProgramApplicationReport_Spanish
    Inherits SectionReport

    ''' <summary>
    ''' Assigning a new object to a WithEvents field detaches its Handles-bound handlers from the
    ''' old object and attaches them to the new one.
    ''' </summary>
    Private WithEvents PrimaryLastNameHeader As GroupHeader
    Private WithEvents PrimaryLastNameFooter As GroupFooter
    Private WithEvents FamilyIDHeader As GroupHeader
    Private WithEvents FamilyIDFooter As GroupFooter
    Private WithEvents GroupHeader1 As GroupHeader
    Private WithEvents gfPageThree As GroupFooter
    ''' <summary>
    ''' Label fields show fixed text, while TextBox fields can take values set in code or bound
    ''' through their DataField, so changes to data mostly affect the txt fields.
    ''' </summary>
    Private WithEvents Label465 As Label
    Private WithEvents Label464 As Label
    ''' <summary>
    ''' Shape and Line fields only draw boxes and rules on the page and carry no data.
    ''' </summary>
    Private WithEvents Box463 As Shape
    Private WithEvents Label466 As Label
    Private WithEvents txtAddress As TextBox
    Private WithEvents Text384 As TextBox
    Private WithEvents Label385 As Label
    Private WithEvents Line386 As Line
    Private WithEvents Label387 As Label
    Private WithEvents Label388 As Label
    Private WithEvents Label402 As Label
    Private WithEvents Line403 As Line
    Private WithEvents Label13 As Label
    Private WithEvents Label1 As Label
    Private WithEvents Label2 As Label
    Private WithEvents Line9 As Line
    Private WithEvents txtCenterName As TextBox
    Private WithEvents txtPhoneNumber As TextBox
    Private WithEvents Line389 As Line
    Private WithEvents Line390 As Line
    ''' <summary>
    ''' Another header and footer pair, apart from the family and name pairs declared above.
    ''' </summary>
    Private WithEvents DetailTypeHeader As GroupHeader
    Private WithEvents DetailTypeFooter As GroupFooter
    Private WithEvents Box262 As Shape
    Private WithEvents Box391 As Shape
    Private WithEvents Label81 As Label
    Private WithEvents Box69 As Shape
    Private WithEvents Box54 As Shape
    Private WithEvents Label55 As Label
    Private WithEvents Label76 As Label
    Private WithEvents Label78 As Label
    Private WithEvents Label79 As Label
    Private WithEvents Label80 As Label
    Private WithEvents Box56 As Shape
    Private WithEvents Box70 As Shape
    Private WithEvents Box71 As Shape
    Private WithEvents Label77 As Label
    Private WithEvents Line275 As Line
    Private WithEvents Label392 As Label
    Private WithEvents Label393 As Label
    Private WithEvents Label36 As Label
    Private WithEvents Label419 As Label
    Private WithEvents Box468 As Shape
    Private WithEvents txtCaseNumber As TextBox
    Private WithEvents Label37 As Label
    Private WithEvents Box469 As Shape
    Private WithEvents txtCalWORKsID As TextBox
    Private WithEvents Label38 As Label
    Private WithEvents Box470 As Shape
    Private WithEvents Label47 As Label
    Private WithEvents txtFDPIRID As TextBox
    Private WithEvents Shape1 As Shape
    Private WithEvents Label3 As Label
    Private WithEvents Shape2 As Shape
    Private WithEvents Shape3 As Shape
    Private WithEvents Shape4 As Shape
    Private WithEvents Shape5 As Shape
    Private WithEvents Label4 As Label
    Private WithEvents Label5 As Label
    Private WithEvents Label6 As Label
    Private WithEvents Label7 As Label
    ''' <summary>
    ''' These text boxes are Private, so only code inside this class can set or read them.
    ''' </summary>
    Private WithEvents txtDetailTypeFooter As TextBox
    Private WithEvents txtFamilyID As TextBox
    Private WithEvents txtChildID As TextBox
End Class
