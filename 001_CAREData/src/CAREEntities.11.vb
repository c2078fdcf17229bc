' Exposes database function imports as typed methods on the CAREEntities object context, with one
' method per import. Every method follows the same path. It turns each argument into a named
' ObjectParameter, passing a supplied value as is and an absent one as a typed null, then hands
' the full list to ObjectContext.ExecuteFunction under the import's name. Methods with a result
' type return an ObjectResult that streams the rows, and the others return the integer that the
' non-generic ExecuteFunction reports. The methods keep no state of their own beyond the context
' and impose no call order. Option Strict Off allows implicit narrowing conversions and late
' binding throughout the file.
Option Strict Off
Imports System
Imports System.ComponentModel.DataAnnotations
Imports System.ComponentModel.DataAnnotations.Schema
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Infrastructure

Partial Public Class CAREEntities
    Inherits ObjectContext

#Region "Function"
    ''' <summary>
    ''' Calls the "GetDefaultExportFile" import with 32 arguments and returns the string rows it
    ''' yields. Every argument is optional on this side: each one left as Nothing is sent as a typed
    ''' database null instead of being dropped, so the import always receives all 32 parameters. The
    ''' From/To pairs (batch ID, control number, voucher ID, service date, voucher date, check
    ''' number) are built separately, so either end of a range can be given alone. The
    ''' ObjectResult(Of String) can be enumerated only once, so callers that need the strings twice
    ''' should copy them first, for example with ToList.
    ''' </summary>
    Public Overloads Function GetDefaultExportFile(criDivisionID As Nullable(Of Integer), criBatchIDFrom As Nullable(Of Integer), criBatchIDTo As Nullable(Of Integer), criControlNumberFrom As String, criControlNumberTo As String, criVoucherIDFrom As Nullable(Of Integer), criVoucherIDTo As Nullable(Of Integer),
                                                criFamilyID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criProgramID As Nullable(Of Integer), criScheduleID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProviderAPID As String, criProviderCategory As Nullable(Of Byte), criMethodOfPayment As Nullable(Of Byte),
                                                criSpecialistID As Nullable(Of Integer), criServiceDateFrom As Nullable(Of Date), criServiceDateTo As Nullable(Of Date), criVoucherDateFrom As Nullable(Of Date), criVoucherDateTo As Nullable(Of Date), criVoid As Nullable(Of Byte), criExport As Nullable(Of Byte), criDirectDepositExport As Nullable(Of Byte),
                                                criUserID As Nullable(Of Integer), criPayFamily As Nullable(Of Byte), criFixedPayments As Nullable(Of Byte), criBankAccountID As Nullable(Of Integer), criCheckNumberFrom As Nullable(Of Integer), criCheckNumberTo As Nullable(Of Integer), criPrintedCheck As Nullable(Of Byte),
                                                criWarrantNumber As String, criDataSource As Nullable(Of Byte)) As ObjectResult(Of String)
        ' A Nullable(Of Integer) that has a value boxes to a plain Integer. For example,
        ' criDivisionID = 5 produces a parameter named "criDivisionID" holding the Integer 5.
        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            ' Without a value, the (name, Type) constructor makes a parameter that has an Integer
            ' type but a null value. It is sent as NULL rather than 0. The type has to be given
            ' explicitly because a null value carries no type of its own.
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If

        ' Range bounds are independent parameters. For example, criBatchIDFrom = 10 with
        ' criBatchIDTo = Nothing sends 10 and a typed Integer null, and this method does not check
        ' that From is not above To.
        Dim criBatchIDFromParameter As ObjectParameter
        If criBatchIDFrom.HasValue Then
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", criBatchIDFrom)
        Else
            criBatchIDFromParameter = New ObjectParameter("criBatchIDFrom", GetType(Integer))
        End If

        Dim criBatchIDToParameter As ObjectParameter
        If criBatchIDTo.HasValue Then
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", criBatchIDTo)
        Else
            criBatchIDToParameter = New ObjectParameter("criBatchIDTo", GetType(Integer))
        End If

        ' String arguments are tested with IsNot Nothing, not for emptiness. An empty string "" is
        ' therefore sent as an empty string value, and only Nothing becomes a typed String null.
        Dim criControlNumberFromParameter As ObjectParameter
        If criControlNumberFrom IsNot Nothing Then
            criControlNumberFromParameter = New ObjectParameter("criControlNumberFrom", criControlNumberFrom)
        Else
            criControlNumberFromParameter = New ObjectParameter("criControlNumberFrom", GetType(String))
        End If

        Dim criControlNumberToParameter As ObjectParameter
        If criControlNumberTo IsNot Nothing Then
            criControlNumberToParameter = New ObjectParameter("criControlNumberTo", criControlNumberTo)
        Else
            criControlNumberToParameter = New ObjectParameter("criControlNumberTo", GetType(String))
        End If

        ' Voucher IDs form a second Integer range. Like the batch range, each bound is wrapped on
        ' its own and nothing compares the two.
        Dim criVoucherIDFromParameter As ObjectParameter
        If criVoucherIDFrom.HasValue Then
            criVoucherIDFromParameter = New ObjectParameter("criVoucherIDFrom", criVoucherIDFrom)
        Else
            criVoucherIDFromParameter = New ObjectParameter("criVoucherIDFrom", GetType(Integer))
        End If

        Dim criVoucherIDToParameter As ObjectParameter
        If criVoucherIDTo.HasValue Then
            criVoucherIDToParameter = New ObjectParameter("criVoucherIDTo", criVoucherIDTo)
        Else
            criVoucherIDToParameter = New ObjectParameter("criVoucherIDTo", GetType(Integer))
        End If

        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If

        Dim criScheduleIDParameter As ObjectParameter
        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If

        ' criProviderAPID is a String, unlike the Integer criProviderID. It therefore uses the
        ' Nothing test, and its null form is typed as String.
        Dim criProviderAPIDParameter As ObjectParameter
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", GetType(String))
        End If

        ' Both branches give this parameter the Byte type, so the parameter's type stays the same
        ' whether or not a value is supplied. The same holds for every Byte-typed filter below.
        Dim criProviderCategoryParameter As ObjectParameter
        If criProviderCategory.HasValue Then
            criProviderCategoryParameter = New ObjectParameter("criProviderCategory", criProviderCategory)
        Else
            criProviderCategoryParameter = New ObjectParameter("criProviderCategory", GetType(Byte))
        End If

        Dim criMethodOfPaymentParameter As ObjectParameter
        If criMethodOfPayment.HasValue Then
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", criMethodOfPayment)
        Else
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", GetType(Byte))
        End If

        Dim criSpecialistIDParameter As ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", GetType(Integer))
        End If

        ' Date values are forwarded with their time part intact, and no truncation to the day
        ' happens here. For example, a service date of midnight is sent as midnight, and a date
        ' carrying 14:30 is sent as 14:30.
        Dim criServiceDateFromParameter As ObjectParameter
        If criServiceDateFrom.HasValue Then
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", criServiceDateFrom)
        Else
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", GetType(Date))
        End If

        Dim criServiceDateToParameter As ObjectParameter
        If criServiceDateTo.HasValue Then
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", criServiceDateTo)
        Else
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", GetType(Date))
        End If

        Dim criVoucherDateFromParameter As ObjectParameter
        If criVoucherDateFrom.HasValue Then
            criVoucherDateFromParameter = New ObjectParameter("criVoucherDateFrom", criVoucherDateFrom)
        Else
            criVoucherDateFromParameter = New ObjectParameter("criVoucherDateFrom", GetType(Date))
        End If

        Dim criVoucherDateToParameter As ObjectParameter
        If criVoucherDateTo.HasValue Then
            criVoucherDateToParameter = New ObjectParameter("criVoucherDateTo", criVoucherDateTo)
        Else
            criVoucherDateToParameter = New ObjectParameter("criVoucherDateTo", GetType(Date))
        End If

        ' criVoid, criExport and criDirectDepositExport are three consecutive Byte filters. Each
        ' is forwarded unchanged when present and typed as a Byte null when absent.
        Dim criVoidParameter As ObjectParameter
        If criVoid.HasValue Then
            criVoidParameter = New ObjectParameter("criVoid", criVoid)
        Else
            criVoidParameter = New ObjectParameter("criVoid", GetType(Byte))
        End If

        Dim criExportParameter As ObjectParameter
        If criExport.HasValue Then
            criExportParameter = New ObjectParameter("criExport", criExport)
        Else
            criExportParameter = New ObjectParameter("criExport", GetType(Byte))
        End If

        Dim criDirectDepositExportParameter As ObjectParameter
        If criDirectDepositExport.HasValue Then
            criDirectDepositExportParameter = New ObjectParameter("criDirectDepositExport", criDirectDepositExport)
        Else
            criDirectDepositExportParameter = New ObjectParameter("criDirectDepositExport", GetType(Byte))
        End If

        ' criUserID follows the Integer pattern. A value is boxed as an Integer, and Nothing
        ' becomes a typed Integer null.
        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        Dim criPayFamilyParameter As ObjectParameter
        If criPayFamily.HasValue Then
            criPayFamilyParameter = New ObjectParameter("criPayFamily", criPayFamily)
        Else
            criPayFamilyParameter = New ObjectParameter("criPayFamily", GetType(Byte))
        End If

        Dim criFixedPaymentsParameter As ObjectParameter
        If criFixedPayments.HasValue Then
            criFixedPaymentsParameter = New ObjectParameter("criFixedPayments", criFixedPayments)
        Else
            criFixedPaymentsParameter = New ObjectParameter("criFixedPayments", GetType(Byte))
        End If

        ' criBankAccountID is an Integer and is passed independently of the check number range
        ' that follows.
        Dim criBankAccountIDParameter As ObjectParameter
        If criBankAccountID.HasValue Then
            criBankAccountIDParameter = New ObjectParameter("criBankAccountID", criBankAccountID)
        Else
            criBankAccountIDParameter = New ObjectParameter("criBankAccountID", GetType(Integer))
        End If

        ' Check numbers are Integer bounds tested with HasValue, whereas control numbers are
        ' String bounds tested with IsNot Nothing. The two kinds of range therefore treat an empty
        ' input differently: there is no empty Integer, but an empty string is sent as a value.
        Dim criCheckNumberFromParameter As ObjectParameter
        If criCheckNumberFrom.HasValue Then
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", criCheckNumberFrom)
        Else
            criCheckNumberFromParameter = New ObjectParameter("criCheckNumberFrom", GetType(Integer))
        End If

        Dim criCheckNumberToParameter As ObjectParameter
        If criCheckNumberTo.HasValue Then
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", criCheckNumberTo)
        Else
            criCheckNumberToParameter = New ObjectParameter("criCheckNumberTo", GetType(Integer))
        End If

        Dim criPrintedCheckParameter As ObjectParameter
        If criPrintedCheck.HasValue Then
            criPrintedCheckParameter = New ObjectParameter("criPrintedCheck", criPrintedCheck)
        Else
            criPrintedCheckParameter = New ObjectParameter("criPrintedCheck", GetType(Byte))
        End If

        ' criWarrantNumber is a single String, not a range, so only Nothing produces a null; any
        ' other string, including "", is sent as given.
        Dim criWarrantNumberParameter As ObjectParameter
        If criWarrantNumber IsNot Nothing Then
            criWarrantNumberParameter = New ObjectParameter("criWarrantNumber", criWarrantNumber)
        Else
            criWarrantNumberParameter = New ObjectParameter("criWarrantNumber", GetType(String))
        End If

        ' criDataSource is the last of the 32 parameters and the last argument in the
        ' ExecuteFunction call below.
        Dim criDataSourceParameter As ObjectParameter
        If criDataSource.HasValue Then
            criDataSourceParameter = New ObjectParameter("criDataSource", criDataSource)
        Else
            criDataSourceParameter = New ObjectParameter("criDataSource", GetType(Byte))
        End If

        ' The name "GetDefaultExportFile" must match a function import in the model, and each
        ' ObjectParameter name must match that import's parameter names. Renaming either side
        ' alone makes the call fail at run time, not at compile time. The generic overload runs
        ' the call and returns an ObjectResult(Of String) that reads rows as it is enumerated and
        ' holds the underlying reader until it is read through or disposed.
        Return MyBase.ExecuteFunction(Of String)("GetDefaultExportFile", criDivisionIDParameter, criBatchIDFromParameter, criBatchIDToParameter, criControlNumberFromParameter, criControlNumberToParameter, criVoucherIDFromParameter, criVoucherIDToParameter, criFamilyIDParameter, criChildIDParameter, criProgramIDParameter, criScheduleIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderCategoryParameter, criMethodOfPaymentParameter, criSpecialistIDParameter, criServiceDateFromParameter, criServiceDateToParameter, criVoucherDateFromParameter, criVoucherDateToParameter, criVoidParameter, criExportParameter, criDirectDepositExportParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criBankAccountIDParameter, criCheckNumberFromParameter, criCheckNumberToParameter, criPrintedCheckParameter, criWarrantNumberParameter, criDataSourceParameter)
    End Function

    ''' <summary>
    ''' Calls the "lstReport_CARENET" import with a report group ID and a current user ID and
    ''' returns its rows as ReportItem objects. Either argument may be Nothing, in which case it
    ''' reaches the database as a typed Integer null.
    ''' </summary>
    Public Overloads Function lstReport_CARENET(criReportGroupID As Nullable(Of Integer), criCurrentUserID As Nullable(Of Integer)) As ObjectResult(Of ReportItem)
        Dim criReportGroupIDParameter As ObjectParameter
        If criReportGroupID.HasValue Then
            criReportGroupIDParameter = New ObjectParameter("criReportGroupID", criReportGroupID)
        Else
            criReportGroupIDParameter = New ObjectParameter("criReportGroupID", GetType(Integer))
        End If

        ' The current user ID is passed by the caller rather than looked up here, so whatever
        ' value the caller supplies is the one sent.
        Dim criCurrentUserIDParameter As ObjectParameter
        If criCurrentUserID.HasValue Then
            criCurrentUserIDParameter = New ObjectParameter("criCurrentUserID", criCurrentUserID)
        Else
            criCurrentUserIDParameter = New ObjectParameter("criCurrentUserID", GetType(Integer))
        End If

        ' As with the other generic calls, the returned ObjectResult can be enumerated only once.
        ' Callers that bind it to more than one consumer should materialise it first.
        Return MyBase.ExecuteFunction(Of ReportItem)("lstReport_CARENET", criReportGroupIDParameter, criCurrentUserIDParameter)
    End Function

