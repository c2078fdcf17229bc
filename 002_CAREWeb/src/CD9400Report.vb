' Declares a section-based report type, derived from the library's SectionReport, whose content is
' held in fields: seven text boxes, thirty-five rectangle shapes, thirty-two labels and one public
' document field. Each control field is Friend and WithEvents, so code in the same assembly can
' reach it and Handles clauses can attach to its events. None of the fields has an initializer, so
' every one starts as Nothing.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Export.Pdf
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Web

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CD9400Report
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Text boxes are declared in the order 1173 to 1177, then 1172 and 1171. The order of field
    ''' declarations does not decide where a control appears or in what order it is drawn, because a
    ''' field only holds a reference to the control.
    ''' </summary>
    Friend WithEvents Text1173 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text1174 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text1175 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text1176 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text1177 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Reassigning a WithEvents field detaches any Handles-bound handlers from the old object and
    ''' attaches them to the new one. A control swapped in at run time through one of these fields
    ''' therefore keeps its handlers.
    ''' </summary>
    Friend WithEvents Text1172 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Friend WithEvents Text1171 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Boxes and labels here come in runs of nine shapes followed by nine labels, with the same
    ''' pattern repeated for several blocks. Keeping a block's shape and label counts equal keeps
    ''' that pattern intact.
    ''' </summary>
    Friend WithEvents Box550 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' In the first block, Box550 followed by Box588 through Box603 makes seventeen shapes. The
    ''' labels after it, Label605 through Label937, also come to seventeen: nine up to Label923 and
    ''' eight from Label930.
    ''' </summary>
    Friend WithEvents Box588 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box589 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box590 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box591 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box592 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box593 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box594 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box595 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box596 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box597 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box598 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box599 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box600 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box601 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box602 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box603 As GrapeCity.ActiveReports.SectionReportModel.Shape
    ''' <summary>
    ''' Label605 and Label875 sit before the numeric run that resumes at Label917. The numbers are
    ''' only identifiers, so renaming a field means changing every reference to it by name.
    ''' </summary>
    Friend WithEvents Label605 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label875 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label917 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label918 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label919 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label920 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label921 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label922 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label923 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label930 through Label937 is a run of eight. Added to the nine labels before it, this gives
    ''' seventeen, matching the seventeen shapes declared above.
    ''' </summary>
    Friend WithEvents Label930 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label931 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label932 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label933 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label934 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label935 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label936 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label937 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' In the second block, Box939 through Box947 makes nine shapes, and Label948 through Label956
    ''' makes nine labels.
    ''' </summary>
    Friend WithEvents Box939 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box940 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box941 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box942 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box943 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box944 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box945 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box946 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box947 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label948 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label949 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label950 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label951 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label952 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label953 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label954 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label955 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label956 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' In the third block, Box975 through Box983 makes nine shapes, and Label984 through Label989
    ''' makes six labels. Here the shapes outnumber the labels by three, so counts can't be assumed
    ''' equal from block to block.
    ''' </summary>
    Friend WithEvents Box975 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box976 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box977 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box978 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box979 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box980 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box981 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box982 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Box983 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Friend WithEvents Label984 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label985 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label986 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label987 As GrapeCity.ActiveReports.SectionReportModel.Label
    Friend WithEvents Label988 As GrapeCity.ActiveReports.SectionReportModel.Label
    ''' <summary>
    ''' Label989 is the last control field. The Doc field below is a different kind of member: a
    ''' SectionDocument rather than a layout control, and Public rather than Friend, so code outside
    ''' this assembly can read or replace it.
    ''' </summary>
    Friend WithEvents Label989 As GrapeCity.ActiveReports.SectionReportModel.Label

    ''' <summary>
    ''' Doc is a public instance field with no initializer, so it is Nothing until something assigns
    ''' it. Any reader has to handle the Nothing case.
    ''' </summary>
    Public Doc As GrapeCity.ActiveReports.Document.SectionDocument


End Class
