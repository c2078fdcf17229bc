Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

#Region "Model Parts"

    Public Overloads Function RateBookDetail_Update(criRateBookDetailID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date), criStartAge As Nullable(Of Decimal), criStopAge As Nullable(Of Decimal), criStartAgeOriginal As Nullable(Of Decimal), criStopAgeOriginal As Nullable(Of Decimal), criFullTimeRateHourly As Nullable(Of Decimal), criPartTimeRateHourly As Nullable(Of Decimal), criFullFeeRateHourly As Nullable(Of Decimal), criFullTimeRateDaily As Nullable(Of Decimal), criPartTimeRateDaily As Nullable(Of Decimal), criFullFeeRateDaily As Nullable(Of Decimal), criFullTimeRateWeekly As Nullable(Of Decimal), criPartTimeRateWeekly As Nullable(Of Decimal), criFullFeeRateWeekly As Nullable(Of Decimal), criFullTimeRateMonthly As Nullable(Of Decimal), criPartTimeRateMonthly As Nullable(Of Decimal), criFullFeeRateMonthly As Nullable(Of Decimal)) As ObjectResult(Of String)

        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Dim criStartAgeParameter As ObjectParameter = If(criStartAge.HasValue, New ObjectParameter("criStartAge", criStartAge), New ObjectParameter("criStartAge", GetType(Decimal)))

        Dim criStopAgeParameter As ObjectParameter = If(criStopAge.HasValue, New ObjectParameter("criStopAge", criStopAge), New ObjectParameter("criStopAge", GetType(Decimal)))

        Dim criStartAgeOriginalParameter As ObjectParameter = If(criStartAgeOriginal.HasValue, New ObjectParameter("criStartAgeOriginal", criStartAgeOriginal), New ObjectParameter("criStartAgeOriginal", GetType(Decimal)))

        Dim criStopAgeOriginalParameter As ObjectParameter = If(criStopAgeOriginal.HasValue, New ObjectParameter("criStopAgeOriginal", criStopAgeOriginal), New ObjectParameter("criStopAgeOriginal", GetType(Decimal)))

        Dim criFullTimeRateHourlyParameter As ObjectParameter = If(criFullTimeRateHourly.HasValue, New ObjectParameter("criFullTimeRateHourly", criFullTimeRateHourly), New ObjectParameter("criFullTimeRateHourly", GetType(Decimal)))

        Dim criPartTimeRateHourlyParameter As ObjectParameter = If(criPartTimeRateHourly.HasValue, New ObjectParameter("criPartTimeRateHourly", criPartTimeRateHourly), New ObjectParameter("criPartTimeRateHourly", GetType(Decimal)))

        Dim criFullFeeRateHourlyParameter As ObjectParameter = If(criFullFeeRateHourly.HasValue, New ObjectParameter("criFullFeeRateHourly", criFullFeeRateHourly), New ObjectParameter("criFullFeeRateHourly", GetType(Decimal)))

        Dim criFullTimeRateDailyParameter As ObjectParameter = If(criFullTimeRateDaily.HasValue, New ObjectParameter("criFullTimeRateDaily", criFullTimeRateDaily), New ObjectParameter("criFullTimeRateDaily", GetType(Decimal)))

        Dim criPartTimeRateDailyParameter As ObjectParameter = If(criPartTimeRateDaily.HasValue, New ObjectParameter("criPartTimeRateDaily", criPartTimeRateDaily), New ObjectParameter("criPartTimeRateDaily", GetType(Decimal)))

        Dim criFullFeeRateDailyParameter As ObjectParameter = If(criFullFeeRateDaily.HasValue, New ObjectParameter("criFullFeeRateDaily", criFullFeeRateDaily), New ObjectParameter("criFullFeeRateDaily", GetType(Decimal)))

        Dim criFullTimeRateWeeklyParameter As ObjectParameter = If(criFullTimeRateWeekly.HasValue, New ObjectParameter("criFullTimeRateWeekly", criFullTimeRateWeekly), New ObjectParameter("criFullTimeRateWeekly", GetType(Decimal)))

        Dim criPartTimeRateWeeklyParameter As ObjectParameter = If(criPartTimeRateWeekly.HasValue, New ObjectParameter("criPartTimeRateWeekly", criPartTimeRateWeekly), New ObjectParameter("criPartTimeRateWeekly", GetType(Decimal)))

        Dim criFullFeeRateWeeklyParameter As ObjectParameter = If(criFullFeeRateWeekly.HasValue, New ObjectParameter("criFullFeeRateWeekly", criFullFeeRateWeekly), New ObjectParameter("criFullFeeRateWeekly", GetType(Decimal)))

        Dim criFullTimeRateMonthlyParameter As ObjectParameter = If(criFullTimeRateMonthly.HasValue, New ObjectParameter("criFullTimeRateMonthly", criFullTimeRateMonthly), New ObjectParameter("criFullTimeRateMonthly", GetType(Decimal)))

        Dim criPartTimeRateMonthlyParameter As ObjectParameter = If(criPartTimeRateMonthly.HasValue, New ObjectParameter("criPartTimeRateMonthly", criPartTimeRateMonthly), New ObjectParameter("criPartTimeRateMonthly", GetType(Decimal)))

        Dim criFullFeeRateMonthlyParameter As ObjectParameter = If(criFullFeeRateMonthly.HasValue, New ObjectParameter("criFullFeeRateMonthly", criFullFeeRateMonthly), New ObjectParameter("criFullFeeRateMonthly", GetType(Decimal)))

        Return MyBase.ExecuteFunction(Of String)("RateBookDetail_Update", criRateBookDetailIDParameter, criEffectiveDateParameter, criStartAgeParameter, criStopAgeParameter, criStartAgeOriginalParameter, criStopAgeOriginalParameter, criFullTimeRateHourlyParameter, criPartTimeRateHourlyParameter, criFullFeeRateHourlyParameter, criFullTimeRateDailyParameter, criPartTimeRateDailyParameter, criFullFeeRateDailyParameter, criFullTimeRateWeeklyParameter, criPartTimeRateWeeklyParameter, criFullFeeRateWeeklyParameter, criFullTimeRateMonthlyParameter, criPartTimeRateMonthlyParameter, criFullFeeRateMonthlyParameter)
    End Function

    Public Overloads Function SearchRateBook(criRateBookID As Nullable(Of Integer), criRateBookName As String) As ObjectResult(Of RateBookSearch)

        Dim criRateBookIDParameter As ObjectParameter = If(criRateBookID.HasValue, New ObjectParameter("criRateBookID", criRateBookID), New ObjectParameter("criRateBookID", GetType(Integer)))

        Dim criRateBookNameParameter As ObjectParameter = If(criRateBookName IsNot Nothing, New ObjectParameter("criRateBookName", criRateBookName), New ObjectParameter("criRateBookName", GetType(String)))

        Return MyBase.ExecuteFunction(Of RateBookSearch)("SearchRateBook", criRateBookIDParameter, criRateBookNameParameter)
    End Function

    Public Overloads Function CopyRateBookDetail(criRateBookID As Nullable(Of Integer), criRateBookDetailID As Nullable(Of Integer), criEffectiveDateFrom As Nullable(Of Date), criEffectiveDateTo As Nullable(Of Date), criCreateNew As Nullable(Of Boolean)) As ObjectResult(Of Nullable(Of Integer))

        Dim criRateBookIDParameter As ObjectParameter = If(criRateBookID.HasValue, New ObjectParameter("criRateBookID", criRateBookID), New ObjectParameter("criRateBookID", GetType(Integer)))

        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))

        Dim criEffectiveDateFromParameter As ObjectParameter = If(criEffectiveDateFrom.HasValue, New ObjectParameter("criEffectiveDateFrom", criEffectiveDateFrom), New ObjectParameter("criEffectiveDateFrom", GetType(Date)))

        Dim criEffectiveDateToParameter As ObjectParameter = If(criEffectiveDateTo.HasValue, New ObjectParameter("criEffectiveDateTo", criEffectiveDateTo), New ObjectParameter("criEffectiveDateTo", GetType(Date)))

        Dim criCreateNewParameter As ObjectParameter = If(criCreateNew.HasValue, New ObjectParameter("criCreateNew", criCreateNew), New ObjectParameter("criCreateNew", GetType(Boolean)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("CopyRateBookDetail", criRateBookIDParameter, criRateBookDetailIDParameter, criEffectiveDateFromParameter, criEffectiveDateToParameter, criCreateNewParameter)
    End Function

    Public Overloads Function supdRateBookDetail_CARENet(criRateBookDetailID As Nullable(Of Integer), criEffectiveDate As Nullable(Of Date), criStartAge As Nullable(Of Decimal), criStopAge As Nullable(Of Decimal), criStartAgeOriginal As Nullable(Of Decimal), criStopAgeOriginal As Nullable(Of Decimal), criFullTimeRateHourly As Nullable(Of Decimal), criPartTimeRateHourly As Nullable(Of Decimal), criFullFeeRateHourly As Nullable(Of Decimal), criFullTimeRateDaily As Nullable(Of Decimal), criPartTimeRateDaily As Nullable(Of Decimal), criFullFeeRateDaily As Nullable(Of Decimal), criFullTimeRateWeekly As Nullable(Of Decimal), criPartTimeRateWeekly As Nullable(Of Decimal), criFullFeeRateWeekly As Nullable(Of Decimal), criFullTimeRateMonthly As Nullable(Of Decimal), criPartTimeRateMonthly As Nullable(Of Decimal), criFullFeeRateMonthly As Nullable(Of Decimal)) As ObjectResult(Of String)

        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))

        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))

        Dim criStartAgeParameter As ObjectParameter = If(criStartAge.HasValue, New ObjectParameter("criStartAge", criStartAge), New ObjectParameter("criStartAge", GetType(Decimal)))

        Dim criStopAgeParameter As ObjectParameter = If(criStopAge.HasValue, New ObjectParameter("criStopAge", criStopAge), New ObjectParameter("criStopAge", GetType(Decimal)))

        Dim criStartAgeOriginalParameter As ObjectParameter = If(criStartAgeOriginal.HasValue, New ObjectParameter("criStartAgeOriginal", criStartAgeOriginal), New ObjectParameter("criStartAgeOriginal", GetType(Decimal)))

        Dim criStopAgeOriginalParameter As ObjectParameter = If(criStopAgeOriginal.HasValue, New ObjectParameter("criStopAgeOriginal", criStopAgeOriginal), New ObjectParameter("criStopAgeOriginal", GetType(Decimal)))

        Dim criFullTimeRateHourlyParameter As ObjectParameter = If(criFullTimeRateHourly.HasValue, New ObjectParameter("criFullTimeRateHourly", criFullTimeRateHourly), New ObjectParameter("criFullTimeRateHourly", GetType(Decimal)))

        Dim criPartTimeRateHourlyParameter As ObjectParameter = If(criPartTimeRateHourly.HasValue, New ObjectParameter("criPartTimeRateHourly", criPartTimeRateHourly), New ObjectParameter("criPartTimeRateHourly", GetType(Decimal)))

        Dim criFullFeeRateHourlyParameter As ObjectParameter = If(criFullFeeRateHourly.HasValue, New ObjectParameter("criFullFeeRateHourly", criFullFeeRateHourly), New ObjectParameter("criFullFeeRateHourly", GetType(Decimal)))

        Dim criFullTimeRateDailyParameter As ObjectParameter = If(criFullTimeRateDaily.HasValue, New ObjectParameter("criFullTimeRateDaily", criFullTimeRateDaily), New ObjectParameter("criFullTimeRateDaily", GetType(Decimal)))

        Dim criPartTimeRateDailyParameter As ObjectParameter = If(criPartTimeRateDaily.HasValue, New ObjectParameter("criPartTimeRateDaily", criPartTimeRateDaily), New ObjectParameter("criPartTimeRateDaily", GetType(Decimal)))

        Dim criFullFeeRateDailyParameter As ObjectParameter = If(criFullFeeRateDaily.HasValue, New ObjectParameter("criFullFeeRateDaily", criFullFeeRateDaily), New ObjectParameter("criFullFeeRateDaily", GetType(Decimal)))

        Dim criFullTimeRateWeeklyParameter As ObjectParameter = If(criFullTimeRateWeekly.HasValue, New ObjectParameter("criFullTimeRateWeekly", criFullTimeRateWeekly), New ObjectParameter("criFullTimeRateWeekly", GetType(Decimal)))

        Dim criPartTimeRateWeeklyParameter As ObjectParameter = If(criPartTimeRateWeekly.HasValue, New ObjectParameter("criPartTimeRateWeekly", criPartTimeRateWeekly), New ObjectParameter("criPartTimeRateWeekly", GetType(Decimal)))

        Dim criFullFeeRateWeeklyParameter As ObjectParameter = If(criFullFeeRateWeekly.HasValue, New ObjectParameter("criFullFeeRateWeekly", criFullFeeRateWeekly), New ObjectParameter("criFullFeeRateWeekly", GetType(Decimal)))

        Dim criFullTimeRateMonthlyParameter As ObjectParameter = If(criFullTimeRateMonthly.HasValue, New ObjectParameter("criFullTimeRateMonthly", criFullTimeRateMonthly), New ObjectParameter("criFullTimeRateMonthly", GetType(Decimal)))

        Dim criPartTimeRateMonthlyParameter As ObjectParameter = If(criPartTimeRateMonthly.HasValue, New ObjectParameter("criPartTimeRateMonthly", criPartTimeRateMonthly), New ObjectParameter("criPartTimeRateMonthly", GetType(Decimal)))

        Dim criFullFeeRateMonthlyParameter As ObjectParameter = If(criFullFeeRateMonthly.HasValue, New ObjectParameter("criFullFeeRateMonthly", criFullFeeRateMonthly), New ObjectParameter("criFullFeeRateMonthly", GetType(Decimal)))

        Return MyBase.ExecuteFunction(Of String)("supdRateBookDetail_CARENet", criRateBookDetailIDParameter, criEffectiveDateParameter, criStartAgeParameter, criStopAgeParameter, criStartAgeOriginalParameter, criStopAgeOriginalParameter, criFullTimeRateHourlyParameter, criPartTimeRateHourlyParameter, criFullFeeRateHourlyParameter, criFullTimeRateDailyParameter, criPartTimeRateDailyParameter, criFullFeeRateDailyParameter, criFullTimeRateWeeklyParameter, criPartTimeRateWeeklyParameter, criFullFeeRateWeeklyParameter, criFullTimeRateMonthlyParameter, criPartTimeRateMonthlyParameter, criFullFeeRateMonthlyParameter)
    End Function

    Public Overloads Function sfrmSetupProgram_lstProgram(criDisplay As Nullable(Of Integer)) As ObjectResult(Of sfrmSetupProgram_lstProgram_Result)

        Dim criDisplayParameter As ObjectParameter = If(criDisplay.HasValue, New ObjectParameter("criDisplay", criDisplay), New ObjectParameter("criDisplay", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of sfrmSetupProgram_lstProgram_Result)("sfrmSetupProgram_lstProgram", criDisplayParameter)
    End Function

    Public Overloads Function SetupProgram_ProgramList(criDisplay As Nullable(Of Integer)) As ObjectResult(Of SetupProgram_ProgramListItem)

        Dim criDisplayParameter As ObjectParameter = If(criDisplay.HasValue, New ObjectParameter("criDisplay", criDisplay), New ObjectParameter("criDisplay", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of SetupProgram_ProgramListItem)("SetupProgram_ProgramList", criDisplayParameter)
    End Function

    Public Overloads Function SetupSpecialist_SpecialistList(criDisplay As Nullable(Of Integer)) As ObjectResult(Of SetupSpecialist_SpecialistListItem)

        Dim criDisplayParameter As ObjectParameter = If(criDisplay.HasValue, New ObjectParameter("criDisplay", criDisplay), New ObjectParameter("criDisplay", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of SetupSpecialist_SpecialistListItem)("SetupSpecialist_SpecialistList", criDisplayParameter)
    End Function

    Public Overloads Function sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber(criSpecialistID As Nullable(Of Integer)) As ObjectResult(Of sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber_Result)

        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber_Result)("sfrmSetupSpecialistWorkerNumber_lstSpecialistWorkerNumber", criSpecialistIDParameter)
    End Function

    Public Overloads Function FamilyNeedStatusList(criFamilyID As Nullable(Of Integer)) As ObjectResult(Of FamilyNeedStatusList_Item)

        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of FamilyNeedStatusList_Item)("FamilyNeedStatusList", criFamilyIDParameter)
    End Function

    Public Overloads Function FamilyFeeScheduleEffectiveDate(criFamilyFeeDescriptionID As Nullable(Of Integer)) As ObjectResult(Of FamilyFeeEffectiveDate_Item)

        Dim criFamilyFeeDescriptionIDParameter As ObjectParameter = If(criFamilyFeeDescriptionID.HasValue, New ObjectParameter("criFamilyFeeDescriptionID", criFamilyFeeDescriptionID), New ObjectParameter("criFamilyFeeDescriptionID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of FamilyFeeEffectiveDate_Item)("FamilyFeeScheduleEffectiveDate", criFamilyFeeDescriptionIDParameter)
    End Function

    Public Overloads Function CopyFamilyFee(criSourceDate As Nullable(Of Date), criDestinationDate As Nullable(Of Date), criSourceFamilyFeeDescriptionID As Nullable(Of Integer), criDestinationFamilyFeeDescriptionID As Nullable(Of Integer)) As Integer

        Dim criSourceDateParameter As ObjectParameter = If(criSourceDate.HasValue, New ObjectParameter("criSourceDate", criSourceDate), New ObjectParameter("criSourceDate", GetType(Date)))

        Dim criDestinationDateParameter As ObjectParameter = If(criDestinationDate.HasValue, New ObjectParameter("criDestinationDate", criDestinationDate), New ObjectParameter("criDestinationDate", GetType(Date)))

        Dim criSourceFamilyFeeDescriptionIDParameter As ObjectParameter = If(criSourceFamilyFeeDescriptionID.HasValue, New ObjectParameter("criSourceFamilyFeeDescriptionID", criSourceFamilyFeeDescriptionID), New ObjectParameter("criSourceFamilyFeeDescriptionID", GetType(Integer)))

        Dim criDestinationFamilyFeeDescriptionIDParameter As ObjectParameter = If(criDestinationFamilyFeeDescriptionID.HasValue, New ObjectParameter("criDestinationFamilyFeeDescriptionID", criDestinationFamilyFeeDescriptionID), New ObjectParameter("criDestinationFamilyFeeDescriptionID", GetType(Integer)))

        Return MyBase.ExecuteFunction("CopyFamilyFee", criSourceDateParameter, criDestinationDateParameter, criSourceFamilyFeeDescriptionIDParameter, criDestinationFamilyFeeDescriptionIDParameter)
    End Function

    Public Overloads Function sfrmSetupRateBookDetail_cmbEffectiveDate(criRateBookDetailID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Date))

        Dim criRateBookDetailIDParameter As ObjectParameter = If(criRateBookDetailID.HasValue, New ObjectParameter("criRateBookDetailID", criRateBookDetailID), New ObjectParameter("criRateBookDetailID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of Nullable(Of Date))("sfrmSetupRateBookDetail_cmbEffectiveDate", criRateBookDetailIDParameter)
    End Function

    Public Overloads Function CopyRank(criSourceDate As Nullable(Of Date), criDestinationDate As Nullable(Of Date)) As Integer

        Dim criSourceDateParameter As ObjectParameter = If(criSourceDate.HasValue, New ObjectParameter("criSourceDate", criSourceDate), New ObjectParameter("criSourceDate", GetType(Date)))

        Dim criDestinationDateParameter As ObjectParameter = If(criDestinationDate.HasValue, New ObjectParameter("criDestinationDate", criDestinationDate), New ObjectParameter("criDestinationDate", GetType(Date)))

        Return MyBase.ExecuteFunction("CopyRank", criSourceDateParameter, criDestinationDateParameter)
    End Function

    Public Overloads Function SetupRankEffectiveDate() As ObjectResult(Of SetupRankEffectiveDate_Item)

        Return MyBase.ExecuteFunction(Of SetupRankEffectiveDate_Item)("SetupRankEffectiveDate")
    End Function

    Public Overloads Function RMREffectiveDate(criRMRDescriptionID As Nullable(Of Integer)) As ObjectResult(Of RMREffectiveDate_Item)

        Dim criRMRDescriptionIDParameter As ObjectParameter = If(criRMRDescriptionID.HasValue, New ObjectParameter("criRMRDescriptionID", criRMRDescriptionID), New ObjectParameter("criRMRDescriptionID", GetType(Integer)))

        Return MyBase.ExecuteFunction(Of RMREffectiveDate_Item)("RMREffectiveDate", criRMRDescriptionIDParameter)
    End Function

    Public Overloads Function CopyRegionalMarketRateData(criSourceDate As Nullable(Of Date), criDestinationDate As Nullable(Of Date), criSourceRMRDescriptionID As Nullable(Of Integer), criDestinationRMRDescriptionID As Nullable(Of Integer)) As Integer

        Dim criSourceDateParameter As ObjectParameter = If(criSourceDate.HasValue, New ObjectParameter("criSourceDate", criSourceDate), New ObjectParameter("criSourceDate", GetType(Date)))

        Dim criDestinationDateParameter As ObjectParameter = If(criDestinationDate.HasValue, New ObjectParameter("criDestinationDate", criDestinationDate), New ObjectParameter("criDestinationDate", GetType(Date)))

        Dim criSourceRMRDescriptionIDParameter As ObjectParameter = If(criSourceRMRDescriptionID.HasValue, New ObjectParameter("criSourceRMRDescriptionID", criSourceRMRDescriptionID), New ObjectParameter("criSourceRMRDescriptionID", GetType(Integer)))

        Dim criDestinationRMRDescriptionIDParameter As ObjectParameter = If(criDestinationRMRDescriptionID.HasValue, New ObjectParameter("criDestinationRMRDescriptionID", criDestinationRMRDescriptionID), New ObjectParameter("criDestinationRMRDescriptionID", GetType(Integer)))

        Return MyBase.ExecuteFunction("CopyRegionalMarketRateData", criSourceDateParameter, criDestinationDateParameter, criSourceRMRDescriptionIDParameter, criDestinationRMRDescriptionIDParameter)
    End Function

#End Region

End Class
