' Declares the labels, lines, text boxes and check boxes of an ActiveReports SectionReport
' subclass as private fields of one part of a partial class; nothing here creates, places or fills
' them, so each field stays Nothing until an instance is assigned to it.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyNOAReport_DALLAFEN_ELRATIA_ST111
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' WithEvents lets any method of this class handle a control's events through a Handles clause
    ''' that names the field; assigning a new control to the field moves those handlers to the new
    ''' object.
    ''' </summary>
    Private WithEvents Label75 As Label
    Private WithEvents Label76 As Label
    Private WithEvents Label78 As Label
    Private WithEvents Label79 As Label
    Private WithEvents Label82 As Label
    Private WithEvents Line83 As Line
    Private WithEvents Label85 As Label
    Private WithEvents Label87 As Label
    Private WithEvents Label89 As Label
    Private WithEvents Label91 As Label
    Private WithEvents Line92 As Line
    Private WithEvents Label93 As Label
    Private WithEvents Line94 As Line
    Private WithEvents Line95 As Line
    Private WithEvents Line96 As Line
    Private WithEvents Line97 As Line
    Private WithEvents Line98 As Line
    Private WithEvents Line99 As Line
    Private WithEvents Label102 As Label
    Private WithEvents Label104 As Label
    Private WithEvents Label105 As Label
    Private WithEvents Line106 As Line
    Private WithEvents Line107 As Line
    Private WithEvents Label110 As Label
    Private WithEvents Line111 As Line
    Private WithEvents Line112 As Line
    Private WithEvents Line113 As Line
    Private WithEvents Line114 As Line
    Private WithEvents Line115 As Line
    Private WithEvents Line116 As Line
    Private WithEvents Line117 As Line
    Private WithEvents Line118 As Line
    Private WithEvents Line119 As Line
    Private WithEvents Label120 As Label
    Private WithEvents Label121 As Label
    Private WithEvents Label122 As Label
    Private WithEvents Label123 As Label
    Private WithEvents Label124 As Label
    Private WithEvents Label125 As Label
    Private WithEvents Label126 As Label
    Private WithEvents Label127 As Label
    Private WithEvents Label128 As Label
    Private WithEvents Label131 As Label
    Private WithEvents Label132 As Label
    Private WithEvents Line133 As Line
    Private WithEvents Line134 As Line
    Private WithEvents Line135 As Line
    Private WithEvents Line136 As Line
    Private WithEvents Label137 As Label
    Private WithEvents Label138 As Label
    Private WithEvents Label139 As Label
    Private WithEvents Label140 As Label
    Private WithEvents Label141 As Label
    Private WithEvents Line142 As Line
    ''' <summary>
    ''' These are TextBox controls rather than fixed Label captions, so the text they show can be
    ''' assigned or bound while the report runs.
    ''' </summary>
    Private WithEvents txtHearingAddress1 As TextBox
    Private WithEvents txtHearingAddress2 As TextBox
    Private WithEvents txtHearingCityStateZipCode As TextBox
    Private WithEvents txtLocalLegalAidAddress1 As TextBox
    Private WithEvents txtLocalLegalAidAddress As TextBox
    Private WithEvents txtLocalLegalAidCityStateZipCode As TextBox
    Private WithEvents Label314 As Label
    Private WithEvents Label40 As Label
    ''' <summary>
    ''' The check box numbers skip and fall out of order, with CheckBox19 declared before
    ''' CheckBox13; the order of field declarations does not by itself set where a control is placed
    ''' or how it is drawn.
    ''' </summary>
    Private WithEvents CheckBox1 As CheckBox
    Private WithEvents CheckBox2 As CheckBox
    Private WithEvents CheckBox3 As CheckBox
    Private WithEvents CheckBox4 As CheckBox
    Private WithEvents CheckBox5 As CheckBox
    Private WithEvents CheckBox6 As CheckBox
    Private WithEvents CheckBox7 As CheckBox
    Private WithEvents CheckBox8 As CheckBox
    Private WithEvents CheckBox9 As CheckBox
    Private WithEvents CheckBox19 As CheckBox
    Private WithEvents CheckBox13 As CheckBox
    Private WithEvents CheckBox14 As CheckBox
End Class
