Partial Public Module Utilities
    ''' <summary>
    ''' The formats that FixName's Select Case reads: 1 "First Last", 2 "Last, First"; None (0)
    ''' takes 1. The other name-format enums below point at these members.
    ''' </summary>
    Public Enum NameFormat
        None = 0
        FirstLast = 1
        LastFirst = 2
    End Enum

    Public Enum FixNameEnum
        FirstLast = NameFormat.FirstLast
        LastCommaFirstNOTEscaped = NameFormat.LastFirst
    End Enum

    Public Enum FixNameFormats
        FirstLast = NameFormat.FirstLast
        LastFirst = NameFormat.LastFirst
    End Enum

    Public Enum FixNameStyle
        FirstNameFirst = NameFormat.FirstLast
        LastNameFirst = NameFormat.LastFirst
    End Enum

    Public Enum NameOptions
        ReturnLastNameCommaFirst = NameFormat.LastFirst
    End Enum

    Public Enum NameType
        clientFirstLast = NameFormat.FirstLast
    End Enum

    Public Enum eNamePart
        eNone = NameFormat.None
        eLastName = NameFormat.LastFirst
    End Enum

    Public Enum eSortOrder
        LastFirst = NameFormat.LastFirst
    End Enum

    Public Enum NameOrder
        L_F = NameFormat.LastFirst
    End Enum
End Module
