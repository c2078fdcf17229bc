Imports System.Reflection
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel

''' <summary>
''' For the reports whose designer code lacks its first part (InitializeComponent, which creates the
''' sections and controls that the rest of the designer code places), or all of it.
''' </summary>
Public Module DesignerLayout

    ''' <summary>
    ''' Creates each section and control that the report declares and nothing has created yet,
    ''' named as it is declared.
    ''' </summary>
    Public Sub CreateDeclaredControls(report As SectionReport)
        Const Members As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly
        ' WithEvents members are properties, so setting them wires the report's Handles clauses.
        For Each p In report.GetType().GetProperties(Members)
            If IsLayoutType(p.PropertyType) AndAlso p.CanWrite AndAlso p.GetIndexParameters().Length = 0 AndAlso p.GetValue(report) Is Nothing Then
                p.SetValue(report, Create(p.PropertyType, p.Name))
            End If
        Next
        For Each f In report.GetType().GetFields(Members)
            If IsLayoutType(f.FieldType) AndAlso Not f.Name.StartsWith("_") AndAlso f.GetValue(report) Is Nothing Then
                f.SetValue(report, Create(f.FieldType, f.Name))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Lays out a report that has no designer code at all: its sections in the usual order, and in
    ''' the detail each text box named txtColumn, one under the other, showing that column.
    ''' </summary>
    Public Sub LayOutDeclaredControls(report As SectionReport)
        Dim declared As New List(Of Object)
        For Each p In report.GetType().GetProperties(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If IsLayoutType(p.PropertyType) AndAlso p.GetIndexParameters().Length = 0 Then declared.Add(p.GetValue(report))
        Next
        Dim sections = declared.OfType(Of Section)().ToList()
        For Each s In sections.OfType(Of ReportHeader)().Cast(Of Section)().Concat(sections.OfType(Of PageHeader)()).Concat(sections.OfType(Of GroupHeader)()) _
                .Concat(sections.OfType(Of Detail)()).Concat(sections.OfType(Of GroupFooter)().Reverse()).Concat(sections.OfType(Of PageFooter)()).Concat(sections.OfType(Of ReportFooter)())
            report.Sections.Add(s)
        Next

        Dim detail = sections.OfType(Of Detail)().FirstOrDefault()
        If detail Is Nothing Then Return
        For Each box In declared.OfType(Of TextBox)().Where(Function(t) t.Name.StartsWith("txt"))
            If String.IsNullOrEmpty(box.DataField) Then box.DataField = box.Name.Substring(3)
            box.Top = detail.Height
            box.Width = 7.5!
            box.Height = 0.2!
            detail.Controls.AddRange({box})
            detail.Height += 0.2!
        Next
    End Sub

    Private Function IsLayoutType(t As Type) As Boolean
        Return Not t.IsAbstract AndAlso (GetType(Section).IsAssignableFrom(t) OrElse GetType(ARControl).IsAssignableFrom(t))
    End Function

    Private Function Create(t As Type, name As String) As Object
        Dim created = Activator.CreateInstance(t)
        If TypeOf created Is Section Then CType(created, Section).Name = name Else CType(created, ARControl).Name = name
        Return created
    End Function

End Module
