' Builds display text for a family intake report from the names and numbers in each data record.
' DataInitialize registers six calculated fields. FetchData then fills those fields for every
' record from the bound first-name, last-name and number fields, so the report's controls can show
' the combined text.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.Document.Section
Imports GrapeCity.ActiveReports.SectionReportModel

Partial Public Class FamilyIntakeReport
    Inherits GrapeCity.ActiveReports.SectionReport

    ''' <summary>
    ''' Controls declared WithEvents so that their events can be handled with Handles clauses.
    ''' </summary>
    Private WithEvents CheckBox3 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox4 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox5 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox6 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents CheckBox7 As GrapeCity.ActiveReports.SectionReportModel.CheckBox
    Private WithEvents Box20 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private WithEvents Label19 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Line21 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line22 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Line23 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private WithEvents Label24 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label25 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text91 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text93 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Text94 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents Label123 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Label125 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private WithEvents Text126 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private WithEvents CheckBox1 As GrapeCity.ActiveReports.SectionReportModel.CheckBox

    ''' <summary>
    ''' ActiveReports raises DataInitialize before any record is read, so these six calculated
    ''' fields exist by the time FetchData writes to them.
    ''' </summary>
    Private Sub FamilyIntakeReport_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Me.Fields.Add("PrimaryParentName")
        Me.Fields.Add("SecondaryParentName")
        Me.Fields.Add("ChildSectionLbl")
        Me.Fields.Add("ChildNameLbl")
        Me.Fields.Add("ChildName")
        Me.Fields.Add("SpecialistName")

    End Sub

    ''' <summary>
    ''' Runs once per record and overwrites every calculated field, so no value carries over from
    ''' the previous record.
    ''' </summary>
    Private Sub FamilyIntakeReport_FetchData(sender As Object, eArgs As FetchEventArgs) Handles Me.FetchData

        ' Parent and specialist names are joined as "First Last" with one space between; an empty first name still
        ' leaves a leading space, e.g. " Smith".
        Me.Fields("PrimaryParentName").Value = Me.Fields("PrimaryFirstName").Value & " " & Me.Fields("PrimaryLastName").Value
        ' When a record has neither secondary name, the field holds a single space.
        Me.Fields("SecondaryParentName").Value = Me.Fields("SecondaryFirstName").Value & " " & Me.Fields("SecondaryLastName").Value
        ' SectionNumber 2 gives "Section 2: Child & Contracted Information".
        Me.Fields("ChildSectionLbl").Value = "Section " & Me.Fields("SectionNumber").Value & ": Child & Contracted Information"
        ' ChildNumber 3 gives "3. Child's Name (Last, First):".
        Me.Fields("ChildNameLbl").Value = Me.Fields("ChildNumber").Value & ". Child's Name (Last, First):"
        ' Puts the last name first to match the label, so last name "Lee" and first name "Ann"
        ' give "Lee, Ann".
        Me.Fields("ChildName").Value = Me.Fields("ChildLastName").Value & ", " & Me.Fields("ChildFirstName").Value
        Me.Fields("SpecialistName").Value = Me.Fields("SpecialistFirstName").Value & " " & Me.Fields("SpecialistLastName").Value

    End Sub

End Class
