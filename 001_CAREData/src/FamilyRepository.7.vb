' Adds lookup and yes/no checks to the family repository. Each check is a single query against the
' shared Entities context, or a system option read through DatabaseUtilities on that context's
' connection and passed through Utilities.DefaultIfEmpty with 0 as the fallback. Code-to-ID
' lookups return 0 when no row matches, because FirstOrDefault on an Integer projection yields the
' Integer default. The Has checks report whether at least one related row exists for a family.
' AllowCertDateLessThanChildTerm also relies on ChildRepository, which it creates on first use.
Partial Public Class FamilyRepository : Inherits SecureRecordRepository(Of Family)

    Public Function TermReasonIDFromCode(Code As String) As Integer
        Return (From e In Entities.TerminationReasons Where e.Code = Code Select e.ID).FirstOrDefault
    End Function

    Public Function CountyIDFromCode(Code As String) As Integer
        Return (From e In Entities.Counties Where e.Code = Code Select e.ID).FirstOrDefault
    End Function

    Public Function FirstServedBeforeChildEnrolledDate(family As Family) As Boolean
        ' Returns True only when no child of the family has FirstEnrolled earlier than the
        ' family's FirstServedDate while that FirstServedDate is on or before the child's TermDate
        ' or the child has no TermDate. For example, a child enrolled a month before the family
        ' was first served and never terminated is counted, so the result is False.
        Return (From e In Entities.Children Where e.FamilyID = family.ID And family.FirstServedDate > e.FirstEnrolled And (family.FirstServedDate <= e.TermDate Or e.TermDate = Nothing)).Count = 0
    End Function

    Public Function HasAttendanceHistoryItems(FamilyID As Integer) As Boolean
        ' The filter reaches FamilyID through the Child navigation, so an item without a child
        ' cannot match. This differs from the fee and payment checks below, which filter on the
        ' item's own FamilyID.
        Return (From e In Entities.AttendanceHistoryItems.Include("Child") Where e.Child.FamilyID = FamilyID).FirstOrDefault IsNot Nothing
    End Function

    Public Function HasPrintedAttendanceSheet(FamilyID As Integer) As Boolean
        ' Same Child-based filter as the attendance check, applied to printed sheets.
        Return (From e In Entities.AttendanceSheets.Include("Child") Where e.Child.FamilyID = FamilyID).FirstOrDefault IsNot Nothing
    End Function

    'even if a HistoryItem has a null child, that should still return true for HasFamilyFeeHistoryItems
    Public Function HasFamilyFeeHistoryItems(FamilyID As Integer) As Boolean
        Return (From e In Entities.FamilyFeeHistoryItems Where e.FamilyID = FamilyID).FirstOrDefault IsNot Nothing
    End Function

    'even if a HistoryItem has a null child, that should still return true for HasFamilyFeeHistoryArchivedItem
    Public Function HasFamilyFeeHistoryArchivedItems(FamilyID As Integer) As Boolean
        Return (From e In Entities.FamilyFeeHistoryArchiveItems Where e.FamilyID = FamilyID).FirstOrDefault IsNot Nothing
    End Function

    'even if a HistoryItem has a null child, that should still return true for HasProviderPaymentHistoryItems
    Public Function HasProviderPaymentHistoryItems(FamilyID As Integer) As Boolean
        Return (From e In Entities.ProviderPaymentHistoryItems Where e.FamilyID = FamilyID).FirstOrDefault IsNot Nothing
    End Function

    'even if a HistoryItem has a null child, that should still return true for HasProviderPaymentHistoryArchivedItem
    Public Function HasProviderPaymentHistoryArchiveItems(FamilyID As Integer) As Boolean
        Return (From e In Entities.ProviderPaymentHistoryArchiveItems Where e.FamilyID = FamilyID).FirstOrDefault IsNot Nothing
    End Function

    Public Function AllowDivisionChange() As Boolean
        ' When no user row matches UserID, division changes are allowed. Otherwise the user's
        ' DivisionAdmin flag decides.
        Dim currentUser As User = (From e In Entities.Users Where e.ID = UserID).FirstOrDefault
        If currentUser Is Nothing Then
            Return True
        Else
            Return currentUser.DivisionAdmin
        End If
    End Function

    Public Function AllowCertDateLessThanChildTerm(family As Family) As Integer
        ' ChildRepository is created lazily so that GetTermDate is available in the loop below.
        If ChildRepository Is Nothing Then ChildRepository = CAREDataRepository.ChildRepository(0)
        Dim returnValue = 0
        Dim allowDup As Integer = Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("AllowChildTermGreaterThanCertStop"), 0)
        Dim children = (From c In Entities.Children Where c.FamilyID = family.ID).ToList
        ' Any nonzero option value skips the check entirely, so the method returns 0.
        If allowDup = 0 Then
            For Each child In children
                Dim childTermdate As Date = ChildRepository.GetTermDate(child.ID)
                ' The result becomes 1 as soon as any child's term date lies after CertStopDate.
                ' Later children never reset it to 0.
                If childTermdate > family.CertStopDate Then returnValue = 1
            Next
        End If
        Return returnValue
    End Function

    Public Function AllowDuplicateEmail() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("AllowDupFamilyEmail"), 0)
    End Function

    Public Function CellPhoneOption() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("NotifyFamilyCellPhone"), 0)
    End Function

    Public Function UpdateComplianceSpecialist() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("UpdateComplianceSpecialist"), 0)
    End Function

    ''' <summary>
    ''' No return type is declared, so the result is typed Object. A missing family yields the
    ''' default value of CertStopDate's type.
    ''' </summary>
    Public Function GetCertificateStopDate(FamilyID As Integer)
        Return (From e In Entities.Families Where e.ID = FamilyID Select e.CertStopDate).FirstOrDefault
    End Function

    Public Function GetCategorySortOrder() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("DocumentCategorySortOrder"), 0)
    End Function

    Public Function GetComplianceTaskWithCodeCR() As Integer
        ' ToList loads the matching tasks into memory, and the count is then taken there.
        Return (From e In Entities.ComplianceTasks Where e.Code = "CR" And e.Family = True).ToList.Count
    End Function

    Public Function EmailOption() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("NotifyFamilyEmail"), 0)
    End Function

    Public Function GetCellPhoneContact(FamilyID As Integer) As Family
        ' Returns the family only when at least one cell phone field is non-null, and Nothing
        ' otherwise. An empty string still counts as present.
        Return (From e In Entities.Families Where e.ID = FamilyID And (e.PrimaryCellPhone IsNot Nothing Or e.SecondaryCellPhone IsNot Nothing)).FirstOrDefault
    End Function

    Public Function GetRequireComplianceTaskCreationOnCertDateChange() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("NewComplianceTaskOnCertificationDateMod"), 0)
    End Function

    Public Function NeedStatusForPrimaryParentOption() As Integer
        Return Utilities.DefaultIfEmpty(New DatabaseUtilities(Entities.Connection).GetSystemOption("RequirePrimaryParentNeedStatus"), 0)
    End Function

End Class 'FamilyRepository
