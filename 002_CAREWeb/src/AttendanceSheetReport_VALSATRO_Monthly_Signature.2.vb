' Declares the group sections and controls of a monthly attendance signature report built on the
' ActiveReports section-report model. Each field is declared WithEvents, so methods of this class
' can handle its events through Handles clauses. A WithEvents field starts as Nothing, and its
' handlers attach only once an instance is assigned, so any code reading these controls must run
' after they are created.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Partial Public Class AttendanceSheetReport_VALSATRO_Monthly_Signature
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Group Headers and Footers"

    ''' <summary>
    ''' ActiveReports groups come in header and footer pairs, which is why each GroupHeader here has
    ''' a GroupFooter with the same name stem.
    ''' </summary>
    Private WithEvents ProviderNameIDHeader As GroupHeader
    Private WithEvents ProviderNameIDFooter As GroupFooter
    Private WithEvents MonthHeader As GroupHeader
    Private WithEvents MonthFooter As GroupFooter

#End Region
    ''' <summary>
    ''' These controls keep their designer-style numbered names, so renaming one means updating
    ''' every Handles clause and reference that uses it.
    ''' </summary>
    Private WithEvents ProviderName As TextBox
    Private WithEvents Text760 As TextBox
    Private WithEvents Text761 As TextBox
    ''' <summary>
    ''' The Shape type comes from the SectionReportModel import; it is distinct from any Windows
    ''' Forms shape.
    ''' </summary>
    Private WithEvents shpGray As Shape
    ''' <summary>
    ''' The day-of-month, calendar-date and service fields sit together as the per-day cells of the
    ''' monthly grid.
    ''' </summary>
    Private WithEvents txtDayOfMonth As TextBox
    Private WithEvents Line414 As Line
    Private WithEvents Line417 As Line
    Private WithEvents Line420 As Line
    Private WithEvents txtCalendarDate As TextBox
    Private WithEvents txtHasService As TextBox
    Private WithEvents Line630 As Line
    Private WithEvents Line631 As Line
    Private WithEvents Line632 As Line
    Private WithEvents Line775 As Line
    Private WithEvents Line777 As Line
    Private WithEvents Line789 As Line
    Private WithEvents Label589 As Label
    ''' <summary>
    ''' The agency fields are declared separately from the provider fields.
    ''' </summary>
    Private WithEvents txtAgencyName As TextBox
    Private WithEvents txtAgencyPhone As TextBox
    Private WithEvents txtProviderAddress As TextBox
    Private WithEvents txtProviderName As TextBox
    Private WithEvents txtMonth As TextBox
    Private WithEvents Label481 As Label
    Private WithEvents txtPrimaryParent As TextBox
    Private WithEvents Label480 As Label
    Private WithEvents txtProviderPhone As TextBox
    Private WithEvents txtProgram As TextBox
    Private WithEvents Label494 As Label
    Private WithEvents txtAgencyAddress As TextBox
    Private WithEvents txtAgencyCityStateZip As TextBox
    Private WithEvents txtProviderType As TextBox
    Private WithEvents Label585 As Label
    Private WithEvents Label586 As Label
    Private WithEvents txtProviderID As TextBox
    Private WithEvents Box445 As Shape
    Private WithEvents Label600 As Label
    Private WithEvents Label602 As Label
    Private WithEvents Line603 As Line
    Private WithEvents Line604 As Line
    Private WithEvents Label607 As Label
    Private WithEvents Label608 As Label
    Private WithEvents Label610 As Label
    Private WithEvents Label612 As Label
    Private WithEvents Label614 As Label
    Private WithEvents Label615 As Label
    Private WithEvents Box672 As Shape
    Private WithEvents Label673 As Label
    Private WithEvents txtProviderCityStateZip As TextBox
    Private WithEvents Line675 As Line
    Private WithEvents txtChildName As TextBox
    Private WithEvents Label678 As Label
    Private WithEvents txtDOB As TextBox
    Private WithEvents Label682 As Label
    Private WithEvents txtChildID As TextBox
    Private WithEvents Label753 As Label
    Private WithEvents Text471 As TextBox
    Private WithEvents Label484 As Label
    Private WithEvents Label754 As Label
    Private WithEvents Text587 As TextBox
    Private WithEvents Label670 As Label
    Private WithEvents Text671 As TextBox
    Private WithEvents Text86 As TextBox
    Private WithEvents Label755 As Label
    Private WithEvents txtMemo As TextBox
    ''' <summary>
    ''' The Reg and Vac text boxes come in pairs, one pair for each weekday named in the field.
    ''' </summary>
    Private WithEvents txtRegSun As TextBox
    Private WithEvents txtVacSun As TextBox
    Private WithEvents txtRegTue As TextBox
    Private WithEvents txtVacTue As TextBox
    Private WithEvents txtRegThu As TextBox
    Private WithEvents txtVacThu As TextBox
End Class
