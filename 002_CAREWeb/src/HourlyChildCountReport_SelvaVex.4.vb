' Declares the shapes and text boxes of a GrapeCity ActiveReports section report as private fields
' of a partial class that derives from SectionReport. Every field starts as Nothing until some
' code assigns it. Because each one is declared WithEvents, any part of this partial class can
' handle its events through Handles clauses.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document.Section
Imports System.Drawing.Printing
Imports System.Web.ApplicationServices

Partial Public Class HourlyChildCountReport_SelvaVex
    Inherits GrapeCity.ActiveReports.SectionReport

#Region "Data Members"

    ''' <summary>
    ''' The nineteen Shape fields Box1036 to Box1054 are declared WithEvents. Assigning a new Shape
    ''' to one of them detaches Handles-bound handlers from the old object and attaches them to the
    ''' new one.
    ''' </summary>
    Private WithEvents Box1036 As Shape

    Private WithEvents Box1037 As Shape

    Private WithEvents Box1038 As Shape

    Private WithEvents Box1039 As Shape

    Private WithEvents Box1040 As Shape

    Private WithEvents Box1041 As Shape

    Private WithEvents Box1042 As Shape

    Private WithEvents Box1043 As Shape

    Private WithEvents Box1044 As Shape

    Private WithEvents Box1045 As Shape

    Private WithEvents Box1046 As Shape

    Private WithEvents Box1047 As Shape

    Private WithEvents Box1048 As Shape

    Private WithEvents Box1049 As Shape

    Private WithEvents Box1050 As Shape

    Private WithEvents Box1051 As Shape

    Private WithEvents Box1052 As Shape

    Private WithEvents Box1053 As Shape

    Private WithEvents Box1054 As Shape

    ''' <summary>
    ''' Twenty-two TextBox fields follow: Text1071, then Text1073 to Text1093. Reading any of them
    ''' before assignment yields Nothing.
    ''' </summary>
    Private WithEvents Text1071 As TextBox

    Private WithEvents Text1073 As TextBox

    Private WithEvents Text1074 As TextBox

    Private WithEvents Text1075 As TextBox

    Private WithEvents Text1076 As TextBox

    Private WithEvents Text1077 As TextBox

    Private WithEvents Text1078 As TextBox

    Private WithEvents Text1079 As TextBox

    Private WithEvents Text1080 As TextBox

    Private WithEvents Text1081 As TextBox

    Private WithEvents Text1082 As TextBox

    Private WithEvents Text1083 As TextBox

    Private WithEvents Text1084 As TextBox

    Private WithEvents Text1085 As TextBox

    Private WithEvents Text1086 As TextBox

    Private WithEvents Text1087 As TextBox

    Private WithEvents Text1088 As TextBox

    Private WithEvents Text1089 As TextBox

    Private WithEvents Text1090 As TextBox

    Private WithEvents Text1091 As TextBox

    Private WithEvents Text1092 As TextBox

    Private WithEvents Text1093 As TextBox

    ''' <summary>
    ''' A second run of twenty-two Shape fields, Box1096 to Box1117, has the same rules as the first
    ''' run of boxes.
    ''' </summary>
    Private WithEvents Box1096 As Shape

    Private WithEvents Box1097 As Shape

    Private WithEvents Box1098 As Shape

    Private WithEvents Box1099 As Shape

    Private WithEvents Box1100 As Shape

    Private WithEvents Box1101 As Shape

    Private WithEvents Box1102 As Shape

    Private WithEvents Box1103 As Shape

    Private WithEvents Box1104 As Shape

    Private WithEvents Box1105 As Shape

    Private WithEvents Box1106 As Shape

    Private WithEvents Box1107 As Shape

    Private WithEvents Box1108 As Shape

    Private WithEvents Box1109 As Shape

    Private WithEvents Box1110 As Shape

    Private WithEvents Box1111 As Shape

    Private WithEvents Box1112 As Shape

    Private WithEvents Box1113 As Shape

    Private WithEvents Box1114 As Shape

    Private WithEvents Box1115 As Shape

    Private WithEvents Box1116 As Shape

    Private WithEvents Box1117 As Shape

    ''' <summary>
    ''' The five TextBox fields Text1138 to Text1142 form their own numbered run.
    ''' </summary>
    Private WithEvents Text1138 As TextBox

    Private WithEvents Text1139 As TextBox

    Private WithEvents Text1140 As TextBox

    Private WithEvents Text1141 As TextBox

    Private WithEvents Text1142 As TextBox

    ''' <summary>
    ''' The five Shape fields Box1145 to Box1149 close the numbered shapes.
    ''' </summary>
    Private WithEvents Box1145 As Shape

    Private WithEvents Box1146 As Shape

    Private WithEvents Box1147 As Shape

    Private WithEvents Box1148 As Shape

    Private WithEvents Box1149 As Shape

    ''' <summary>
    ''' txtMaximumEnrollment1 is the last TextBox field and the only one outside the numbered
    ''' naming. It follows the same WithEvents rebinding rule as the others.
    ''' </summary>
    Private WithEvents txtMaximumEnrollment1 As TextBox

#End Region

End Class