#End Region


#Region "Function"
    ''' <summary>
    ''' Runs "spmChildAbsence_Delete" for a single absence ID and returns the integer from the
    ''' non-generic ExecuteFunction, which is the count of rows the call reports as affected.
    ''' </summary>
    Public Overloads Function spmChildAbsence_Delete(criChildAbsenceID As Nullable(Of Integer)) As Integer
        Dim criChildAbsenceIDParameter As ObjectParameter
        If criChildAbsenceID.HasValue Then
            criChildAbsenceIDParameter = New ObjectParameter("criChildAbsenceID", criChildAbsenceID)
        Else
            ' A missing ID does not stop the call. The delete still executes, with a typed Integer
            ' null, because this method does no validation before calling the database.
            criChildAbsenceIDParameter = New ObjectParameter("criChildAbsenceID", GetType(Integer))
        End If

        ' No result type is given, so no rows are read back. The caller learns only the
        ' affected-row count that ExecuteFunction returns.
        Return MyBase.ExecuteFunction("spmChildAbsence_Delete", criChildAbsenceIDParameter)
    End Function

    ''' <summary>
    ''' Runs "spmChildAbsence_Insert" with the absence type, child, start and stop dates, and the
    ''' entry user and entry date, and returns the procedure's results as nullable integers. The
    ''' caller obtains the value by enumerating the ObjectResult, for example with FirstOrDefault.
    ''' Because the element type is Nullable(Of Integer), a NULL in the result arrives as Nothing
    ''' rather than raising an error.
    ''' </summary>
    Public Overloads Function spmChildAbsence_Insert(criAbsenceTypeID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criEntryUserID As Nullable(Of Integer), criEntryDate As Nullable(Of Date)) As ObjectResult(Of Nullable(Of Integer))
        Dim criAbsenceTypeIDParameter As ObjectParameter
        If criAbsenceTypeID.HasValue Then
            criAbsenceTypeIDParameter = New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID)
        Else
            criAbsenceTypeIDParameter = New ObjectParameter("criAbsenceTypeID", GetType(Integer))
        End If
        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If
        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(Date))
        End If
        ' The start and stop dates are wrapped independently. A stop date earlier than the start
        ' date, or a missing stop date, is sent as given.
        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(Date))
        End If
        Dim criEntryUserIDParameter As ObjectParameter
        If criEntryUserID.HasValue Then
            criEntryUserIDParameter = New ObjectParameter("criEntryUserID", criEntryUserID)
        Else
            criEntryUserIDParameter = New ObjectParameter("criEntryUserID", GetType(Integer))
        End If
        ' The entry date comes from the caller and is not taken from the clock here. Passing
        ' Nothing sends a null date instead of the current time.
        Dim criEntryDateParameter As ObjectParameter
        If criEntryDate.HasValue Then
            criEntryDateParameter = New ObjectParameter("criEntryDate", criEntryDate)
        Else
            criEntryDateParameter = New ObjectParameter("criEntryDate", GetType(Date))
        End If
        ' The six parameters are listed in the same order as the method's arguments. Their names,
        ' not their positions, must agree with the import's parameter names.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("spmChildAbsence_Insert", criAbsenceTypeIDParameter, criChildIDParameter, criStartDateParameter, criStopDateParameter, criEntryUserIDParameter, criEntryDateParameter)
    End Function

    ''' <summary>
    ''' Runs "spmChildAbsence_Update". It takes the insert's fields plus criChildAbsenceID at the
    ''' front, and it uses criUpdateUserID and criUpdateDate in place of the entry pair. Like the
    ''' delete, it returns only the affected-row count and reads nothing back.
    ''' </summary>
    Public Overloads Function spmChildAbsence_Update(criChildAbsenceID As Nullable(Of Integer), criAbsenceTypeID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criStartDate As Nullable(Of Date), criStopDate As Nullable(Of Date), criUpdateUserID As Nullable(Of Integer), criUpdateDate As Nullable(Of Date)) As Integer
        ' criChildAbsenceID comes first and is wrapped like the other Integers, so a missing ID is
        ' sent as a typed null rather than being rejected here.
        Dim criChildAbsenceIDParameter As ObjectParameter
        If criChildAbsenceID.HasValue Then
            criChildAbsenceIDParameter = New ObjectParameter("criChildAbsenceID", criChildAbsenceID)
        Else
            criChildAbsenceIDParameter = New ObjectParameter("criChildAbsenceID", GetType(Integer))
        End If
        Dim criAbsenceTypeIDParameter As ObjectParameter
        If criAbsenceTypeID.HasValue Then
            criAbsenceTypeIDParameter = New ObjectParameter("criAbsenceTypeID", criAbsenceTypeID)
        Else
            criAbsenceTypeIDParameter = New ObjectParameter("criAbsenceTypeID", GetType(Integer))
        End If
        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If
        Dim criStartDateParameter As ObjectParameter
        If criStartDate.HasValue Then
            criStartDateParameter = New ObjectParameter("criStartDate", criStartDate)
        Else
            criStartDateParameter = New ObjectParameter("criStartDate", GetType(Date))
        End If
        Dim criStopDateParameter As ObjectParameter
        If criStopDate.HasValue Then
            criStopDateParameter = New ObjectParameter("criStopDate", criStopDate)
        Else
            criStopDateParameter = New ObjectParameter("criStopDate", GetType(Date))
        End If
        Dim criUpdateUserIDParameter As ObjectParameter
        If criUpdateUserID.HasValue Then
            criUpdateUserIDParameter = New ObjectParameter("criUpdateUserID", criUpdateUserID)
        Else
            criUpdateUserIDParameter = New ObjectParameter("criUpdateUserID", GetType(Integer))
        End If
        ' The update date is caller-supplied in the same way as the insert's entry date, and
        ' Nothing sends a null date.
        Dim criUpdateDateParameter As ObjectParameter
        If criUpdateDate.HasValue Then
            criUpdateDateParameter = New ObjectParameter("criUpdateDate", criUpdateDate)
        Else
            criUpdateDateParameter = New ObjectParameter("criUpdateDate", GetType(Date))
        End If
        ' A count of 0 from this call is returned to the caller unchanged. This method does not
        ' turn it into an error.
        Return MyBase.ExecuteFunction("spmChildAbsence_Update", criChildAbsenceIDParameter, criAbsenceTypeIDParameter, criChildIDParameter, criStartDateParameter, criStopDateParameter, criUpdateUserIDParameter, criUpdateDateParameter)
    End Function

    ''' <summary>
    ''' Runs "sfrmProviderPaymentQueue_lstSummary" with 25 arguments covering filters, a sort
    ''' choice, paging and a debug flag. It uses the non-generic ExecuteFunction, so it returns the
    ''' integer count that ExecuteFunction reports rather than a row set, and no result rows are
    ''' materialised by this method.
    ''' </summary>
    Public Overloads Function sfrmProviderPaymentQueue_lstSummary(criDivisionID As Nullable(Of Integer), criControlNumberFrom As String, criControlNumberTo As String, criServiceDateFrom As Nullable(Of Date), criServiceDateTo As Nullable(Of Date), criDateSubmittedFrom As Nullable(Of Date), criDateSubmittedTo As Nullable(Of Date),
                                                               criProgramID As Nullable(Of Integer), criProgramGroupID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProviderAPID As String, criMethodOfPayment As Nullable(Of Byte), criProviderTypeID As Nullable(Of Integer), criChildID As Nullable(Of Integer),
                                                               criFamilyID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criUserID As Nullable(Of Integer), criPayFamily As Nullable(Of Byte), criFixedPayments As Nullable(Of Byte), criOnHold As Nullable(Of Byte), criSortBy As Nullable(Of Integer),
                                                               criVoucherDate As Nullable(Of Date), criPageNumber As Nullable(Of Integer), criRecordsPerPage As Nullable(Of Integer), criDebug As Nullable(Of Boolean)) As Integer
        ' The parameter set differs from GetDefaultExportFile. It adds a date-submitted range, a
        ' program group, a provider type, an on-hold flag, sorting, a single voucher date, paging
        ' and debug, and it drops the batch, voucher ID, check number and warrant filters. Blocks
        ' therefore cannot be copied between the two methods without checking the import's
        ' parameters.
        Dim criDivisionIDParameter As ObjectParameter
        If criDivisionID.HasValue Then
            criDivisionIDParameter = New ObjectParameter("criDivisionID", criDivisionID)
        Else
            criDivisionIDParameter = New ObjectParameter("criDivisionID", GetType(Integer))
        End If
        Dim criControlNumberFromParameter As ObjectParameter
        If criControlNumberFrom IsNot Nothing Then
            criControlNumberFromParameter = New ObjectParameter("criControlNumberFrom", criControlNumberFrom)
        Else
            criControlNumberFromParameter = New ObjectParameter("criControlNumberFrom", GetType(String))
        End If
        Dim criControlNumberToParameter As ObjectParameter
        If criControlNumberTo IsNot Nothing Then
            criControlNumberToParameter = New ObjectParameter("criControlNumberTo", criControlNumberTo)
        Else
            criControlNumberToParameter = New ObjectParameter("criControlNumberTo", GetType(String))
        End If
        Dim criServiceDateFromParameter As ObjectParameter
        If criServiceDateFrom.HasValue Then
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", criServiceDateFrom)
        Else
            criServiceDateFromParameter = New ObjectParameter("criServiceDateFrom", GetType(Date))
        End If
        Dim criServiceDateToParameter As ObjectParameter
        If criServiceDateTo.HasValue Then
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", criServiceDateTo)
        Else
            criServiceDateToParameter = New ObjectParameter("criServiceDateTo", GetType(Date))
        End If
        ' The date-submitted range follows the same rule as the service date range: each bound is
        ' wrapped on its own, time of day included.
        Dim criDateSubmittedFromParameter As ObjectParameter
        If criDateSubmittedFrom.HasValue Then
            criDateSubmittedFromParameter = New ObjectParameter("criDateSubmittedFrom", criDateSubmittedFrom)
        Else
            criDateSubmittedFromParameter = New ObjectParameter("criDateSubmittedFrom", GetType(Date))
        End If
        Dim criDateSubmittedToParameter As ObjectParameter
        If criDateSubmittedTo.HasValue Then
            criDateSubmittedToParameter = New ObjectParameter("criDateSubmittedTo", criDateSubmittedTo)
        Else
            criDateSubmittedToParameter = New ObjectParameter("criDateSubmittedTo", GetType(Date))
        End If
        Dim criProgramIDParameter As ObjectParameter
        If criProgramID.HasValue Then
            criProgramIDParameter = New ObjectParameter("criProgramID", criProgramID)
        Else
            criProgramIDParameter = New ObjectParameter("criProgramID", GetType(Integer))
        End If
        Dim criProgramGroupIDParameter As ObjectParameter
        If criProgramGroupID.HasValue Then
            criProgramGroupIDParameter = New ObjectParameter("criProgramGroupID", criProgramGroupID)
        Else
            criProgramGroupIDParameter = New ObjectParameter("criProgramGroupID", GetType(Integer))
        End If
        Dim criProviderIDParameter As ObjectParameter
        If criProviderID.HasValue Then
            criProviderIDParameter = New ObjectParameter("criProviderID", criProviderID)
        Else
            criProviderIDParameter = New ObjectParameter("criProviderID", GetType(Integer))
        End If
        Dim criProviderAPIDParameter As ObjectParameter
        If criProviderAPID IsNot Nothing Then
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", criProviderAPID)
        Else
            criProviderAPIDParameter = New ObjectParameter("criProviderAPID", GetType(String))
        End If
        Dim criMethodOfPaymentParameter As ObjectParameter
        If criMethodOfPayment.HasValue Then
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", criMethodOfPayment)
        Else
            criMethodOfPaymentParameter = New ObjectParameter("criMethodOfPayment", GetType(Byte))
        End If
        ' criProviderTypeID is an Integer filter, while GetDefaultExportFile takes
        ' criProviderCategory as a Byte. The two are separate parameters with different types.
        Dim criProviderTypeIDParameter As ObjectParameter
        If criProviderTypeID.HasValue Then
            criProviderTypeIDParameter = New ObjectParameter("criProviderTypeID", criProviderTypeID)
        Else
            criProviderTypeIDParameter = New ObjectParameter("criProviderTypeID", GetType(Integer))
        End If
        Dim criChildIDParameter As ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New ObjectParameter("criChildID", GetType(Integer))
        End If
        Dim criFamilyIDParameter As ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If
        Dim criSpecialistIDParameter As ObjectParameter
        If criSpecialistID.HasValue Then
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", criSpecialistID)
        Else
            criSpecialistIDParameter = New ObjectParameter("criSpecialistID", GetType(Integer))
        End If
        Dim criUserIDParameter As ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If
        Dim criPayFamilyParameter As ObjectParameter
        If criPayFamily.HasValue Then
            criPayFamilyParameter = New ObjectParameter("criPayFamily", criPayFamily)
        Else
            criPayFamilyParameter = New ObjectParameter("criPayFamily", GetType(Byte))
        End If
        Dim criFixedPaymentsParameter As ObjectParameter
        If criFixedPayments.HasValue Then
            criFixedPaymentsParameter = New ObjectParameter("criFixedPayments", criFixedPayments)
        Else
            criFixedPaymentsParameter = New ObjectParameter("criFixedPayments", GetType(Byte))
        End If
        ' criOnHold is a Byte filter that is present only in this method, and it follows the same
        ' typed-null rule as the other Byte filters.
        Dim criOnHoldParameter As ObjectParameter
        If criOnHold.HasValue Then
            criOnHoldParameter = New ObjectParameter("criOnHold", criOnHold)
        Else
            criOnHoldParameter = New ObjectParameter("criOnHold", GetType(Byte))
        End If
        ' criSortBy is forwarded as a plain Integer, and no default sort is chosen here, so
        ' Nothing sends a typed null.
        Dim criSortByParameter As ObjectParameter
        If criSortBy.HasValue Then
            criSortByParameter = New ObjectParameter("criSortBy", criSortBy)
        Else
            criSortByParameter = New ObjectParameter("criSortBy", GetType(Integer))
        End If
        Dim criVoucherDateParameter As ObjectParameter
        If criVoucherDate.HasValue Then
            criVoucherDateParameter = New ObjectParameter("criVoucherDate", criVoucherDate)
        Else
            criVoucherDateParameter = New ObjectParameter("criVoucherDate", GetType(Date))
        End If
        ' Paging values are forwarded untouched. For example, page 3 with 50 records per page is
        ' sent as 3 and 50, and no row offset is computed in this method.
        Dim criPageNumberParameter As ObjectParameter
        If criPageNumber.HasValue Then
            criPageNumberParameter = New ObjectParameter("criPageNumber", criPageNumber)
        Else
            criPageNumberParameter = New ObjectParameter("criPageNumber", GetType(Integer))
        End If
        Dim criRecordsPerPageParameter As ObjectParameter
        If criRecordsPerPage.HasValue Then
            criRecordsPerPageParameter = New ObjectParameter("criRecordsPerPage", criRecordsPerPage)
        Else
            criRecordsPerPageParameter = New ObjectParameter("criRecordsPerPage", GetType(Integer))
        End If
        ' criDebug is the only Boolean parameter in the file. Its null form therefore uses
        ' GetType(Boolean), and True or False is boxed as a Boolean.
        Dim criDebugParameter As ObjectParameter
        If criDebug.HasValue Then
            criDebugParameter = New ObjectParameter("criDebug", criDebug)
        Else
            criDebugParameter = New ObjectParameter("criDebug", GetType(Boolean))
        End If
        ' The 25 parameters are passed under the import name
        ' "sfrmProviderPaymentQueue_lstSummary". Because this is the non-generic overload, the
        ' returned Integer is the reported count, and any rows the call produces are not returned
        ' through this method.
        Return MyBase.ExecuteFunction("sfrmProviderPaymentQueue_lstSummary", criDivisionIDParameter, criControlNumberFromParameter, criControlNumberToParameter, criServiceDateFromParameter, criServiceDateToParameter, criDateSubmittedFromParameter, criDateSubmittedToParameter, criProgramIDParameter, criProgramGroupIDParameter, criProviderIDParameter, criProviderAPIDParameter, criMethodOfPaymentParameter, criProviderTypeIDParameter, criChildIDParameter, criFamilyIDParameter, criSpecialistIDParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criOnHoldParameter, criSortByParameter, criVoucherDateParameter, criPageNumberParameter, criRecordsPerPageParameter, criDebugParameter)
    End Function

#End Region

End Class
