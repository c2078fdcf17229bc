''' <summary>
''' Status filter the lookup lists take (ChildStatuses, Classrooms, FamilyStatuses, Specialists,
''' Users, ...): 0 inactive only, 1 active only, 2 all (ReportController passes 1, or 2 to include
''' inactive ones).
''' </summary>
Public Enum InactiveStatus
    Inactive = 0
    Active = 1
    All = 2
End Enum

''' <summary>
''' The criDataSource the history lists take: the current table or the history (archive) table.
''' </summary>
Public Enum UIDataSource As Byte
    CurrentTable = 0
    HistoryTable = 1
End Enum

''' <summary>
''' Values of the "UpdateComplianceSpecialist" system option (0 when it is not set).
''' </summary>
Public Enum tfUpdateComplianceSpecialist
    No = 0
    Yes = 1
End Enum

Public Class ProgramConstant
    ''' <summary>
    ''' Values of the "ProgramSource" system option: where a child's current program is read from.
    ''' </summary>
    Public Enum Source As Byte
        tblChild = 1
        tblSchedule = 2
    End Enum
End Class
