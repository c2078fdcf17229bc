' Exposes database functions declared in the entity model as ordinary typed methods on the
' CAREEntities context. Each method wraps every argument in an ObjectParameter and passes these,
' with the function's model name, to ObjectContext.ExecuteFunction. An argument with no value
' still becomes a parameter, built from a CLR type alone, so the database gets a typed null rather
' than losing the argument. Methods that name a row type return an ObjectResult whose rows are
' read from the database when it is enumerated. Methods returning Integer pass back the count that
' ExecuteFunction reports. The methods keep no fields of their own and share only the context they
' run on.
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits Global.System.Data.Entity.Core.Objects.ObjectContext

    ''' <summary>
    ''' Returns the rows produced by the model function "SearchSchool", materialized as SchoolSearch
    ''' objects. Any of the four criteria may be left empty. For example, SearchSchool(Nothing,
    ''' "Lincoln", Nothing, Nothing) sends a null Integer for the ID, "Lincoln" for the name, and
    ''' null Strings for the address and city.
    ''' </summary>
    Public Function SearchSchool(criSchoolID As Global.System.Nullable(Of Integer), criSchoolName As String, criStreetAddress As String, criCity As String) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of SchoolSearch)
        ' The pattern used for every argument in this file: a value becomes a parameter carrying
        ' that value, and no value becomes a parameter carrying only its type. The type is needed
        ' because a bare null gives the provider no way to choose a database type.
        Dim criSchoolIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSchoolID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolID", criSchoolID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolID", GetType(Integer)))

        ' Only Nothing takes the typed-null branch. An empty string is not Nothing, so it is sent
        ' as an actual string value.
        Dim criSchoolNameParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSchoolName IsNot Nothing, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolName", criSchoolName), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolName", GetType(String)))

        Dim criStreetAddressParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStreetAddress IsNot Nothing, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStreetAddress", criStreetAddress), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStreetAddress", GetType(String)))

        Dim criCityParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criCity IsNot Nothing, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criCity", criCity), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criCity", GetType(String)))

        ' The parameter names above must match the function import's parameter names exactly.
        ' Renaming one of those strings without changing the model makes this call fail. The
        ' returned ObjectResult can be enumerated only once; a caller that needs the rows again
        ' has to copy them into a list.
        Return MyBase.ExecuteFunction(Of SchoolSearch)("SearchSchool", criSchoolIDParameter, criSchoolNameParameter, criStreetAddressParameter, criCityParameter)
    End Function

    ''' <summary>
    ''' Wraps the model function "SearchSchoolDistrict" with an optional ID and an optional name. It
    ''' follows the same null handling as SearchSchool and returns SchoolDistrictSearch rows.
    ''' </summary>
    Public Function SearchSchoolDistrict(criSchoolDistrictID As Global.System.Nullable(Of Integer), criSchoolDistrictName As String) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of SchoolDistrictSearch)
        Dim criSchoolDistrictIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSchoolDistrictID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolDistrictID", criSchoolDistrictID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolDistrictID", GetType(Integer)))

        Dim criSchoolDistrictNameParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSchoolDistrictName IsNot Nothing, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolDistrictName", criSchoolDistrictName), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSchoolDistrictName", GetType(String)))

        ' The generic type argument decides which class the result columns are mapped onto. That
        ' class must match the shape the model declares for this function.
        Return MyBase.ExecuteFunction(Of SchoolDistrictSearch)("SearchSchoolDistrict", criSchoolDistrictIDParameter, criSchoolDistrictNameParameter)
    End Function

    ''' <summary>
    ''' Runs the model function "PasteVacation" and returns no rows, only the Integer that
    ''' ExecuteFunction reports. The type code is a nullable Byte, so an out-of-range number fails
    ''' the conversion at the caller before this method runs.
    ''' </summary>
    Public Function PasteVacation(criType As Global.System.Nullable(Of Byte), criIDFrom As Global.System.Nullable(Of Integer), criIDTo As Global.System.Nullable(Of Integer), criStartDate As Global.System.Nullable(Of Date), criStopDate As Global.System.Nullable(Of Date)) As Integer
        ' A null type is declared as Byte, not Integer, so it matches the type of the argument it
        ' stands in for.
        Dim criTypeParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criType.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criType", criType), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criType", GetType(Byte)))

        Dim criIDFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criIDFrom.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDFrom", criIDFrom), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDFrom", GetType(Integer)))

        Dim criIDToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criIDTo.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDTo", criIDTo), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDTo", GetType(Integer)))

        Dim criStartDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStartDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", criStartDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStopDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", criStopDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", GetType(Date)))

        ' The non-generic overload returns the number of rows the provider reports as affected. It
        ' is not a value the function itself hands back.
        Return MyBase.ExecuteFunction("PasteVacation", criTypeParameter, criIDFromParameter, criIDToParameter, criStartDateParameter, criStopDateParameter)
    End Function

    ''' <summary>
    ''' Passes ten optional criteria to the model function "Schedule_ValidateRMR" and returns its
    ''' rows as Schedule_ValidateRMR_Item objects. Every argument is nullable, so the caller can
    ''' leave any of them unset and the function still receives all ten parameters, with nulls where
    ''' values are missing.
    ''' </summary>
    Public Function Schedule_ValidateRMR(criScheduleID As Global.System.Nullable(Of Integer), criChildID As Global.System.Nullable(Of Integer), criProviderID As Global.System.Nullable(Of Integer), criProviderTypeID As Global.System.Nullable(Of Integer), criStartDate As Global.System.Nullable(Of Date), criStopDate As Global.System.Nullable(Of Date), criWeeklyHoursRegular As Global.System.Nullable(Of Decimal), criWeeklyHoursVacation As Global.System.Nullable(Of Decimal), criUseCurrentDate As Global.System.Nullable(Of Boolean), criTemp As Global.System.Nullable(Of Boolean)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of Schedule_ValidateRMR_Item)
        ' Each parameter keeps its own name, so a null here is sent under the name criScheduleID
        ' and is never shifted onto a neighboring argument.
        Dim criScheduleIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criScheduleID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criScheduleID", criScheduleID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criScheduleID", GetType(Integer)))

        Dim criChildIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criChildID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", criChildID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criProviderID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", criProviderID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", GetType(Integer)))

        Dim criProviderTypeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criProviderTypeID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderTypeID", criProviderTypeID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderTypeID", GetType(Integer)))

        Dim criStartDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStartDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", criStartDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStopDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", criStopDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", GetType(Date)))

        ' Weekly hours are Decimal, so fractional values pass through unrounded. For example, 12.5
        ' regular hours reaches the database as 12.5.
        Dim criWeeklyHoursRegularParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criWeeklyHoursRegular.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursRegular", criWeeklyHoursRegular), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursRegular", GetType(Decimal)))

        Dim criWeeklyHoursVacationParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criWeeklyHoursVacation.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursVacation", criWeeklyHoursVacation), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursVacation", GetType(Decimal)))

        ' A Boolean criterion has three states here: True, False, or a typed null when the caller
        ' leaves it unset.
        Dim criUseCurrentDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUseCurrentDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUseCurrentDate", criUseCurrentDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUseCurrentDate", GetType(Boolean)))

        Dim criTempParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTemp.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemp", criTemp), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemp", GetType(Boolean)))

        ' The argument order in this call matches the order of the declarations above. The
        ' parameter names, not their positions, are what the model function is matched against.
        Return MyBase.ExecuteFunction(Of Schedule_ValidateRMR_Item)("Schedule_ValidateRMR", criScheduleIDParameter, criChildIDParameter, criProviderIDParameter, criProviderTypeIDParameter, criStartDateParameter, criStopDateParameter, criWeeklyHoursRegularParameter, criWeeklyHoursVacationParameter, criUseCurrentDateParameter, criTempParameter)
    End Function

    ''' <summary>
    ''' Takes the same ten criteria, with the same names and null handling, as Schedule_ValidateRMR.
    ''' It calls the model function "Schedule_ValidateRMR_SetCoPay" and returns no rows, only the
    ''' count that ExecuteFunction reports. Any change to the shared parameter list has to be made
    ''' in both methods, or one of them will no longer match its function import.
    ''' </summary>
    Public Function Schedule_ValidateRMR_SetCoPay(criScheduleID As Global.System.Nullable(Of Integer), criChildID As Global.System.Nullable(Of Integer), criProviderID As Global.System.Nullable(Of Integer), criProviderTypeID As Global.System.Nullable(Of Integer), criStartDate As Global.System.Nullable(Of Date), criStopDate As Global.System.Nullable(Of Date), criWeeklyHoursRegular As Global.System.Nullable(Of Decimal), criWeeklyHoursVacation As Global.System.Nullable(Of Decimal), criUseCurrentDate As Global.System.Nullable(Of Boolean), criTemp As Global.System.Nullable(Of Boolean)) As Integer
        Dim criScheduleIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criScheduleID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criScheduleID", criScheduleID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criScheduleID", GetType(Integer)))

        Dim criChildIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criChildID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", criChildID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", GetType(Integer)))

        Dim criProviderIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criProviderID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", criProviderID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", GetType(Integer)))

        Dim criProviderTypeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criProviderTypeID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderTypeID", criProviderTypeID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderTypeID", GetType(Integer)))

        Dim criStartDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStartDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", criStartDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStopDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", criStopDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", GetType(Date)))

        Dim criWeeklyHoursRegularParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criWeeklyHoursRegular.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursRegular", criWeeklyHoursRegular), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursRegular", GetType(Decimal)))

        Dim criWeeklyHoursVacationParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criWeeklyHoursVacation.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursVacation", criWeeklyHoursVacation), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criWeeklyHoursVacation", GetType(Decimal)))

        Dim criUseCurrentDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUseCurrentDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUseCurrentDate", criUseCurrentDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUseCurrentDate", GetType(Boolean)))

        Dim criTempParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTemp.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemp", criTemp), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTemp", GetType(Boolean)))

        ' The result is the affected-row count from the provider, so a caller checking it for
        ' success depends on what the database function reports.
        Return MyBase.ExecuteFunction("Schedule_ValidateRMR_SetCoPay", criScheduleIDParameter, criChildIDParameter, criProviderIDParameter, criProviderTypeIDParameter, criStartDateParameter, criStopDateParameter, criWeeklyHoursRegularParameter, criWeeklyHoursVacationParameter, criUseCurrentDateParameter, criTempParameter)
    End Function

    ''' <summary>
    ''' The only method here with no parameters. It runs "FoodProgramEligibilityEffectiveDate" and
    ''' returns its rows as FoodProgramEligibilityEffectiveDate_Item objects.
    ''' </summary>
    Public Function FoodProgramEligibilityEffectiveDate() As Global.System.Data.Entity.Core.Objects.ObjectResult(Of FoodProgramEligibilityEffectiveDate_Item)
        ' With no ObjectParameter arguments, the params array passed to ExecuteFunction is empty.
        Return MyBase.ExecuteFunction(Of FoodProgramEligibilityEffectiveDate_Item)("FoodProgramEligibilityEffectiveDate")
    End Function

    ''' <summary>
    ''' Sends a source date and a destination date to the model function
    ''' "CopyFoodProgramEligibility" and returns the reported row count. Either date may be missing
    ''' and is then sent as a typed null Date.
    ''' </summary>
    Public Function CopyFoodProgramEligibility(criSourceDate As Global.System.Nullable(Of Date), criDestinationDate As Global.System.Nullable(Of Date)) As Integer
        Dim criSourceDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSourceDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSourceDate", criSourceDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSourceDate", GetType(Date)))

        Dim criDestinationDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criDestinationDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDestinationDate", criDestinationDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criDestinationDate", GetType(Date)))

        ' The two parameters are matched by name, so the model must declare both criSourceDate and
        ' criDestinationDate for this call to succeed.
        Return MyBase.ExecuteFunction("CopyFoodProgramEligibility", criSourceDateParameter, criDestinationDateParameter)
    End Function

    ''' <summary>
    ''' Runs "ValidateSchoolDates" with a child ID, two dates and a child-school ID. The result is a
    ''' sequence of nullable Integers rather than entity rows. The result type itself allows for no
    ''' rows at all, and for a row whose value is null.
    ''' </summary>
    Public Function ValidateSchoolDates(criChildID As Global.System.Nullable(Of Integer), criStartDate As Global.System.Nullable(Of Date), criStopDate As Global.System.Nullable(Of Date), criChildSchoolID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of Global.System.Nullable(Of Integer))
        Dim criChildIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criChildID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", criChildID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildID", GetType(Integer)))

        Dim criStartDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStartDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", criStartDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStartDate", GetType(Date)))

        Dim criStopDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criStopDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", criStopDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criStopDate", GetType(Date)))

        Dim criChildSchoolIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criChildSchoolID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildSchoolID", criChildSchoolID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criChildSchoolID", GetType(Integer)))

        ' Using Nullable(Of Integer) as the element type lets a null column value come back as
        ' Nothing instead of failing to convert to Integer.
        Return MyBase.ExecuteFunction(Of Global.System.Nullable(Of Integer))("ValidateSchoolDates", criChildIDParameter, criStartDateParameter, criStopDateParameter, criChildSchoolIDParameter)
    End Function

    ''' <summary>
    ''' Calls "SpecialistAssignedList" with a user ID and a type ID and returns SpecialistFamilies
    ''' rows. SpecialistTransferList below uses the same row class and parameter names, so both
    ''' functions must return columns that fit SpecialistFamilies.
    ''' </summary>
    Public Function SpecialistAssignedList(criUserID As Global.System.Nullable(Of Integer), criTypeID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of SpecialistFamilies)
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        Dim criTypeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTypeID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", criTypeID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", GetType(Integer)))

        ' The rows are fetched from the database when the ObjectResult is enumerated. The context
        ' has to stay open until then.
        Return MyBase.ExecuteFunction(Of SpecialistFamilies)("SpecialistAssignedList", criUserIDParameter, criTypeIDParameter)
    End Function

    ''' <summary>
    ''' Has the same signature and parameter handling as SpecialistAssignedList. It differs only in
    ''' the function name passed to ExecuteFunction.
    ''' </summary>
    Public Function SpecialistTransferList(criUserID As Global.System.Nullable(Of Integer), criTypeID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of SpecialistFamilies)
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        Dim criTypeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTypeID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", criTypeID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", GetType(Integer)))

        ' Because the row class is shared, adding a column to SpecialistFamilies affects the
        ' results of both list methods.
        Return MyBase.ExecuteFunction(Of SpecialistFamilies)("SpecialistTransferList", criUserIDParameter, criTypeIDParameter)
    End Function

    ''' <summary>
    ''' Calls "InsertTransferSpecialist" with five optional values and returns the reported row
    ''' count. As in PasteVacation, the option argument is a Byte, so its null form is declared with
    ''' GetType(Byte).
    ''' </summary>
    Public Function InsertTransferSpecialist(criUserID As Global.System.Nullable(Of Integer), criSpecialistID As Global.System.Nullable(Of Integer), criTermOption As Global.System.Nullable(Of Byte), criTermDate As Global.System.Nullable(Of Date), criTypeID As Global.System.Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        Dim criSpecialistIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSpecialistID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistID", criSpecialistID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistID", GetType(Integer)))

        ' A Byte value of 0 is a real value and is sent as 0. Only an unset Nullable is sent as
        ' null.
        Dim criTermOptionParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTermOption.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTermOption", criTermOption), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTermOption", GetType(Byte)))

        Dim criTermDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTermDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTermDate", criTermDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTermDate", GetType(Date)))

        Dim criTypeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTypeID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", criTypeID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", GetType(Integer)))

        ' No rows come back from this call; only the Integer count is available to the caller.
        Return MyBase.ExecuteFunction("InsertTransferSpecialist", criUserIDParameter, criSpecialistIDParameter, criTermOptionParameter, criTermDateParameter, criTypeIDParameter)
    End Function

    ''' <summary>
    ''' Sends six optional values, IDs and dates, to the model function "sdelFamilySpecialist" and
    ''' returns the reported row count. Each one keeps the typed-null fallback, so the function
    ''' always receives all six parameters.
    ''' </summary>
    Public Function sdelFamilySpecialist(criFamilySpecialistID As Global.System.Nullable(Of Integer), criUserID As Global.System.Nullable(Of Integer), criUpdateDate As Global.System.Nullable(Of Date), criUpdateUserID As Global.System.Nullable(Of Integer), criEntryUserID As Global.System.Nullable(Of Integer), criEntryDate As Global.System.Nullable(Of Date)) As Integer
        Dim criFamilySpecialistIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criFamilySpecialistID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilySpecialistID", criFamilySpecialistID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilySpecialistID", GetType(Integer)))

        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        Dim criUpdateDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUpdateDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUpdateDate", criUpdateDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUpdateDate", GetType(Date)))

        Dim criUpdateUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUpdateUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUpdateUserID", criUpdateUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUpdateUserID", GetType(Integer)))

        Dim criEntryUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criEntryUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEntryUserID", criEntryUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEntryUserID", GetType(Integer)))

        Dim criEntryDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criEntryDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEntryDate", criEntryDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criEntryDate", GetType(Date)))

        ' The six ObjectParameters appear in declaration order, and the names must match the
        ' function import, as with the other calls.
        Return MyBase.ExecuteFunction("sdelFamilySpecialist", criFamilySpecialistIDParameter, criUserIDParameter, criUpdateDateParameter, criUpdateUserIDParameter, criEntryUserIDParameter, criEntryDateParameter)
    End Function

    ''' <summary>
    ''' Takes a single user ID and runs "ClearSpecialsitTransferFamilyList", returning the reported
    ''' row count. If the ID is not set, the function still runs, with a null Integer parameter.
    ''' </summary>
    Public Function ClearSpecialsitTransferFamilyList(criUserID As Global.System.Nullable(Of Integer)) As Integer
        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        ' The function name string must match the model's spelling exactly, since ExecuteFunction
        ' looks the function up by that name.
        Return MyBase.ExecuteFunction("ClearSpecialsitTransferFamilyList", criUserIDParameter)
    End Function

    ''' <summary>
    ''' Passes two specialist IDs, a string list and a type ID to "TransferSpecialist_Transfer" and
    ''' returns the reported row count. The list goes through as one String value; this method does
    ''' not split, parse or check it.
    ''' </summary>
    Public Function TransferSpecialist_Transfer(criSpecialistFrom As Global.System.Nullable(Of Integer), criSpecialistTo As Global.System.Nullable(Of Integer), criIDList As String, criTypeID As Global.System.Nullable(Of Integer)) As Integer
        Dim criSpecialistFromParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSpecialistFrom.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistFrom", criSpecialistFrom), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistFrom", GetType(Integer)))

        Dim criSpecialistToParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criSpecialistTo.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistTo", criSpecialistTo), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criSpecialistTo", GetType(Integer)))

        ' Because the list is a single string, its format is agreed between the caller and the
        ' database function. Passing Nothing sends a typed null String instead of a list.
        Dim criIDListParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criIDList IsNot Nothing, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDList", criIDList), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criIDList", GetType(String)))

        Dim criTypeIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criTypeID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", criTypeID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criTypeID", GetType(Integer)))

        ' As with the other Integer-returning methods, the result is the affected-row count and
        ' not a value computed by the function.
        Return MyBase.ExecuteFunction("TransferSpecialist_Transfer", criSpecialistFromParameter, criSpecialistToParameter, criIDListParameter, criTypeIDParameter)
    End Function

    ''' <summary>
    ''' Calls "FamilyNOA_Copy" with a record ID and a user ID. It returns a sequence of nullable
    ''' Integers rather than a row count, so any value the function selects reaches the caller
    ''' through enumeration.
    ''' </summary>
    Public Function FamilyNOA_Copy(criFamilyNOAID As Global.System.Nullable(Of Integer), criUserID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of Global.System.Nullable(Of Integer))
        Dim criFamilyNOAIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criFamilyNOAID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyNOAID", criFamilyNOAID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyNOAID", GetType(Integer)))

        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        ' This uses the generic overload, so the result is read only when enumerated; nothing
        ' comes back until the caller iterates it.
        Return MyBase.ExecuteFunction(Of Global.System.Nullable(Of Integer))("FamilyNOA_Copy", criFamilyNOAIDParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Sends five values to "FamilyNotes_CopyToProviderLog" and returns the reported row count. The
    ''' notes text is a String, so it uses the IsNot Nothing check rather than HasValue.
    ''' </summary>
    Public Function FamilyNotes_CopyToProviderLog(criFamilyNotesID As Global.System.Nullable(Of Integer), criProviderID As Global.System.Nullable(Of Integer), criLogDate As Global.System.Nullable(Of Date), criLogNotes As String, criUserID As Global.System.Nullable(Of Integer)) As Integer
        Dim criFamilyNotesIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criFamilyNotesID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyNotesID", criFamilyNotesID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyNotesID", GetType(Integer)))

        Dim criProviderIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criProviderID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", criProviderID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderID", GetType(Integer)))

        Dim criLogDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criLogDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLogDate", criLogDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLogDate", GetType(Date)))

        ' Long note text is passed through whole; this method imposes no length limit of its own.
        Dim criLogNotesParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criLogNotes IsNot Nothing, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLogNotes", criLogNotes), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criLogNotes", GetType(String)))

        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        ' The parameter order here follows the method's signature; binding to the function import
        ' is done by name.
        Return MyBase.ExecuteFunction("FamilyNotes_CopyToProviderLog", criFamilyNotesIDParameter, criProviderIDParameter, criLogDateParameter, criLogNotesParameter, criUserIDParameter)
    End Function

    ''' <summary>
    ''' Calls "ProviderLog_CopyToFamilyNotes" with five values that mirror
    ''' FamilyNotes_CopyToProviderLog. This method, however, uses the generic overload and returns a
    ''' sequence of nullable Integers instead of a row count.
    ''' </summary>
    Public Function ProviderLog_CopyToFamilyNotes(criProviderLogID As Global.System.Nullable(Of Integer), criFamilyID As Global.System.Nullable(Of Integer), criNotesDate As Global.System.Nullable(Of Date), criNotes As String, criUserID As Global.System.Nullable(Of Integer)) As Global.System.Data.Entity.Core.Objects.ObjectResult(Of Global.System.Nullable(Of Integer))
        Dim criProviderLogIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criProviderLogID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderLogID", criProviderLogID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criProviderLogID", GetType(Integer)))

        Dim criFamilyIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criFamilyID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", criFamilyID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criFamilyID", GetType(Integer)))

        Dim criNotesDateParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criNotesDate.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criNotesDate", criNotesDate), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criNotesDate", GetType(Date)))

        ' As with criLogNotes in the method above, only Nothing becomes a typed null String; any
        ' other text, including an empty string, is sent as given.
        Dim criNotesParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criNotes IsNot Nothing, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criNotes", criNotes), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criNotes", GetType(String)))

        Dim criUserIDParameter As Global.System.Data.Entity.Core.Objects.ObjectParameter = If(criUserID.HasValue, New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", criUserID), New Global.System.Data.Entity.Core.Objects.ObjectParameter("criUserID", GetType(Integer)))

        ' The element type is Nullable(Of Integer), so a null value selected by the function
        ' reaches the caller as Nothing rather than causing a conversion error.
        Return MyBase.ExecuteFunction(Of Global.System.Nullable(Of Integer))("ProviderLog_CopyToFamilyNotes", criProviderLogIDParameter, criFamilyIDParameter, criNotesDateParameter, criNotesParameter, criUserIDParameter)
    End Function

End Class
