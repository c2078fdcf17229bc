Option Strict Off

Partial Public Class CAREEntities
    Inherits System.Data.Entity.Core.Objects.ObjectContext

    Public Sub AddToZipCodeGroups(ByVal zipcodeGroup As ZipcodeGroup)
        MyBase.AddObject("ZipCodeGroups", zipcodeGroup)
    End Sub

    Public Sub AddToZipcodeGroupZips(ByVal zipcodeGroupZip As ZipcodeGroupZip)
        MyBase.AddObject("ZipcodeGroupZips", zipcodeGroupZip)
    End Sub

    Public Sub AddToGradeLevels(ByVal gradeLevel As GradeLevel)
        MyBase.AddObject("GradeLevels", gradeLevel)
    End Sub

    Public Sub AddToFamilyFeeProjectionResults(ByVal familyFeeProjectionResult As FamilyFeeProjectionResult)
        MyBase.AddObject("FamilyFeeProjectionResults", familyFeeProjectionResult)
    End Sub

    Public Sub AddToFENVARIO8501Queue(ByVal fenvaRio8501Queue As FENVARIO8501Queue)
        MyBase.AddObject("FENVARIO8501Queue", fenvaRio8501Queue)
    End Sub

    Public Sub AddToProviderDirectDepositNotifications(ByVal providerDirectDepositNotification As ProviderDirectDepositNotification)
        MyBase.AddObject("ProviderDirectDepositNotifications", providerDirectDepositNotification)
    End Sub

    Public Function GroupPermissions(ByVal criGroupID As Global.System.Nullable(Of Integer)) As System.Data.Entity.Core.Objects.ObjectResult(Of GroupPermissions_Result)
        Dim criGroupIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criGroupID.HasValue Then
            criGroupIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criGroupID", criGroupID)
        Else
            criGroupIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criGroupID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of GroupPermissions_Result)("GroupPermissions", criGroupIDParameter)
    End Function

    Public Function GrantAll(ByVal criGroupName As String, ByVal criLoggedInUserID As Global.System.Nullable(Of Integer)) As Integer
        Dim criGroupNameParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criGroupName IsNot Nothing Then
            criGroupNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criGroupName", criGroupName)
        Else
            criGroupNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criGroupName", GetType(String))
        End If

        Dim criLoggedInUserIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criLoggedInUserID.HasValue Then
            criLoggedInUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLoggedInUserID", criLoggedInUserID)
        Else
            criLoggedInUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLoggedInUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("GrantAll", criGroupNameParameter, criLoggedInUserIDParameter)
    End Function

    Public Function RevokeAll(ByVal criGroupName As String, ByVal criLoggedInUserID As Global.System.Nullable(Of Integer)) As Integer
        Dim criGroupNameParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criGroupName IsNot Nothing Then
            criGroupNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criGroupName", criGroupName)
        Else
            criGroupNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criGroupName", GetType(String))
        End If

        Dim criLoggedInUserIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criLoggedInUserID.HasValue Then
            criLoggedInUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLoggedInUserID", criLoggedInUserID)
        Else
            criLoggedInUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLoggedInUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction("RevokeAll", criGroupNameParameter, criLoggedInUserIDParameter)
    End Function

    Public Function SearchChild(ByVal criChildID As Global.System.Nullable(Of Integer), ByVal criFamilyID As Global.System.Nullable(Of Integer), ByVal criChildName As String, ByVal criCaseNumber As String, ByVal criBirthDateFrom As Global.System.Nullable(Of Date), ByVal criBirthDateTo As Global.System.Nullable(Of Date), ByVal criTermShow As Global.System.Nullable(Of Byte), ByVal criTermDateFrom As Global.System.Nullable(Of Date), ByVal criTermDateTo As Global.System.Nullable(Of Date), ByVal criEffectiveDate As Global.System.Nullable(Of Date), ByVal criSearchString As String, ByVal criSearchByChildID As Global.System.Nullable(Of Boolean), ByVal criSearchByChildName As Global.System.Nullable(Of Boolean), ByVal criSearchByCaseNumber As Global.System.Nullable(Of Boolean), ByVal criSearchByBirthDate As Global.System.Nullable(Of Boolean), ByVal criLimitByUser As Global.System.Nullable(Of Boolean), ByVal criUserID As Global.System.Nullable(Of Integer)) As System.Data.Entity.Core.Objects.ObjectResult(Of SearchChildResult)
        Dim criChildIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criChildID.HasValue Then
            criChildIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criChildID", criChildID)
        Else
            criChildIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criChildID", GetType(Integer))
        End If

        Dim criFamilyIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criChildNameParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criChildName IsNot Nothing Then
            criChildNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criChildName", criChildName)
        Else
            criChildNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criChildName", GetType(String))
        End If

        Dim criCaseNumberParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criCaseNumber IsNot Nothing Then
            criCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCaseNumber", criCaseNumber)
        Else
            criCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCaseNumber", GetType(String))
        End If

        Dim criBirthDateFromParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criBirthDateFrom.HasValue Then
            criBirthDateFromParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criBirthDateFrom", criBirthDateFrom)
        Else
            criBirthDateFromParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criBirthDateFrom", GetType(Date))
        End If

        Dim criBirthDateToParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criBirthDateTo.HasValue Then
            criBirthDateToParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criBirthDateTo", criBirthDateTo)
        Else
            criBirthDateToParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criBirthDateTo", GetType(Date))
        End If

        Dim criTermShowParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criTermShow.HasValue Then
            criTermShowParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermShow", criTermShow)
        Else
            criTermShowParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermShow", GetType(Byte))
        End If

        Dim criTermDateFromParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criTermDateFrom.HasValue Then
            criTermDateFromParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateFrom", criTermDateFrom)
        Else
            criTermDateFromParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateFrom", GetType(Date))
        End If

        Dim criTermDateToParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criTermDateTo.HasValue Then
            criTermDateToParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateTo", criTermDateTo)
        Else
            criTermDateToParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateTo", GetType(Date))
        End If

        Dim criEffectiveDateParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criEffectiveDate.HasValue Then
            criEffectiveDateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criEffectiveDate", criEffectiveDate)
        Else
            criEffectiveDateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criEffectiveDate", GetType(Date))
        End If

        Dim criSearchStringParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchString IsNot Nothing Then
            criSearchStringParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchString", criSearchString)
        Else
            criSearchStringParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchString", GetType(String))
        End If

        Dim criSearchByChildIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByChildID.HasValue Then
            criSearchByChildIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByChildID", criSearchByChildID)
        Else
            criSearchByChildIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByChildID", GetType(Boolean))
        End If

        Dim criSearchByChildNameParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByChildName.HasValue Then
            criSearchByChildNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByChildName", criSearchByChildName)
        Else
            criSearchByChildNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByChildName", GetType(Boolean))
        End If

        Dim criSearchByCaseNumberParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByCaseNumber.HasValue Then
            criSearchByCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByCaseNumber", criSearchByCaseNumber)
        Else
            criSearchByCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByCaseNumber", GetType(Boolean))
        End If

        Dim criSearchByBirthDateParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByBirthDate.HasValue Then
            criSearchByBirthDateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByBirthDate", criSearchByBirthDate)
        Else
            criSearchByBirthDateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByBirthDate", GetType(Boolean))
        End If

        Dim criLimitByUserParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criLimitByUser.HasValue Then
            criLimitByUserParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLimitByUser", criLimitByUser)
        Else
            criLimitByUserParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLimitByUser", GetType(Boolean))
        End If

        Dim criUserIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of SearchChildResult)("SearchChild", criChildIDParameter, criFamilyIDParameter, criChildNameParameter, criCaseNumberParameter, criBirthDateFromParameter, criBirthDateToParameter, criTermShowParameter, criTermDateFromParameter, criTermDateToParameter, criEffectiveDateParameter, criSearchStringParameter, criSearchByChildIDParameter, criSearchByChildNameParameter, criSearchByCaseNumberParameter, criSearchByBirthDateParameter, criLimitByUserParameter, criUserIDParameter)
    End Function

    Public Function SearchFamily(ByVal criFamilyID As Global.System.Nullable(Of Integer), ByVal criPrimarySecondary As Global.System.Nullable(Of Byte), ByVal criFamilyName As String, ByVal criCaseNumber As String, ByVal criSSN As String, ByVal criPhoneNumber As String, ByVal criCellPhoneNumber As String, ByVal criEmail As String, ByVal criAddress1 As String, ByVal criCity As String, ByVal criState As String, ByVal criZipCode As String, ByVal criTermShow As Global.System.Nullable(Of Byte), ByVal criTermDateFrom As Global.System.Nullable(Of Date), ByVal criTermDateTo As Global.System.Nullable(Of Date), ByVal criSearchString As String, ByVal criSearchByFamilyID As Global.System.Nullable(Of Boolean), ByVal criSearchByFamilyName As Global.System.Nullable(Of Boolean), ByVal criSearchByCaseNumber As Global.System.Nullable(Of Boolean), ByVal criSearchBySSN As Global.System.Nullable(Of Boolean), ByVal criSearchByPhoneNumber As Global.System.Nullable(Of Boolean), ByVal criSearchBycellphone As Global.System.Nullable(Of Boolean), ByVal criSearchByAddress As Global.System.Nullable(Of Boolean), ByVal criSearchByCity As Global.System.Nullable(Of Boolean), ByVal criSearchByState As Global.System.Nullable(Of Boolean), ByVal criSearchByZipCode As Global.System.Nullable(Of Boolean), ByVal criLimitByUser As Global.System.Nullable(Of Boolean), ByVal criUserID As Global.System.Nullable(Of Integer)) As System.Data.Entity.Core.Objects.ObjectResult(Of SearchFamilyResult)
        Dim criFamilyIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyID.HasValue Then
            criFamilyIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID)
        Else
            criFamilyIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer))
        End If

        Dim criPrimarySecondaryParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criPrimarySecondary.HasValue Then
            criPrimarySecondaryParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criPrimarySecondary", criPrimarySecondary)
        Else
            criPrimarySecondaryParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criPrimarySecondary", GetType(Byte))
        End If

        Dim criFamilyNameParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criFamilyName IsNot Nothing Then
            criFamilyNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criFamilyName", criFamilyName)
        Else
            criFamilyNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criFamilyName", GetType(String))
        End If

        Dim criCaseNumberParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criCaseNumber IsNot Nothing Then
            criCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCaseNumber", criCaseNumber)
        Else
            criCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCaseNumber", GetType(String))
        End If

        Dim criSSNParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSSN IsNot Nothing Then
            criSSNParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSSN", criSSN)
        Else
            criSSNParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSSN", GetType(String))
        End If

        Dim criPhoneNumberParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criPhoneNumber IsNot Nothing Then
            criPhoneNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criPhoneNumber", criPhoneNumber)
        Else
            criPhoneNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criPhoneNumber", GetType(String))
        End If

        Dim criCellPhoneNumberParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criCellPhoneNumber IsNot Nothing Then
            criCellPhoneNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCellPhoneNumber", criCellPhoneNumber)
        Else
            criCellPhoneNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCellPhoneNumber", GetType(String))
        End If

        Dim criEmailParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criEmail IsNot Nothing Then
            criEmailParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criEmail", criEmail)
        Else
            criEmailParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criEmail", GetType(String))
        End If

        Dim criAddress1Parameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criAddress1 IsNot Nothing Then
            criAddress1Parameter = New System.Data.Entity.Core.Objects.ObjectParameter("criAddress1", criAddress1)
        Else
            criAddress1Parameter = New System.Data.Entity.Core.Objects.ObjectParameter("criAddress1", GetType(String))
        End If

        Dim criCityParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criCity IsNot Nothing Then
            criCityParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCity", criCity)
        Else
            criCityParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criCity", GetType(String))
        End If

        Dim criStateParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criState IsNot Nothing Then
            criStateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criState", criState)
        Else
            criStateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criState", GetType(String))
        End If

        Dim criZipCodeParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criZipCode IsNot Nothing Then
            criZipCodeParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criZipCode", criZipCode)
        Else
            criZipCodeParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criZipCode", GetType(String))
        End If

        Dim criTermShowParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criTermShow.HasValue Then
            criTermShowParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermShow", criTermShow)
        Else
            criTermShowParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermShow", GetType(Byte))
        End If

        Dim criTermDateFromParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criTermDateFrom.HasValue Then
            criTermDateFromParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateFrom", criTermDateFrom)
        Else
            criTermDateFromParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateFrom", GetType(Date))
        End If

        Dim criTermDateToParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criTermDateTo.HasValue Then
            criTermDateToParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateTo", criTermDateTo)
        Else
            criTermDateToParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criTermDateTo", GetType(Date))
        End If

        Dim criSearchStringParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchString IsNot Nothing Then
            criSearchStringParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchString", criSearchString)
        Else
            criSearchStringParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchString", GetType(String))
        End If

        Dim criSearchByFamilyIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByFamilyID.HasValue Then
            criSearchByFamilyIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByFamilyID", criSearchByFamilyID)
        Else
            criSearchByFamilyIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByFamilyID", GetType(Boolean))
        End If

        Dim criSearchByFamilyNameParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByFamilyName.HasValue Then
            criSearchByFamilyNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByFamilyName", criSearchByFamilyName)
        Else
            criSearchByFamilyNameParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByFamilyName", GetType(Boolean))
        End If

        Dim criSearchByCaseNumberParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByCaseNumber.HasValue Then
            criSearchByCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByCaseNumber", criSearchByCaseNumber)
        Else
            criSearchByCaseNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByCaseNumber", GetType(Boolean))
        End If

        Dim criSearchBySSNParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchBySSN.HasValue Then
            criSearchBySSNParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchBySSN", criSearchBySSN)
        Else
            criSearchBySSNParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchBySSN", GetType(Boolean))
        End If

        Dim criSearchByPhoneNumberParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByPhoneNumber.HasValue Then
            criSearchByPhoneNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByPhoneNumber", criSearchByPhoneNumber)
        Else
            criSearchByPhoneNumberParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByPhoneNumber", GetType(Boolean))
        End If

        Dim criSearchBycellphoneParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchBycellphone.HasValue Then
            criSearchBycellphoneParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchBycellphone", criSearchBycellphone)
        Else
            criSearchBycellphoneParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchBycellphone", GetType(Boolean))
        End If

        Dim criSearchByAddressParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByAddress.HasValue Then
            criSearchByAddressParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByAddress", criSearchByAddress)
        Else
            criSearchByAddressParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByAddress", GetType(Boolean))
        End If

        Dim criSearchByCityParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByCity.HasValue Then
            criSearchByCityParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByCity", criSearchByCity)
        Else
            criSearchByCityParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByCity", GetType(Boolean))
        End If

        Dim criSearchByStateParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByState.HasValue Then
            criSearchByStateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByState", criSearchByState)
        Else
            criSearchByStateParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByState", GetType(Boolean))
        End If

        Dim criSearchByZipCodeParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criSearchByZipCode.HasValue Then
            criSearchByZipCodeParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByZipCode", criSearchByZipCode)
        Else
            criSearchByZipCodeParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criSearchByZipCode", GetType(Boolean))
        End If

        Dim criLimitByUserParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criLimitByUser.HasValue Then
            criLimitByUserParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLimitByUser", criLimitByUser)
        Else
            criLimitByUserParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criLimitByUser", GetType(Boolean))
        End If

        Dim criUserIDParameter As System.Data.Entity.Core.Objects.ObjectParameter
        If criUserID.HasValue Then
            criUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID)
        Else
            criUserIDParameter = New System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer))
        End If

        Return MyBase.ExecuteFunction(Of SearchFamilyResult)("SearchFamily", criFamilyIDParameter, criPrimarySecondaryParameter, criFamilyNameParameter, criCaseNumberParameter, criSSNParameter, criPhoneNumberParameter, criCellPhoneNumberParameter, criEmailParameter, criAddress1Parameter, criCityParameter, criStateParameter, criZipCodeParameter, criTermShowParameter, criTermDateFromParameter, criTermDateToParameter, criSearchStringParameter, criSearchByFamilyIDParameter, criSearchByFamilyNameParameter, criSearchByCaseNumberParameter, criSearchBySSNParameter, criSearchByPhoneNumberParameter, criSearchBycellphoneParameter, criSearchByAddressParameter, criSearchByCityParameter, criSearchByStateParameter, criSearchByZipCodeParameter, criLimitByUserParameter, criUserIDParameter)
    End Function

End Class
