' Wraps database function imports of the Entity Framework model as typed methods on the
' CAREEntities ObjectContext, so callers pass ordinary .NET values instead of building parameters
' by hand. Every method follows one pattern. Each argument becomes a named ObjectParameter that
' carries the value when one is given, or only its type when the argument is Nothing, and the set
' is handed to ObjectContext.ExecuteFunction under the import's name. Methods returning Integer
' give back the affected-row count reported by the command, while the fee history method returns
' rows of a nullable Decimal. The methods share no state beyond the context and its connection,
' and the shown code imposes no order between them.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the CountyCELinsFamilyNeedStatus import with three values. All three are optional at
    ''' this layer: a missing family ID or a Nothing code is sent as a database NULL, and the method
    ''' does no checking of its own.
    ''' </summary>
    Public Function CountyCELinsFamilyNeedStatus(paramFamilyID As Nullable(Of Integer), paramFamilyMemberCode As String, paramNeedStatusCode As String) As Integer
        ' Example: paramFamilyID = 42 gives a parameter named paramFamilyID holding 42.
        ' paramFamilyID = Nothing gives a parameter of type Integer with no value, which reaches
        ' the database as NULL. The type-only constructor is used because EF still needs the
        ' parameter's type when there is no value to infer it from.
        Dim familyIDParameter As ObjectParameter = If(paramFamilyID.HasValue, New ObjectParameter("paramFamilyID", paramFamilyID), New ObjectParameter("paramFamilyID", GetType(Integer)))

        ' Strings are tested with IsNot Nothing, not for emptiness, so a zero-length string is
        ' passed through as itself and only Nothing becomes NULL.
        Dim familyMemberCodeParameter As ObjectParameter = If(paramFamilyMemberCode IsNot Nothing, New ObjectParameter("paramFamilyMemberCode", paramFamilyMemberCode), New ObjectParameter("paramFamilyMemberCode", GetType(String)))

        ' The quoted name must match the parameter name declared on the function import. EF binds
        ' by that string, not by the local variable name.
        Dim needStatusCodeParameter As ObjectParameter = If(paramNeedStatusCode IsNot Nothing, New ObjectParameter("paramNeedStatusCode", paramNeedStatusCode), New ObjectParameter("paramNeedStatusCode", GetType(String)))

        ' The untyped ExecuteFunction overload runs the import as a command and returns the
        ' affected-row count the provider reports. A procedure that suppresses row counts yields
        ' -1 rather than a total. The import name is resolved against the model only at run time,
        ' so a renamed import fails when this line executes, not at compile time.
        Return MyBase.ExecuteFunction("CountyCELinsFamilyNeedStatus", familyIDParameter, familyMemberCodeParameter, needStatusCodeParameter)
    End Function

    ''' <summary>
    ''' Sends a whole family record to the CountyCELinsFamily import: primary and secondary person
    ''' fields, residence and mailing address, flags with their dates, and the user ID. Each of the
    ''' 47 arguments is optional and is converted on its own, so any subset can be left as Nothing
    ''' and each such argument arrives as NULL. Many neighbouring arguments are Strings, so two
    ''' swapped positions still compile; named arguments at the call site keep them straight.
    ''' </summary>
    Public Function CountyCELinsFamily(ByVal paramFamilyID As Nullable(Of Integer), paramCaseNumber As String, paramPrimaryFirstName As String, paramPrimaryLastName As String, paramPrimaryRelationshipCode As String, paramPrimaryDOB As Nullable(Of Date), paramPrimarySSN As String, paramPrimaryNativeLanguageCode As String, paramPrimaryHomePhone As String, paramPrimaryWorkPhone As String, paramSecondaryFirstName As String, paramSecondaryLastName As String, paramSecondaryRelationshipCode As String, paramSecondaryDOB As Nullable(Of Date), paramSecondarySSN As String, paramSecondaryNativeLanguageCode As String, paramSecondaryHomePhone As String, paramSecondaryWorkPhone As String, paramAddress1 As String, paramAddress2 As String, paramCity As String, paramState As String, paramZipCode As String, paramFIPSCountyCode As String, paramSingleParent As Nullable(Of Boolean), paramSSNConsent As Nullable(Of Boolean), paramCashAidTerm As Nullable(Of Boolean), paramCashAidTermDate As Nullable(Of Date), paramDiversion As Nullable(Of Boolean), paramDiversionDate As Nullable(Of Date), paramCPS As Nullable(Of Boolean), paramCPSDate As Nullable(Of Date), paramPrimaryWorkExtension As String, paramSecondaryWorkExtension As String, paramDivisionID As Nullable(Of Integer), paramPrimaryEmail As String, paramSecondaryEmail As String, paramPrimaryGenderCode As String, paramSecondaryGenderCode As String, paramPrimaryEthnicityCode As String, paramSecondaryEthnicityCode As String, paramMailAddress1 As String, paramMailAddress2 As String, paramMailCity As String, paramMailState As String, paramMailZipCode As String, paramUserID As Nullable(Of Integer)) As Integer
        ' A Nothing family ID is sent as a typed Integer NULL rather than rejected. This method
        ' does not itself choose between creating and updating a family.
        Dim familyIDParameter As ObjectParameter = If(paramFamilyID.HasValue, New ObjectParameter("paramFamilyID", paramFamilyID), New ObjectParameter("paramFamilyID", GetType(Integer)))

        Dim caseNumberParameter As ObjectParameter = If(paramCaseNumber IsNot Nothing, New ObjectParameter("paramCaseNumber", paramCaseNumber), New ObjectParameter("paramCaseNumber", GetType(String)))

        Dim primaryFirstNameParameter As ObjectParameter = If(paramPrimaryFirstName IsNot Nothing, New ObjectParameter("paramPrimaryFirstName", paramPrimaryFirstName), New ObjectParameter("paramPrimaryFirstName", GetType(String)))

        Dim primaryLastNameParameter As ObjectParameter = If(paramPrimaryLastName IsNot Nothing, New ObjectParameter("paramPrimaryLastName", paramPrimaryLastName), New ObjectParameter("paramPrimaryLastName", GetType(String)))

        Dim primaryRelationshipCodeParameter As ObjectParameter = If(paramPrimaryRelationshipCode IsNot Nothing, New ObjectParameter("paramPrimaryRelationshipCode", paramPrimaryRelationshipCode), New ObjectParameter("paramPrimaryRelationshipCode", GetType(String)))

        ' Date arguments are tested with HasValue like the integer ones. Without a value, the
        ' parameter is typed as Date so a date-typed NULL can still be bound.
        Dim primaryDOBParameter As ObjectParameter = If(paramPrimaryDOB.HasValue, New ObjectParameter("paramPrimaryDOB", paramPrimaryDOB), New ObjectParameter("paramPrimaryDOB", GetType(Date)))

        ' The SSN string is passed exactly as given, with no trimming or formatting applied here.
        Dim primarySSNParameter As ObjectParameter = If(paramPrimarySSN IsNot Nothing, New ObjectParameter("paramPrimarySSN", paramPrimarySSN), New ObjectParameter("paramPrimarySSN", GetType(String)))

        Dim primaryNativeLanguageCodeParameter As ObjectParameter = If(paramPrimaryNativeLanguageCode IsNot Nothing, New ObjectParameter("paramPrimaryNativeLanguageCode", paramPrimaryNativeLanguageCode), New ObjectParameter("paramPrimaryNativeLanguageCode", GetType(String)))

        Dim primaryHomePhoneParameter As ObjectParameter = If(paramPrimaryHomePhone IsNot Nothing, New ObjectParameter("paramPrimaryHomePhone", paramPrimaryHomePhone), New ObjectParameter("paramPrimaryHomePhone", GetType(String)))

        Dim primaryWorkPhoneParameter As ObjectParameter = If(paramPrimaryWorkPhone IsNot Nothing, New ObjectParameter("paramPrimaryWorkPhone", paramPrimaryWorkPhone), New ObjectParameter("paramPrimaryWorkPhone", GetType(String)))

        Dim secondaryFirstNameParameter As ObjectParameter = If(paramSecondaryFirstName IsNot Nothing, New ObjectParameter("paramSecondaryFirstName", paramSecondaryFirstName), New ObjectParameter("paramSecondaryFirstName", GetType(String)))

        Dim secondaryLastNameParameter As ObjectParameter = If(paramSecondaryLastName IsNot Nothing, New ObjectParameter("paramSecondaryLastName", paramSecondaryLastName), New ObjectParameter("paramSecondaryLastName", GetType(String)))

        Dim secondaryRelationshipCodeParameter As ObjectParameter = If(paramSecondaryRelationshipCode IsNot Nothing, New ObjectParameter("paramSecondaryRelationshipCode", paramSecondaryRelationshipCode), New ObjectParameter("paramSecondaryRelationshipCode", GetType(String)))

        Dim secondaryDOBParameter As ObjectParameter = If(paramSecondaryDOB.HasValue, New ObjectParameter("paramSecondaryDOB", paramSecondaryDOB), New ObjectParameter("paramSecondaryDOB", GetType(Date)))

        Dim secondarySSNParameter As ObjectParameter = If(paramSecondarySSN IsNot Nothing, New ObjectParameter("paramSecondarySSN", paramSecondarySSN), New ObjectParameter("paramSecondarySSN", GetType(String)))

        Dim secondaryNativeLanguageCodeParameter As ObjectParameter = If(paramSecondaryNativeLanguageCode IsNot Nothing, New ObjectParameter("paramSecondaryNativeLanguageCode", paramSecondaryNativeLanguageCode), New ObjectParameter("paramSecondaryNativeLanguageCode", GetType(String)))

        Dim secondaryHomePhoneParameter As ObjectParameter = If(paramSecondaryHomePhone IsNot Nothing, New ObjectParameter("paramSecondaryHomePhone", paramSecondaryHomePhone), New ObjectParameter("paramSecondaryHomePhone", GetType(String)))

        Dim secondaryWorkPhoneParameter As ObjectParameter = If(paramSecondaryWorkPhone IsNot Nothing, New ObjectParameter("paramSecondaryWorkPhone", paramSecondaryWorkPhone), New ObjectParameter("paramSecondaryWorkPhone", GetType(String)))

        ' The residence address fields and the mail address fields further down are separate
        ' parameters. Nothing here copies one set into the other when one is left as Nothing.
        Dim address1Parameter As ObjectParameter = If(paramAddress1 IsNot Nothing, New ObjectParameter("paramAddress1", paramAddress1), New ObjectParameter("paramAddress1", GetType(String)))

        Dim address2Parameter As ObjectParameter = If(paramAddress2 IsNot Nothing, New ObjectParameter("paramAddress2", paramAddress2), New ObjectParameter("paramAddress2", GetType(String)))

        Dim cityParameter As ObjectParameter = If(paramCity IsNot Nothing, New ObjectParameter("paramCity", paramCity), New ObjectParameter("paramCity", GetType(String)))

        Dim stateParameter As ObjectParameter = If(paramState IsNot Nothing, New ObjectParameter("paramState", paramState), New ObjectParameter("paramState", GetType(String)))

        Dim zipCodeParameter As ObjectParameter = If(paramZipCode IsNot Nothing, New ObjectParameter("paramZipCode", paramZipCode), New ObjectParameter("paramZipCode", GetType(String)))

        Dim fIPSCountyCodeParameter As ObjectParameter = If(paramFIPSCountyCode IsNot Nothing, New ObjectParameter("paramFIPSCountyCode", paramFIPSCountyCode), New ObjectParameter("paramFIPSCountyCode", GetType(String)))

        ' For the Nullable(Of Boolean) flags, False and Nothing differ. False sends a false value,
        ' while Nothing sends a Boolean-typed NULL.
        Dim singleParentParameter As ObjectParameter = If(paramSingleParent.HasValue, New ObjectParameter("paramSingleParent", paramSingleParent), New ObjectParameter("paramSingleParent", GetType(Boolean)))

        Dim sSNConsentParameter As ObjectParameter = If(paramSSNConsent.HasValue, New ObjectParameter("paramSSNConsent", paramSSNConsent), New ObjectParameter("paramSSNConsent", GetType(Boolean)))

        Dim cashAidTermParameter As ObjectParameter = If(paramCashAidTerm.HasValue, New ObjectParameter("paramCashAidTerm", paramCashAidTerm), New ObjectParameter("paramCashAidTerm", GetType(Boolean)))

        ' Each flag and its date are converted separately. A True flag with a Nothing date, or the
        ' reverse, is passed on as is, and no pairing is enforced here.
        Dim cashAidTermDateParameter As ObjectParameter = If(paramCashAidTermDate.HasValue, New ObjectParameter("paramCashAidTermDate", paramCashAidTermDate), New ObjectParameter("paramCashAidTermDate", GetType(Date)))

        Dim diversionParameter As ObjectParameter = If(paramDiversion.HasValue, New ObjectParameter("paramDiversion", paramDiversion), New ObjectParameter("paramDiversion", GetType(Boolean)))

        Dim diversionDateParameter As ObjectParameter = If(paramDiversionDate.HasValue, New ObjectParameter("paramDiversionDate", paramDiversionDate), New ObjectParameter("paramDiversionDate", GetType(Date)))

        Dim cPSParameter As ObjectParameter = If(paramCPS.HasValue, New ObjectParameter("paramCPS", paramCPS), New ObjectParameter("paramCPS", GetType(Boolean)))

        Dim cPSDateParameter As ObjectParameter = If(paramCPSDate.HasValue, New ObjectParameter("paramCPSDate", paramCPSDate), New ObjectParameter("paramCPSDate", GetType(Date)))

        Dim primaryWorkExtensionParameter As ObjectParameter = If(paramPrimaryWorkExtension IsNot Nothing, New ObjectParameter("paramPrimaryWorkExtension", paramPrimaryWorkExtension), New ObjectParameter("paramPrimaryWorkExtension", GetType(String)))

        Dim secondaryWorkExtensionParameter As ObjectParameter = If(paramSecondaryWorkExtension IsNot Nothing, New ObjectParameter("paramSecondaryWorkExtension", paramSecondaryWorkExtension), New ObjectParameter("paramSecondaryWorkExtension", GetType(String)))

        ' The division ID follows the integer rule: 0 is sent as 0, and only Nothing becomes NULL.
        Dim divisionIDParameter As ObjectParameter = If(paramDivisionID.HasValue, New ObjectParameter("paramDivisionID", paramDivisionID), New ObjectParameter("paramDivisionID", GetType(Integer)))

        Dim primaryEmailParameter As ObjectParameter = If(paramPrimaryEmail IsNot Nothing, New ObjectParameter("paramPrimaryEmail", paramPrimaryEmail), New ObjectParameter("paramPrimaryEmail", GetType(String)))

        Dim secondaryEmailParameter As ObjectParameter = If(paramSecondaryEmail IsNot Nothing, New ObjectParameter("paramSecondaryEmail", paramSecondaryEmail), New ObjectParameter("paramSecondaryEmail", GetType(String)))

        Dim primaryGenderCodeParameter As ObjectParameter = If(paramPrimaryGenderCode IsNot Nothing, New ObjectParameter("paramPrimaryGenderCode", paramPrimaryGenderCode), New ObjectParameter("paramPrimaryGenderCode", GetType(String)))

        Dim secondaryGenderCodeParameter As ObjectParameter = If(paramSecondaryGenderCode IsNot Nothing, New ObjectParameter("paramSecondaryGenderCode", paramSecondaryGenderCode), New ObjectParameter("paramSecondaryGenderCode", GetType(String)))

        Dim primaryEthnicityCodeParameter As ObjectParameter = If(paramPrimaryEthnicityCode IsNot Nothing, New ObjectParameter("paramPrimaryEthnicityCode", paramPrimaryEthnicityCode), New ObjectParameter("paramPrimaryEthnicityCode", GetType(String)))

        Dim secondaryEthnicityCodeParameter As ObjectParameter = If(paramSecondaryEthnicityCode IsNot Nothing, New ObjectParameter("paramSecondaryEthnicityCode", paramSecondaryEthnicityCode), New ObjectParameter("paramSecondaryEthnicityCode", GetType(String)))

        Dim mailAddress1Parameter As ObjectParameter = If(paramMailAddress1 IsNot Nothing, New ObjectParameter("paramMailAddress1", paramMailAddress1), New ObjectParameter("paramMailAddress1", GetType(String)))

        Dim mailAddress2Parameter As ObjectParameter = If(paramMailAddress2 IsNot Nothing, New ObjectParameter("paramMailAddress2", paramMailAddress2), New ObjectParameter("paramMailAddress2", GetType(String)))

        Dim mailCityParameter As ObjectParameter = If(paramMailCity IsNot Nothing, New ObjectParameter("paramMailCity", paramMailCity), New ObjectParameter("paramMailCity", GetType(String)))

        Dim mailStateParameter As ObjectParameter = If(paramMailState IsNot Nothing, New ObjectParameter("paramMailState", paramMailState), New ObjectParameter("paramMailState", GetType(String)))

        Dim mailZipCodeParameter As ObjectParameter = If(paramMailZipCode IsNot Nothing, New ObjectParameter("paramMailZipCode", paramMailZipCode), New ObjectParameter("paramMailZipCode", GetType(String)))

        ' The user ID is last both in the signature and in the argument list below. A Nothing user
        ' ID reaches the import as NULL like every other argument.
        Dim userIDParameter As ObjectParameter = If(paramUserID.HasValue, New ObjectParameter("paramUserID", paramUserID), New ObjectParameter("paramUserID", GetType(Integer)))

        ' All 47 parameters go to one ExecuteFunction call. A parameter added to or renamed on the
        ' import needs a matching change in three places: the signature argument, the
        ' ObjectParameter with the same name, and its entry in this list.
        Return MyBase.ExecuteFunction("CountyCELinsFamily", familyIDParameter, caseNumberParameter, primaryFirstNameParameter, primaryLastNameParameter, primaryRelationshipCodeParameter, primaryDOBParameter, primarySSNParameter, primaryNativeLanguageCodeParameter, primaryHomePhoneParameter, primaryWorkPhoneParameter, secondaryFirstNameParameter, secondaryLastNameParameter, secondaryRelationshipCodeParameter, secondaryDOBParameter, secondarySSNParameter, secondaryNativeLanguageCodeParameter, secondaryHomePhoneParameter, secondaryWorkPhoneParameter, address1Parameter, address2Parameter, cityParameter, stateParameter, zipCodeParameter, fIPSCountyCodeParameter, singleParentParameter, sSNConsentParameter, cashAidTermParameter, cashAidTermDateParameter, diversionParameter, diversionDateParameter, cPSParameter, cPSDateParameter, primaryWorkExtensionParameter, secondaryWorkExtensionParameter, divisionIDParameter, primaryEmailParameter, secondaryEmailParameter, primaryGenderCodeParameter, secondaryGenderCodeParameter, primaryEthnicityCodeParameter, secondaryEthnicityCodeParameter, mailAddress1Parameter, mailAddress2Parameter, mailCityParameter, mailStateParameter, mailZipCodeParameter, userIDParameter)
    End Function
    ''' <summary>
    ''' Unlike the other methods, this one reads rows. The generic overload maps each result row to
    ''' a Nullable(Of Decimal), so a NULL in the result comes back as a value-less Decimal? rather
    ''' than zero.
    ''' </summary>
    Public Function CountyCELinsFamilyIncomeFeeHistory(paramFamilyID As Nullable(Of Integer), paramEffectiveDate As Nullable(Of Date), paramSize As Nullable(Of Integer), paramIncomeTotal As Nullable(Of Decimal)) As ObjectResult(Of Nullable(Of Decimal))
        Dim familyIDParameter As ObjectParameter = If(paramFamilyID.HasValue, New ObjectParameter("paramFamilyID", paramFamilyID), New ObjectParameter("paramFamilyID", GetType(Integer)))

        Dim effectiveDateParameter As ObjectParameter = If(paramEffectiveDate.HasValue, New ObjectParameter("paramEffectiveDate", paramEffectiveDate), New ObjectParameter("paramEffectiveDate", GetType(Date)))

        ' The size is an Integer passed as given. Zero or a negative number is not filtered here,
        ' and only Nothing becomes NULL.
        Dim sizeParameter As ObjectParameter = If(paramSize.HasValue, New ObjectParameter("paramSize", paramSize), New ObjectParameter("paramSize", GetType(Integer)))

        ' The income total is passed as Decimal, not Double, so its digits reach the database
        ' unchanged. A missing total becomes a Decimal-typed NULL.
        Dim incomeTotalParameter As ObjectParameter = If(paramIncomeTotal.HasValue, New ObjectParameter("paramIncomeTotal", paramIncomeTotal), New ObjectParameter("paramIncomeTotal", GetType(Decimal)))

        ' The returned ObjectResult can be enumerated only once, so callers that need the values
        ' again should copy them first, for example with ToList. Example: one row holding 125.50
        ' yields a one-element sequence whose value is 125.50. No rows yields an empty sequence,
        ' and FirstOrDefault on it returns Nothing.
        Return MyBase.ExecuteFunction(Of Nullable(Of Decimal))("CountyCELinsFamilyIncomeFeeHistory", familyIDParameter, effectiveDateParameter, sizeParameter, incomeTotalParameter)
    End Function

    ''' <summary>
    ''' Takes no arguments, so only the import name is passed. The Integer result is the same
    ''' affected-row count as for the other command-style methods.
    ''' </summary>
    Public Function DeleteImportTables() As Integer
        Return MyBase.ExecuteFunction("DeleteImportTables")
    End Function

    ''' <summary>
    ''' The import methods taking criUserID each send it under that same parameter name. A Nothing
    ''' ID is sent as an Integer-typed NULL, and any other value, including 0, is sent as is.
    ''' </summary>
    Public Function ImportTmpChild(criUserID As Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("ImportTmpChild", criUserIDParameter)
    End Function

    ''' <summary>
    ''' Same single-parameter pattern as the child import. Only the import name passed to
    ''' ExecuteFunction differs.
    ''' </summary>
    Public Function ImportTmpFamily(criUserID As Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("ImportTmpFamily", criUserIDParameter)
    End Function

    ''' <summary>
    ''' Same single-parameter pattern again. The Integer result is the row count reported by the
    ''' command, not an ID of any imported record.
    ''' </summary>
    Public Function ImportTmpProvider(criUserID As Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("ImportTmpProvider", criUserIDParameter)
    End Function

    ''' <summary>
    ''' Like DeleteImportTables, this import takes no user ID, so nothing about the caller is passed
    ''' to it.
    ''' </summary>
    Public Function ImportTmpProviderRelatedData() As Integer
        Return MyBase.ExecuteFunction("ImportTmpProviderRelatedData")
    End Function

    ''' <summary>
    ''' Same pattern as the other criUserID imports. A caller must pass the ID explicitly, since
    ''' there is no overload that leaves it out.
    ''' </summary>
    Public Function ImportTmpSchedule(criUserID As Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))

        Return MyBase.ExecuteFunction("ImportTmpSchedule", criUserIDParameter)
    End Function

End Class
