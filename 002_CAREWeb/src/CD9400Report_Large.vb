<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class CD9400Report_Large
    Inherits GrapeCity.ActiveReports.SectionReport

    'variables to hold daily total of each week

    'variables to hold daily total of each group

    'variables to hold SubTotal DaysOfAttendance
    Dim SubTotalDaysOfAtt As Object
    ''' <summary>
    ''' Follow the same split for the attendance totals. SubTotalDaysOfAtt has to return to zero for
    ''' each new group, while GrandTotalDaysOfAtt keeps adding across every group. For example,
    ''' groups with 40 and 35 attendance days give subtotals of 40 and then 35, and a grand total of
    ''' 75.
    ''' </summary>
    Dim GrandTotalDaysOfAtt As Object

End Class
