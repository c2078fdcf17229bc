Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Infrastructure
Imports System.Xml.Serialization


Partial Public Class CAREEntities
    Inherits System.Data.Entity.Core.Objects.ObjectContext

    Public Function AttendanceHistoryDetail_TimeSheetEntry_UpdateRates(criAttendanceHistoryID As Nullable(Of Integer), criRateTypeID As Nullable(Of Integer), criFullTimeRate As Nullable(Of Decimal), criPartTimeRate As Nullable(Of Decimal)) As Integer
        Dim criAttendanceHistoryIDParameter As ObjectParameter = If(criAttendanceHistoryID.HasValue, New ObjectParameter("criAttendanceHistoryID", criAttendanceHistoryID), New ObjectParameter("criAttendanceHistoryID", GetType(Integer)))

        Dim criRateTypeIDParameter As ObjectParameter = If(criRateTypeID.HasValue, New ObjectParameter("criRateTypeID", criRateTypeID), New ObjectParameter("criRateTypeID", GetType(Integer)))

        Dim criFullTimeRateParameter As ObjectParameter = If(criFullTimeRate.HasValue, New ObjectParameter("criFullTimeRate", criFullTimeRate), New ObjectParameter("criFullTimeRate", GetType(Decimal)))

        Dim criPartTimeRateParameter As ObjectParameter = If(criPartTimeRate.HasValue, New ObjectParameter("criPartTimeRate", criPartTimeRate), New ObjectParameter("criPartTimeRate", GetType(Decimal)))

        Return MyBase.ExecuteFunction("AttendanceHistoryDetail_TimeSheetEntry_UpdateRates", criAttendanceHistoryIDParameter, criRateTypeIDParameter, criFullTimeRateParameter, criPartTimeRateParameter)
    End Function

    Public Function GetAllActiveOtherRates(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of ScheduleOtherRatesItem)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of ScheduleOtherRatesItem)("GetAllActiveOtherRates", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    Public Function sAttendanceHistoryDetail_TimeSheetEntry_UpdateRates_Bulk(criAttendanceHistoryID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), cristopdate As Nullable(Of Date), criRateTypeID As Nullable(Of Integer), criCareTimeID As Nullable(Of Integer), criRates As Nullable(Of Decimal), criUpdateAll As Nullable(Of Byte)) As Integer
        Dim criAttendanceHistoryIDParameter As ObjectParameter = If(criAttendanceHistoryID.HasValue, New ObjectParameter("criAttendanceHistoryID", criAttendanceHistoryID), New ObjectParameter("criAttendanceHistoryID", GetType(Integer)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim cristopdateParameter As ObjectParameter = If(cristopdate.HasValue, New ObjectParameter("cristopdate", cristopdate), New ObjectParameter("cristopdate", GetType(Date)))

        Dim criRateTypeIDParameter As ObjectParameter = If(criRateTypeID.HasValue, New ObjectParameter("criRateTypeID", criRateTypeID), New ObjectParameter("criRateTypeID", GetType(Integer)))

        Dim criCareTimeIDParameter As ObjectParameter = If(criCareTimeID.HasValue, New ObjectParameter("criCareTimeID", criCareTimeID), New ObjectParameter("criCareTimeID", GetType(Integer)))

        Dim criRatesParameter As ObjectParameter = If(criRates.HasValue, New ObjectParameter("criRates", criRates), New ObjectParameter("criRates", GetType(Decimal)))

        Dim criUpdateAllParameter As ObjectParameter = If(criUpdateAll.HasValue, New ObjectParameter("criUpdateAll", criUpdateAll), New ObjectParameter("criUpdateAll", GetType(Byte)))

        Return MyBase.ExecuteFunction("sAttendanceHistoryDetail_TimeSheetEntry_UpdateRates_Bulk", criAttendanceHistoryIDParameter, criChildIDParameter, criProviderIDParameter, criStartDateParameter, cristopdateParameter, criRateTypeIDParameter, criCareTimeIDParameter, criRatesParameter, criUpdateAllParameter)
    End Function

    Public Function AttendanceHistoryDetail_TimeSheetEntry_UpdateNotes(criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criPaymentNotes As String, criFamilySpecialistsNotes As String) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Dim criPaymentNotesParameter As ObjectParameter = If(criPaymentNotes IsNot Nothing, New ObjectParameter("criPaymentNotes", criPaymentNotes), New ObjectParameter("criPaymentNotes", GetType(String)))

        Dim criFamilySpecialistsNotesParameter As ObjectParameter = If(criFamilySpecialistsNotes IsNot Nothing, New ObjectParameter("criFamilySpecialistsNotes", criFamilySpecialistsNotes), New ObjectParameter("criFamilySpecialistsNotes", GetType(String)))

        Return MyBase.ExecuteFunction("AttendanceHistoryDetail_TimeSheetEntry_UpdateNotes", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter, criPaymentNotesParameter, criFamilySpecialistsNotesParameter)
    End Function

    Public Function Search_User(criName As String, criUserNumber As String) As ObjectResult(Of User)
        Dim criNameParameter As ObjectParameter = If(criName IsNot Nothing, New ObjectParameter("criName", criName), New ObjectParameter("criName", GetType(String)))

        Dim criUserNumberParameter As ObjectParameter = If(criUserNumber IsNot Nothing, New ObjectParameter("criUserNumber", criUserNumber), New ObjectParameter("criUserNumber", GetType(String)))

        Return MyBase.ExecuteFunction(Of User)("Search_User", criNameParameter, criUserNumberParameter)
    End Function

    Public Function Search_User(criName As String, criUserNumber As String, mergeOption As MergeOption) As ObjectResult(Of User)
        Dim criNameParameter As ObjectParameter = If(criName IsNot Nothing, New ObjectParameter("criName", criName), New ObjectParameter("criName", GetType(String)))

        Dim criUserNumberParameter As ObjectParameter = If(criUserNumber IsNot Nothing, New ObjectParameter("criUserNumber", criUserNumber), New ObjectParameter("criUserNumber", GetType(String)))

        Return MyBase.ExecuteFunction(Of User)("Search_User", mergeOption, criNameParameter, criUserNumberParameter)
    End Function

    Public Function ChildEmergencyContact_CopyContacts(criChildID As Nullable(Of Integer), criIDList As String) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criIDListParameter As ObjectParameter = If(criIDList IsNot Nothing, New ObjectParameter("criIDList", criIDList), New ObjectParameter("criIDList", GetType(String)))

        Return MyBase.ExecuteFunction("ChildEmergencyContact_CopyContacts", criChildIDParameter, criIDListParameter)
    End Function

    Public Function Search_AttendanceSheetStatus(criID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date)) As ObjectResult(Of Search_AttendanceSheetStatus_Result)
        Dim criIDParameter As ObjectParameter = If(criID.HasValue, New ObjectParameter("criID", criID), New ObjectParameter("criID", GetType(Integer)))

        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of Search_AttendanceSheetStatus_Result)("Search_AttendanceSheetStatus", criIDParameter, criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function

    Public Function FamilyServiceNeed_lstContacts(criFamilyID As Nullable(Of Integer)) As ObjectResult(Of FamilyServiceNeed_Contacts_Item)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of FamilyServiceNeed_Contacts_Item)("FamilyServiceNeed_lstContacts", criFamilyIDParameter)
    End Function

    Public Function FamilyServiceNeedStatusList(criFamilyID As Nullable(Of Integer)) As ObjectResult(Of FamilyNeedStatusList_Item)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of FamilyNeedStatusList_Item)("FamilyServiceNeedStatusList", criFamilyIDParameter)
    End Function

    Public Function Family_lstELCD9600(criFamilyID As Nullable(Of Integer)) As ObjectResult(Of Family_lstELCD9600_Result)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of Family_lstELCD9600_Result)("Family_lstELCD9600", criFamilyIDParameter)
    End Function

    Public Function Schedule_FamilyNeedScheduleComparison(criScheduleID As Nullable(Of Integer), criTemp As Nullable(Of Integer)) As ObjectResult(Of String)
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

        Dim criTempParameter As ObjectParameter = If(criTemp.HasValue, New ObjectParameter("criTemp", criTemp), New ObjectParameter("criTemp", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of String)("Schedule_FamilyNeedScheduleComparison", criScheduleIDParameter, criTempParameter)
    End Function

    Public Function spmGroup_Delete(criGroupID As Nullable(Of Integer)) As Integer
        Dim criGroupIDParameter As ObjectParameter = If(criGroupID.HasValue, New ObjectParameter("criGroupID", criGroupID), New ObjectParameter("criGroupID", GetType(Integer)))

        Return MyBase.ExecuteFunction("spmGroup_Delete", criGroupIDParameter)
    End Function

    Public Function spmGroup_Insert(criGroupName As String, criDisplayLicenseExpirationNotice As Nullable(Of Boolean)) As ObjectResult(Of Nullable(Of Integer))
        Dim criGroupNameParameter As ObjectParameter = If(criGroupName IsNot Nothing, New ObjectParameter("criGroupName", criGroupName), New ObjectParameter("criGroupName", GetType(String)))

        Dim criDisplayLicenseExpirationNoticeParameter As ObjectParameter = If(criDisplayLicenseExpirationNotice.HasValue, New ObjectParameter("criDisplayLicenseExpirationNotice", criDisplayLicenseExpirationNotice), New ObjectParameter("criDisplayLicenseExpirationNotice", GetType(Boolean)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("spmGroup_Insert", criGroupNameParameter, criDisplayLicenseExpirationNoticeParameter)
    End Function

    Public Function spmGroup_Update(criGroupID As Nullable(Of Integer), criGroupName As String, criDisplayLicenseExpirationNotice As Nullable(Of Boolean)) As Integer
        Dim criGroupIDParameter As ObjectParameter = If(criGroupID.HasValue, New ObjectParameter("criGroupID", criGroupID), New ObjectParameter("criGroupID", GetType(Integer)))

        Dim criGroupNameParameter As ObjectParameter = If(criGroupName IsNot Nothing, New ObjectParameter("criGroupName", criGroupName), New ObjectParameter("criGroupName", GetType(String)))

        Dim criDisplayLicenseExpirationNoticeParameter As ObjectParameter = If(criDisplayLicenseExpirationNotice.HasValue, New ObjectParameter("criDisplayLicenseExpirationNotice", criDisplayLicenseExpirationNotice), New ObjectParameter("criDisplayLicenseExpirationNotice", GetType(Boolean)))

        Return MyBase.ExecuteFunction("spmGroup_Update", criGroupIDParameter, criGroupNameParameter, criDisplayLicenseExpirationNoticeParameter)
    End Function

    Public Function AuditLogUser_Delete(criUserID As Nullable(Of Integer), criLoggedInUserID As Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Dim criLoggedInUserIDParameter As ObjectParameter = If(criLoggedInUserID.HasValue, New ObjectParameter("criLoggedInUserID", criLoggedInUserID), New ObjectParameter("criLoggedInUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("AuditLogUser_Delete", criUserIDParameter, criLoggedInUserIDParameter)
    End Function

    Public Function AuditLogUser_Insert(criUserID As String, criLoggedInUserID As Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID IsNot Nothing, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(String)))

        Dim criLoggedInUserIDParameter As ObjectParameter = If(criLoggedInUserID.HasValue, New ObjectParameter("criLoggedInUserID", criLoggedInUserID), New ObjectParameter("criLoggedInUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("AuditLogUser_Insert", criUserIDParameter, criLoggedInUserIDParameter)
    End Function

    Public Function AuditLogUser_Update(criUserID As Nullable(Of Integer), criUserName As String, criDivisionID As Nullable(Of Integer), criFirstName As String, criLastName As String, criGroupID As Nullable(Of Integer), criLoggedInUserID As Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Dim criUserNameParameter As ObjectParameter = If(criUserName IsNot Nothing, New ObjectParameter("criUserName", criUserName), New ObjectParameter("criUserName", GetType(String)))

        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))

        Dim criFirstNameParameter As ObjectParameter = If(criFirstName IsNot Nothing, New ObjectParameter("criFirstName", criFirstName), New ObjectParameter("criFirstName", GetType(String)))

        Dim criLastNameParameter As ObjectParameter = If(criLastName IsNot Nothing, New ObjectParameter("criLastName", criLastName), New ObjectParameter("criLastName", GetType(String)))

        Dim criGroupIDParameter As ObjectParameter = If(criGroupID.HasValue, New ObjectParameter("criGroupID", criGroupID), New ObjectParameter("criGroupID", GetType(Integer)))

        Dim criLoggedInUserIDParameter As ObjectParameter = If(criLoggedInUserID.HasValue, New ObjectParameter("criLoggedInUserID", criLoggedInUserID), New ObjectParameter("criLoggedInUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("AuditLogUser_Update", criUserIDParameter, criUserNameParameter, criDivisionIDParameter, criFirstNameParameter, criLastNameParameter, criGroupIDParameter, criLoggedInUserIDParameter)
    End Function

    Public Function AuditLogSecurity_Update(criObjectID As Nullable(Of Integer), criAction As String, criValue As Nullable(Of Boolean), criLoggedInUserID As Nullable(Of Integer)) As Integer
        Dim criObjectIDParameter As ObjectParameter = If(criObjectID.HasValue, New ObjectParameter("criObjectID", criObjectID), New ObjectParameter("criObjectID", GetType(Integer)))

        Dim criActionParameter As ObjectParameter = If(criAction IsNot Nothing, New ObjectParameter("criAction", criAction), New ObjectParameter("criAction", GetType(String)))

        Dim criValueParameter As ObjectParameter = If(criValue.HasValue, New ObjectParameter("criValue", criValue), New ObjectParameter("criValue", GetType(Boolean)))

        Dim criLoggedInUserIDParameter As ObjectParameter = If(criLoggedInUserID.HasValue, New ObjectParameter("criLoggedInUserID", criLoggedInUserID), New ObjectParameter("criLoggedInUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("AuditLogSecurity_Update", criObjectIDParameter, criActionParameter, criValueParameter, criLoggedInUserIDParameter)
    End Function

    Public Function Schedule_ValidateProviderHours(criScheduleID As Nullable(Of Integer), criTemp As Nullable(Of Boolean)) As ObjectResult(Of Schedule_ValidateProviderHours_Result)
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))

        Dim criTempParameter As ObjectParameter = If(criTemp.HasValue, New ObjectParameter("criTemp", criTemp), New ObjectParameter("criTemp", GetType(Boolean)))

        Return MyBase.ExecuteFunction(Of Schedule_ValidateProviderHours_Result)("Schedule_ValidateProviderHours", criScheduleIDParameter, criTempParameter)
    End Function

    Public Function spmCareTime_Delete(criCareTimeID As Nullable(Of Integer)) As Integer
        Dim criCareTimeIDParameter As ObjectParameter = If(criCareTimeID.HasValue, New ObjectParameter("criCareTimeID", criCareTimeID), New ObjectParameter("criCareTimeID", GetType(Integer)))

        Return MyBase.ExecuteFunction("spmCareTime_Delete", criCareTimeIDParameter)
    End Function

    Public Function spmCareTime_Insert(careTime As String, careTimeCode As String, hoursStart As Nullable(Of Decimal), hoursStop As Nullable(Of Decimal)) As ObjectResult(Of Nullable(Of Integer))
        Dim careTimeParameter As ObjectParameter = If(careTime IsNot Nothing, New ObjectParameter("CareTime", careTime), New ObjectParameter("CareTime", GetType(String)))

        Dim careTimeCodeParameter As ObjectParameter = If(careTimeCode IsNot Nothing, New ObjectParameter("CareTimeCode", careTimeCode), New ObjectParameter("CareTimeCode", GetType(String)))

        Dim hoursStartParameter As ObjectParameter = If(hoursStart.HasValue, New ObjectParameter("HoursStart", hoursStart), New ObjectParameter("HoursStart", GetType(Decimal)))

        Dim hoursStopParameter As ObjectParameter = If(hoursStop.HasValue, New ObjectParameter("HoursStop", hoursStop), New ObjectParameter("HoursStop", GetType(Decimal)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("spmCareTime_Insert", careTimeParameter, careTimeCodeParameter, hoursStartParameter, hoursStopParameter)
    End Function

End Class
