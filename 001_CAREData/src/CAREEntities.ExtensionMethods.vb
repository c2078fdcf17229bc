' Adds typed wrappers to the CAREEntities object context that call stored-procedure function
' imports declared in the entity model. Each method turns its optional arguments into
' ObjectParameter instances and sends a typed database null for any argument that has no value. It
' then passes the function import name and those parameters to the base
' ObjectContext.ExecuteFunction. Several wrappers come in pairs: one uses the default merge option
' and the other takes a MergeOption that controls how returned entities join this context's
' tracked state. All return a streamed ObjectResult except
' CopyHolidaysToProviderNonOperationalDays, which returns an Integer row count.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects
Imports System.Data.SqlClient
Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the FamilyComplianceTaskList function import and materializes its rows as
    ''' ComplianceTask objects tracked with the default AppendOnly merge option. Both filters are
    ''' optional: FamilyComplianceTaskList(5, Nothing) sends criFamilyReminderID = 5 and criAssigned
    ''' as a Boolean-typed null, and the procedure decides what a null filter means.
    ''' </summary>
    Public Function FamilyComplianceTaskList(criFamilyReminderID As Nullable(Of Integer), criAssigned As Nullable(Of Boolean)) As ObjectResult(Of ComplianceTask)

        Dim criFamilyReminderIDParameter As ObjectParameter
        ' HasValue chooses between the value constructor and the type-only constructor. The value
        ' constructor cannot take Nothing, so a missing argument becomes a parameter that carries
        ' only its type and reaches the database as null.
        If criFamilyReminderID.HasValue Then
            criFamilyReminderIDParameter = New ObjectParameter("criFamilyReminderID", criFamilyReminderID)
        Else
            ' This type must match the parameter type that the function import declares, so that
            ' null calls and calls with a value send the same kind of parameter.
            criFamilyReminderIDParameter = New ObjectParameter("criFamilyReminderID", GetType(Integer))
        End If

        Dim criAssignedParameter As ObjectParameter
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            ' criAssigned is a Boolean here, while the document-list wrappers below send it as a
            ' Byte. Each wrapper must use the type that its own function import declares.
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Boolean))
        End If

        ' The function import name and the ObjectParameter names must match the model exactly, and
        ' a mismatch fails at run time rather than at compile time. The ObjectResult streams from
        ' the executed command and can be enumerated only once, so copy it with ToList if the rows
        ' are needed twice.
        Return MyBase.ExecuteFunction(Of ComplianceTask)("FamilyComplianceTaskList", criFamilyReminderIDParameter, criAssignedParameter)

    End Function

    ''' <summary>
    ''' Same call as the overload above, but the caller picks the MergeOption. For example,
    ''' NoTracking reads ComplianceTask rows without attaching them to the context, and
    ''' OverwriteChanges refreshes entities that are already tracked with the database values.
    ''' </summary>
    Public Function FamilyComplianceTaskList(criFamilyReminderID As Nullable(Of Integer), criAssigned As Nullable(Of Boolean), mergeOption As MergeOption) As ObjectResult(Of ComplianceTask)

        Dim criFamilyReminderIDParameter As ObjectParameter
        If criFamilyReminderID.HasValue Then
            criFamilyReminderIDParameter = New ObjectParameter("criFamilyReminderID", criFamilyReminderID)
        Else
            criFamilyReminderIDParameter = New ObjectParameter("criFamilyReminderID", GetType(Integer))
        End If

        Dim criAssignedParameter As ObjectParameter
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Boolean))
        End If

        ' mergeOption comes before the parameters because ExecuteFunction takes it as a separate
        ' argument ahead of its ParamArray of ObjectParameter.
        Return MyBase.ExecuteFunction(Of ComplianceTask)("FamilyComplianceTaskList", mergeOption, criFamilyReminderIDParameter, criAssignedParameter)

    End Function

    ''' <summary>
    ''' Returns the required-document rows for one provider documentation request. The If operator
    ''' evaluates only the chosen branch, so this one-line form behaves the same as the If...Else
    ''' blocks in the compliance-task wrappers.
    ''' </summary>
    Public Function ProviderRequestForDocumentation_RequiredDocumentList(criProviderRequestForDocumentationID As Nullable(Of Integer), criAssigned As Nullable(Of Byte)) As ObjectResult(Of ProviderRequiredDocument)
        Dim criProviderRequestForDocumentationIDParameter As ObjectParameter = If(criProviderRequestForDocumentationID.HasValue, New ObjectParameter("criProviderRequestForDocumentationID", criProviderRequestForDocumentationID), New ObjectParameter("criProviderRequestForDocumentationID", GetType(Integer)))

        ' criAssigned is a Byte here, so any value from 0 to 255 is forwarded unchanged; nothing
        ' in this method limits it to 0 or 1.
        Dim criAssignedParameter As ObjectParameter = If(criAssigned.HasValue, New ObjectParameter("criAssigned", criAssigned), New ObjectParameter("criAssigned", GetType(Byte)))

        Return MyBase.ExecuteFunction(Of ProviderRequiredDocument)("ProviderRequestForDocumentation_RequiredDocumentList", criProviderRequestForDocumentationIDParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Merge-option variant of the previous method. Its parameter building is duplicated line for
    ''' line, so a change to a parameter name or type must be made in both methods.
    ''' </summary>
    Public Function ProviderRequestForDocumentation_RequiredDocumentList(criProviderRequestForDocumentationID As Nullable(Of Integer), criAssigned As Nullable(Of Byte), mergeOption As MergeOption) As ObjectResult(Of ProviderRequiredDocument)
        Dim criProviderRequestForDocumentationIDParameter As ObjectParameter = If(criProviderRequestForDocumentationID.HasValue, New ObjectParameter("criProviderRequestForDocumentationID", criProviderRequestForDocumentationID), New ObjectParameter("criProviderRequestForDocumentationID", GetType(Integer)))

        Dim criAssignedParameter As ObjectParameter = If(criAssigned.HasValue, New ObjectParameter("criAssigned", criAssigned), New ObjectParameter("criAssigned", GetType(Byte)))

        Return MyBase.ExecuteFunction(Of ProviderRequiredDocument)("ProviderRequestForDocumentation_RequiredDocumentList", mergeOption, criProviderRequestForDocumentationIDParameter, criAssignedParameter)
    End Function
    ''' <summary>
    ''' Calls a function import that materializes no rows. The non-generic ExecuteFunction runs the
    ''' procedure and returns the rows-affected count reported by the database, so no MergeOption
    ''' overload is needed.
    ''' </summary>
    Public Function CopyHolidaysToProviderNonOperationalDays(criProviderID As Nullable(Of Integer), criHolidayFrom As Nullable(Of Date), criHolidayTo As Nullable(Of Date), criClassroomID As Nullable(Of Integer), criPay As Nullable(Of Boolean)) As Integer
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))

        ' Both dates are sent as full Date values, including the time part. This code does not
        ' check that criHolidayFrom comes before criHolidayTo, so any range rule is left to the
        ' procedure.
        Dim criHolidayFromParameter As ObjectParameter = If(criHolidayFrom.HasValue, New ObjectParameter("criHolidayFrom", criHolidayFrom), New ObjectParameter("criHolidayFrom", GetType(Date)))

        Dim criHolidayToParameter As ObjectParameter = If(criHolidayTo.HasValue, New ObjectParameter("criHolidayTo", criHolidayTo), New ObjectParameter("criHolidayTo", GetType(Date)))

        ' Passing Nothing sends a null Integer rather than leaving the parameter out, so the
        ' procedure receives all five arguments on every call.
        Dim criClassroomIDParameter As ObjectParameter = If(criClassroomID.HasValue, New ObjectParameter("criClassroomID", criClassroomID), New ObjectParameter("criClassroomID", GetType(Integer)))

        Dim criPayParameter As ObjectParameter = If(criPay.HasValue, New ObjectParameter("criPay", criPay), New ObjectParameter("criPay", GetType(Boolean)))

        ' The arguments are listed in the same order as the method signature; keep this list in
        ' step with the signature when adding a parameter.
        Return MyBase.ExecuteFunction("CopyHolidaysToProviderNonOperationalDays", criProviderIDParameter, criHolidayFromParameter, criHolidayToParameter, criClassroomIDParameter, criPayParameter)
    End Function

    ''' <summary>
    ''' Single-argument wrapper that returns FamilyIncomeExceedsMaxPercent_Result rows. If
    ''' criIncomeFeeID is Nothing, the procedure receives an Integer-typed null.
    ''' </summary>
    Public Function FamilyIncomeExceedsMaxPercent(criIncomeFeeID As Nullable(Of Integer)) As ObjectResult(Of FamilyIncomeExceedsMaxPercent_Result)
        Dim criIncomeFeeIDParameter As ObjectParameter = If(criIncomeFeeID.HasValue, New ObjectParameter("criIncomeFeeID", criIncomeFeeID), New ObjectParameter("criIncomeFeeID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of FamilyIncomeExceedsMaxPercent_Result)("FamilyIncomeExceedsMaxPercent", criIncomeFeeIDParameter)
    End Function

    ''' <summary>
    ''' The ObjectResult(Of String) carries one string column. To read one memo, take the first
    ''' element, for example with FirstOrDefault, which gives Nothing when the procedure returns no
    ''' row.
    ''' </summary>
    Public Function GetScheduleMemoForYoungestChildForFamilyNOA(criFamilyID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date)) As ObjectResult(Of String)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Return MyBase.ExecuteFunction(Of String)("GetScheduleMemoForYoungestChildForFamilyNOA", criFamilyIDParameter, criEffectiveDateParameter)
    End Function
    ''' <summary>
    ''' Three optional filters, each turned into a parameter on its own. For example, (12, 1,
    ''' Nothing) sends criFamilyRequestForDocumentationID = 12, criLanguage = 1, and criAssigned as
    ''' a Byte-typed null.
    ''' </summary>
    Public Function FamilyRequestDocumentation_RequiredDocuments(criFamilyRequestForDocumentationID As Nullable(Of Integer), criLanguage As Nullable(Of Byte), criAssigned As Nullable(Of Byte)) As ObjectResult(Of FamilyRequiredDocument)
        ' The three parameters are declared first, and each is assigned on exactly one branch
        ' below, so none reaches ExecuteFunction unassigned.
        Dim criFamilyRequestForDocumentationIDParameter As ObjectParameter
        Dim criLanguageParameter As ObjectParameter
        Dim criAssignedParameter As ObjectParameter
        If criFamilyRequestForDocumentationID.HasValue Then
            criFamilyRequestForDocumentationIDParameter = New ObjectParameter("criFamilyRequestForDocumentationID", criFamilyRequestForDocumentationID)
        Else
            criFamilyRequestForDocumentationIDParameter = New ObjectParameter("criFamilyRequestForDocumentationID", GetType(Integer))
        End If
        If criLanguage.HasValue Then
            criLanguageParameter = New ObjectParameter("criLanguage", criLanguage)
        Else
            criLanguageParameter = New ObjectParameter("criLanguage", GetType(Byte))
        End If
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Byte))
        End If
        Return MyBase.ExecuteFunction(Of FamilyRequiredDocument)("FamilyRequestDocumentation_RequiredDocuments", criFamilyRequestForDocumentationIDParameter, criLanguageParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Merge-option counterpart of the method above, with identical parameter handling; changes to
    ''' either method must be mirrored in the other.
    ''' </summary>
    Public Function FamilyRequestDocumentation_RequiredDocuments(criFamilyRequestForDocumentationID As Nullable(Of Integer), criLanguage As Nullable(Of Byte), criAssigned As Nullable(Of Byte), mergeOption As MergeOption) As ObjectResult(Of FamilyRequiredDocument)
        Dim criFamilyRequestForDocumentationIDParameter As ObjectParameter
        Dim criLanguageParameter As ObjectParameter
        Dim criAssignedParameter As ObjectParameter
        If criFamilyRequestForDocumentationID.HasValue Then
            criFamilyRequestForDocumentationIDParameter = New ObjectParameter("criFamilyRequestForDocumentationID", criFamilyRequestForDocumentationID)
        Else
            criFamilyRequestForDocumentationIDParameter = New ObjectParameter("criFamilyRequestForDocumentationID", GetType(Integer))
        End If
        If criLanguage.HasValue Then
            criLanguageParameter = New ObjectParameter("criLanguage", criLanguage)
        Else
            criLanguageParameter = New ObjectParameter("criLanguage", GetType(Byte))
        End If
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Byte))
        End If
        Return MyBase.ExecuteFunction(Of FamilyRequiredDocument)("FamilyRequestDocumentation_RequiredDocuments", mergeOption, criFamilyRequestForDocumentationIDParameter, criLanguageParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Passes six food-program inputs to the FamilyIncomeFeeFoodProgramEligibility function import
    ''' and returns its single string column. No value is checked here, so any size, income total or
    ''' flag, including null, is forwarded exactly as given.
    ''' </summary>
    Public Function FamilyIncomeFeeFoodProgramEligibility(criIncomeFeeID As Nullable(Of Integer), criFoodProgramCertDate As Nullable(Of Date), criFoodProgramSize As Nullable(Of Integer), criFoodProgramIncomeTotal As Nullable(Of Decimal), criTemp As Nullable(Of Boolean), criWaiveFoodProgramEligibility As Nullable(Of Boolean)) As ObjectResult(Of String)
        Dim criIncomeFeeIDParameter As ObjectParameter = If(criIncomeFeeID.HasValue, New ObjectParameter("criIncomeFeeID", criIncomeFeeID), New ObjectParameter("criIncomeFeeID", GetType(Integer)))

        Dim criFoodProgramCertDateParameter As ObjectParameter = If(criFoodProgramCertDate.HasValue, New ObjectParameter("criFoodProgramCertDate", criFoodProgramCertDate), New ObjectParameter("criFoodProgramCertDate", GetType(Date)))

        Dim criFoodProgramSizeParameter As ObjectParameter = If(criFoodProgramSize.HasValue, New ObjectParameter("criFoodProgramSize", criFoodProgramSize), New ObjectParameter("criFoodProgramSize", GetType(Integer)))

        ' criFoodProgramIncomeTotal is sent as Decimal, so the amount keeps its exact decimal
        ' digits instead of going through floating point.
        Dim criFoodProgramIncomeTotalParameter As ObjectParameter = If(criFoodProgramIncomeTotal.HasValue, New ObjectParameter("criFoodProgramIncomeTotal", criFoodProgramIncomeTotal), New ObjectParameter("criFoodProgramIncomeTotal", GetType(Decimal)))

        Dim criTempParameter As ObjectParameter = If(criTemp.HasValue, New ObjectParameter("criTemp", criTemp), New ObjectParameter("criTemp", GetType(Boolean)))

        ' The two Boolean flags are separate parameters. Leaving criWaiveFoodProgramEligibility as
        ' Nothing sends null, which reaches the database as a different value from False.
        Dim criWaiveFoodProgramEligibilityParameter As ObjectParameter = If(criWaiveFoodProgramEligibility.HasValue, New ObjectParameter("criWaiveFoodProgramEligibility", criWaiveFoodProgramEligibility), New ObjectParameter("criWaiveFoodProgramEligibility", GetType(Boolean)))

        Return MyBase.ExecuteFunction(Of String)("FamilyIncomeFeeFoodProgramEligibility", criIncomeFeeIDParameter, criFoodProgramCertDateParameter, criFoodProgramSizeParameter, criFoodProgramIncomeTotalParameter, criTempParameter, criWaiveFoodProgramEligibilityParameter)
    End Function

    ''' <summary>
    ''' Returns ProviderRequiredDocument rows like
    ''' ProviderRequestForDocumentation_RequiredDocumentList, but keyed by criCertificateID and
    ''' through a different function import.
    ''' </summary>
    Public Function ScheduleProviderRequestDocumentation_RequiredDocuments(criCertificateID As Nullable(Of Integer), criAssigned As Nullable(Of Byte)) As ObjectResult(Of ProviderRequiredDocument)
        Dim criCertificateIDParameter As ObjectParameter = If(criCertificateID.HasValue, New ObjectParameter("criCertificateID", criCertificateID), New ObjectParameter("criCertificateID", GetType(Integer)))

        Dim criAssignedParameter As ObjectParameter = If(criAssigned.HasValue, New ObjectParameter("criAssigned", criAssigned), New ObjectParameter("criAssigned", GetType(Byte)))

        Return MyBase.ExecuteFunction(Of ProviderRequiredDocument)("ScheduleProviderRequestDocumentation_RequiredDocuments", criCertificateIDParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Merge-option variant. With AppendOnly or OverwriteChanges, rows whose keys match entities
    ''' this context already tracks resolve to those existing instances, and OverwriteChanges also
    ''' replaces their current values with the database values.
    ''' </summary>
    Public Function ScheduleProviderRequestDocumentation_RequiredDocuments(criCertificateID As Nullable(Of Integer), criAssigned As Nullable(Of Byte), mergeOption As MergeOption) As ObjectResult(Of ProviderRequiredDocument)
        Dim criCertificateIDParameter As ObjectParameter = If(criCertificateID.HasValue, New ObjectParameter("criCertificateID", criCertificateID), New ObjectParameter("criCertificateID", GetType(Integer)))

        Dim criAssignedParameter As ObjectParameter = If(criAssigned.HasValue, New ObjectParameter("criAssigned", criAssigned), New ObjectParameter("criAssigned", GetType(Byte)))

        Return MyBase.ExecuteFunction(Of ProviderRequiredDocument)("ScheduleProviderRequestDocumentation_RequiredDocuments", mergeOption, criCertificateIDParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Sends eleven certificate arguments to the InsertCertificate function import and returns its
    ''' single nullable Integer column. The procedure runs when ExecuteFunction is called, but the
    ''' ObjectResult must still be enumerated, for example with FirstOrDefault, to read the value.
    ''' That value is Nothing both when no row comes back and when the column itself is null.
    ''' </summary>
    Public Function InsertCertificate(criScheduleID As Integer?, criCreationDate As Date?, criEffectiveDate As Date?, criRequireActiveSchedule As Boolean?, criNotes As String, criTypeID As Byte?, criPrintAddress As Byte?, criSpanish As Boolean?, criAmendment As Boolean?, criIncludeAllChildren As Boolean?, criUserID As Integer?) As ObjectResult(Of Integer?)
        ' All eleven parameters are declared first, and each is filled by its own If block below,
        ' in the same order as the argument list passed to ExecuteFunction.
        Dim criScheduleIDParameter As ObjectParameter
        Dim criCreationDateParameter As ObjectParameter
        Dim criEffectiveDateParameter As ObjectParameter
        Dim criRequireActiveScheduleParameter As ObjectParameter
        Dim criNotesParameter As ObjectParameter
        Dim criTypeIDParameter As ObjectParameter
        Dim criPrintAddressParameter As ObjectParameter
        Dim criSpanishParameter As ObjectParameter
        Dim criAmendmentParameter As ObjectParameter
        Dim criIncludeAllChildrenParameter As ObjectParameter
        Dim criUserIDParameter As ObjectParameter

        If criScheduleID.HasValue Then
            criScheduleIDParameter = New ObjectParameter("criScheduleID", criScheduleID)
        Else
            criScheduleIDParameter = New ObjectParameter("criScheduleID", GetType(Integer))
        End If

        If criCreationDate.HasValue Then
            criCreationDateParameter = New ObjectParameter("criCreationDate", criCreationDate)
        Else
            criCreationDateParameter = New ObjectParameter("criCreationDate", GetType(Date))
        End If

        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New ObjectParameter("criEffectiveDate", GetType(Date))
        End If

        If criRequireActiveSchedule.HasValue Then
            criRequireActiveScheduleParameter = New ObjectParameter("criRequireActiveSchedule", criRequireActiveSchedule)
        Else
            criRequireActiveScheduleParameter = New ObjectParameter("criRequireActiveSchedule", GetType(Boolean))
        End If

        ' criNotes is a String, a reference type, so a missing value is tested with IsNot Nothing
        ' instead of HasValue. An empty string is not Nothing, so it is sent as an empty value
        ' rather than as null.
        If criNotes IsNot Nothing Then
            criNotesParameter = New ObjectParameter("criNotes", criNotes)
        Else
            criNotesParameter = New ObjectParameter("criNotes", GetType(String))
        End If

        ' criTypeID and criPrintAddress are both Byte values forwarded as given, so the Byte range
        ' of 0 to 255 is the only limit this code places on them.
        If criTypeID.HasValue Then
            criTypeIDParameter = New ObjectParameter("criTypeID", criTypeID)
        Else
            criTypeIDParameter = New ObjectParameter("criTypeID", GetType(Byte))
        End If

        If criPrintAddress.HasValue Then
            criPrintAddressParameter = New ObjectParameter("criPrintAddress", criPrintAddress)
        Else
            criPrintAddressParameter = New ObjectParameter("criPrintAddress", GetType(Byte))
        End If

        If criSpanish.HasValue Then
            criSpanishParameter = New ObjectParameter("criSpanish", criSpanish)
        Else
            criSpanishParameter = New ObjectParameter("criSpanish", GetType(Boolean))
        End If

        If criAmendment.HasValue Then
            criAmendmentParameter = New ObjectParameter("criAmendment", criAmendment)
        Else
            criAmendmentParameter = New ObjectParameter("criAmendment", GetType(Boolean))
        End If

        If criIncludeAllChildren.HasValue Then
            criIncludeAllChildrenParameter = New ObjectParameter("criIncludeAllChildren", criIncludeAllChildren)
        Else
            criIncludeAllChildrenParameter = New ObjectParameter("criIncludeAllChildren", GetType(Boolean))
        End If

        ' When criUserID is Nothing, the procedure receives a null Integer like any other missing
        ' argument.
        If criUserID.HasValue Then
            criUserIDParameter = New ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New ObjectParameter("criUserID", GetType(Integer))
        End If

        ' Eleven parameters in signature order. A new argument needs its own declaration, its own
        ' If block and an entry in this list.
        Return MyBase.ExecuteFunction(Of Integer?)("InsertCertificate", criScheduleIDParameter, criCreationDateParameter, criEffectiveDateParameter, criRequireActiveScheduleParameter, criNotesParameter, criTypeIDParameter, criPrintAddressParameter, criSpanishParameter, criAmendmentParameter, criIncludeAllChildrenParameter, criUserIDParameter)

    End Function

    ''' <summary>
    ''' The merge-option overload comes first in this pair. Apart from the function import name and
    ''' the FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument element type, it matches the
    ''' provider pair below.
    ''' </summary>
    Public Function ParticipantOtherDocuments_ST110A_RequiredDocuments(criFamilyNOAID As Nullable(Of Integer), criAssigned As Nullable(Of Byte), mergeOption As MergeOption) As ObjectResult(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
        Dim criFamilyNOAIDParameter As ObjectParameter
        Dim criAssignedParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Byte))
        End If
        Return MyBase.ExecuteFunction(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)("ParticipantOtherDocuments_ST110A_RequiredDocuments", mergeOption, criFamilyNOAIDParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Default-merge overload. (7, 0) sends criFamilyNOAID = 7 and criAssigned = 0, while (7,
    ''' Nothing) sends a Byte-typed null for criAssigned, which is a different value from 0 at the
    ''' database.
    ''' </summary>
    Public Function ParticipantOtherDocuments_ST110A_RequiredDocuments(criFamilyNOAID As Nullable(Of Integer), criAssigned As Nullable(Of Byte)) As ObjectResult(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)
        Dim criFamilyNOAIDParameter As ObjectParameter
        Dim criAssignedParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Byte))
        End If
        Return MyBase.ExecuteFunction(Of FamilyNOAReport_DALLAFEN_ST110A_ParticipantOtherDocument)("ParticipantOtherDocuments_ST110A_RequiredDocuments", criFamilyNOAIDParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Provider counterpart of the participant lists above. It takes the same criFamilyNOAID and
    ''' criAssigned inputs but calls ProviderOtherDocuments_ST110A_RequiredDocuments and
    ''' materializes FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument.
    ''' </summary>
    Public Function ProviderOtherDocuments_ST110A_RequiredDocuments(criFamilyNOAID As Nullable(Of Integer), criAssigned As Nullable(Of Byte), mergeOption As MergeOption) As ObjectResult(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        Dim criFamilyNOAIDParameter As ObjectParameter
        Dim criAssignedParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Byte))
        End If
        Return MyBase.ExecuteFunction(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)("ProviderOtherDocuments_ST110A_RequiredDocuments", mergeOption, criFamilyNOAIDParameter, criAssignedParameter)
    End Function
    ''' <summary>
    ''' Default-merge overload of the provider list, with the same null handling as the overload
    ''' above.
    ''' </summary>
    Public Function ProviderOtherDocuments_ST110A_RequiredDocuments(criFamilyNOAID As Nullable(Of Integer), criAssigned As Nullable(Of Byte)) As ObjectResult(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)
        Dim criFamilyNOAIDParameter As ObjectParameter
        Dim criAssignedParameter As ObjectParameter
        If criFamilyNOAID.HasValue Then
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", criFamilyNOAID)
        Else
            criFamilyNOAIDParameter = New ObjectParameter("criFamilyNOAID", GetType(Integer))
        End If
        If criAssigned.HasValue Then
            criAssignedParameter = New ObjectParameter("criAssigned", criAssigned)
        Else
            criAssignedParameter = New ObjectParameter("criAssigned", GetType(Byte))
        End If
        Return MyBase.ExecuteFunction(Of FamilyNOAReport_DALLAFEN_ST110A_ProviderOtherDocument)("ProviderOtherDocuments_ST110A_RequiredDocuments", criFamilyNOAIDParameter, criAssignedParameter)
    End Function

    ''' <summary>
    ''' Fetches FamilyFee_FeeItem rows for one family. This wrapper takes no MergeOption, so its
    ''' rows use the default merge option.
    ''' </summary>
    Public Function FamilyFees_FeeList(criFamilyID As Integer?) As ObjectResult(Of FamilyFee_FeeItem)
        Dim criFamilyIDParameter As ObjectParameter

        ' Calling with Nothing sends a null criFamilyID rather than skipping the parameter; the
        ' procedure decides which rows a null family yields.
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of FamilyFee_FeeItem)("FamilyFees_FeeList", criFamilyIDParameter)

    End Function

    ''' <summary>
    ''' Same single-argument shape as FamilyFees_FeeList, but it calls FamilyFees_FullFees and
    ''' materializes FamilyFee_FullFeeItem rows.
    ''' </summary>
    Public Function FamilyFees_FullFees(criFamilyID As Integer?) As ObjectResult(Of FamilyFee_FullFeeItem)
        Dim criFamilyIDParameter As ObjectParameter

        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of FamilyFee_FullFeeItem)("FamilyFees_FullFees", criFamilyIDParameter)

    End Function

    ''' <summary>
    ''' criIsPaymentPlanFrm is an Integer, not a Boolean, and is forwarded as given; a missing value
    ''' goes to the procedure as an Integer-typed null.
    ''' </summary>
    Public Function FamilyFees_Invoices(criFamilyID As Integer?, criIsPaymentPlanFrm As Integer?) As ObjectResult(Of FamilyFee_InvoiceItem)
        Dim criFamilyIDParameter As ObjectParameter
        Dim criIsPaymentPlanFrmParameter As ObjectParameter

        If criFamilyID.HasValue Then
            criFamilyIDParameter = New ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New ObjectParameter("criFamilyID", GetType(Integer))
        End If
        If criIsPaymentPlanFrm.HasValue Then
            criIsPaymentPlanFrmParameter = New ObjectParameter("criIsPaymentPlanFrm", criIsPaymentPlanFrm)
        Else
            criIsPaymentPlanFrmParameter = New ObjectParameter("criIsPaymentPlanFrm", GetType(Integer))
        End If

        ' Both parameters are passed in signature order. To use the invoices twice, copy them into
        ' a list first, for example with ToList, because a second enumeration of the ObjectResult
        ' throws.
        Return MyBase.ExecuteFunction(Of FamilyFee_InvoiceItem)("FamilyFees_Invoices", criFamilyIDParameter, criIsPaymentPlanFrmParameter)

    End Function

End Class
