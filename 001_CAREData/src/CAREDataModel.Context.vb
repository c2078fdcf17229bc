' Gives the CAREEntities ObjectContext typed wrappers around the model's function imports, so
' callers can run named database routines with ordinary nullable arguments. Each method turns
' every argument into a named ObjectParameter, using a typed empty parameter when no value is
' given, and passes them to MyBase.ExecuteFunction under a fixed import name. Methods returning
' ObjectResult(Of T) give back rows materialized as a result, item or scalar type, while methods
' returning Integer use the untyped overload and return the affected-row count. None of these
' methods keeps state of its own, so they can be called in any order on one context. Several pairs
' take identical arguments but target different import names and result types.
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the import with the same child and date-range criteria as NewTimeSheet_Program below
    ''' but materializes rows as sfrmNewTimeSheetID_cmbProgram_Result, so the two are not
    ''' interchangeable where a caller depends on the result type. The returned ObjectResult can be
    ''' enumerated only once, so a caller that needs the rows twice should copy them into a list
    ''' first.
    ''' </summary>
    Public Function sfrmNewTimeSheetID_cmbProgram(criChildID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of sfrmNewTimeSheetID_cmbProgram_Result)
        ' A missing value still needs a parameter of the right type, or the import call cannot
        ' bind it. With criChildID = 42 the first branch builds a parameter carrying 42 as Int32.
        ' With criChildID = Nothing the second branch builds a parameter whose value is Nothing
        ' but whose type is Integer, which reaches the database as a typed null rather than being
        ' dropped.
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        ' The string passed here must match a function import name in the model exactly. The
        ' parameter names built above must also match that import's parameter names, or the call
        ' fails at run time rather than at compile time.
        Return MyBase.ExecuteFunction(Of sfrmNewTimeSheetID_cmbProgram_Result)("sfrmNewTimeSheetID_cmbProgram", criChildIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Has the same signature and parameter handling as the method above, but calls the
    ''' NewTimeSheet_Program import and materializes each row as NewTimeSheet_Program_Item. Passing
    ''' Nothing for either date sends a typed null Date, so whatever range the routine applies in
    ''' that case is decided on the database side.
    ''' </summary>
    Public Function NewTimeSheet_Program(criChildID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of NewTimeSheet_Program_Item)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        ' The generic overload maps each returned row onto NewTimeSheet_Program_Item, so column
        ' names in the routine's output must line up with that type's properties.
        Return MyBase.ExecuteFunction(Of NewTimeSheet_Program_Item)("NewTimeSheet_Program", criChildIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Uses the same child and date-range criteria as the program lookups but targets the provider
    ''' import, returning rows as sfrmNewTimeSheetID_lstProvider_Result. As with every method here,
    ''' any argument left as Nothing is sent as a typed null instead of being omitted.
    ''' </summary>
    Public Function sfrmNewTimeSheetID_lstProvider(criChildID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of sfrmNewTimeSheetID_lstProvider_Result)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        ' Rows are read when the ObjectResult is enumerated, and the result can be enumerated a
        ' single time only.
        Return MyBase.ExecuteFunction(Of sfrmNewTimeSheetID_lstProvider_Result)("sfrmNewTimeSheetID_lstProvider", criChildIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Provider counterpart of NewTimeSheet_Program, taking the same three criteria. It differs
    ''' from the method above only in the import name and in materializing rows as
    ''' NewTimeSheet_Provider_Item.
    ''' </summary>
    Public Function NewTimeSheet_Provider(criChildID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of NewTimeSheet_Provider_Item)
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Return MyBase.ExecuteFunction(Of NewTimeSheet_Provider_Item)("NewTimeSheet_Provider", criChildIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Calls an import that returns no mapped rows, so the untyped ExecuteFunction overload is
    ''' used. The Integer returned is the affected-row count reported for the command, not a value
    ''' the routine selects. All three IDs, including the user ID, are optional at this level and go
    ''' through as typed nulls when absent.
    ''' </summary>
    Public Function supdChild_DefaultProgram(criChildID as Nullable(Of Integer), criDefaultProgramID as Nullable(Of Integer), criUserID as Nullable(Of Integer)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criDefaultProgramIDParameter As ObjectParameter = If(criDefaultProgramID.HasValue, New ObjectParameter("criDefaultProgramID", criDefaultProgramID), New ObjectParameter("criDefaultProgramID", GetType(Integer)))
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
    
        ' The non-generic overload executes the command immediately and returns the count
        ' directly, unlike the generic calls, which return a reader-backed result.
        Return MyBase.ExecuteFunction("supdChild_DefaultProgram", criChildIDParameter, criDefaultProgramIDParameter, criUserIDParameter)
    End Function
    
    ''' <summary>
    ''' Same three inputs and the same untyped execution as supdChild_DefaultProgram, but against
    ''' the Child_DefaultProgram import. Callers get back only the affected-row count.
    ''' </summary>
    Public Function Child_DefaultProgram(criChildID as Nullable(Of Integer), criDefaultProgramID as Nullable(Of Integer), criUserID as Nullable(Of Integer)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criDefaultProgramIDParameter As ObjectParameter = If(criDefaultProgramID.HasValue, New ObjectParameter("criDefaultProgramID", criDefaultProgramID), New ObjectParameter("criDefaultProgramID", GetType(Integer)))
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
    
        Return MyBase.ExecuteFunction("Child_DefaultProgram", criChildIDParameter, criDefaultProgramIDParameter, criUserIDParameter)
    End Function
    
    ''' <summary>
    ''' Looks up rows for a family as of an effective date, typed as spGetPriorIncome_Result.
    ''' GetPriorIncome below builds identical parameters but maps the rows to PriorIncomeItem.
    ''' </summary>
    Public Function spGetPriorIncome(criFamilyID as Nullable(Of Integer), criEffectiveDate as Nullable(Of Date)) As ObjectResult(Of spGetPriorIncome_Result)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))
    
        ' Only two parameters are sent, in the order family then date, matching the method's own
        ' argument order.
        Return MyBase.ExecuteFunction(Of spGetPriorIncome_Result)("spGetPriorIncome", criFamilyIDParameter, criEffectiveDateParameter)
    End Function
    
    ''' <summary>
    ''' Same inputs as spGetPriorIncome, but targets the GetPriorIncome import and yields
    ''' PriorIncomeItem rows. The result must be enumerated before another command that needs the
    ''' same reader is run on this context.
    ''' </summary>
    Public Function GetPriorIncome(criFamilyID as Nullable(Of Integer), criEffectiveDate as Nullable(Of Date)) As ObjectResult(Of PriorIncomeItem)
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
        Dim criEffectiveDateParameter As ObjectParameter = If(criEffectiveDate.HasValue, New ObjectParameter("criEffectiveDate", criEffectiveDate), New ObjectParameter("criEffectiveDate", GetType(Date)))
    
        Return MyBase.ExecuteFunction(Of PriorIncomeItem)("GetPriorIncome", criFamilyIDParameter, criEffectiveDateParameter)
    End Function
    
    ''' <summary>
    ''' Accepts seventeen optional filters and forwards every one of them, whether set or not. Each
    ''' unset filter becomes a typed null, so the routine receives the full parameter list on every
    ''' call. Byte-typed filters such as criDataSource, criBalanceType, criFamilyTerminatedStatus
    ''' and criVoid are sent as Byte. Boolean ones such as criBlank and criLimitToProgram are sent
    ''' as Boolean, so their database parameters must accept those types.
    ''' </summary>
    Public Function FamilyFeeHistorySummary(criDivisionID as Nullable(Of Integer), criFamilyID as Nullable(Of Integer), criInvoiceID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date), criDataSource as Nullable(Of Byte), criBalanceType as Nullable(Of Byte), criAgencyID as Nullable(Of Integer), criTransactionTypeID as Nullable(Of Integer), criFamilyTerminatedStatus as Nullable(Of Byte), criBlank as Nullable(Of Boolean), criProgramID as Nullable(Of Integer), criSpecialistID as Nullable(Of Integer), criVoid as Nullable(Of Byte), criProviderID as Nullable(Of Integer), criLimitToProgram as Nullable(Of Boolean), criReferenceNum as String) As ObjectResult(Of FamilyFeeHistorySummaryItem)
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
        Dim criInvoiceIDParameter As ObjectParameter = If(criInvoiceID.HasValue, New ObjectParameter("criInvoiceID", criInvoiceID), New ObjectParameter("criInvoiceID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
        Dim criDataSourceParameter As ObjectParameter = If(criDataSource.HasValue, New ObjectParameter("criDataSource", criDataSource), New ObjectParameter("criDataSource", GetType(Byte)))
        Dim criBalanceTypeParameter As ObjectParameter = If(criBalanceType.HasValue, New ObjectParameter("criBalanceType", criBalanceType), New ObjectParameter("criBalanceType", GetType(Byte)))
        Dim criAgencyIDParameter As ObjectParameter = If(criAgencyID.HasValue, New ObjectParameter("criAgencyID", criAgencyID), New ObjectParameter("criAgencyID", GetType(Integer)))
        Dim criTransactionTypeIDParameter As ObjectParameter = If(criTransactionTypeID.HasValue, New ObjectParameter("criTransactionTypeID", criTransactionTypeID), New ObjectParameter("criTransactionTypeID", GetType(Integer)))
        Dim criFamilyTerminatedStatusParameter As ObjectParameter = If(criFamilyTerminatedStatus.HasValue, New ObjectParameter("criFamilyTerminatedStatus", criFamilyTerminatedStatus), New ObjectParameter("criFamilyTerminatedStatus", GetType(Byte)))
        Dim criBlankParameter As ObjectParameter = If(criBlank.HasValue, New ObjectParameter("criBlank", criBlank), New ObjectParameter("criBlank", GetType(Boolean)))
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))
        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))
        Dim criVoidParameter As ObjectParameter = If(criVoid.HasValue, New ObjectParameter("criVoid", criVoid), New ObjectParameter("criVoid", GetType(Byte)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criLimitToProgramParameter As ObjectParameter = If(criLimitToProgram.HasValue, New ObjectParameter("criLimitToProgram", criLimitToProgram), New ObjectParameter("criLimitToProgram", GetType(Boolean)))
        ' String is a reference type with no HasValue, so the null check compares against Nothing
        ' instead. Only Nothing becomes a typed null String parameter, and any other string,
        ' whatever its length, is passed through as given.
        Dim criReferenceNumParameter As ObjectParameter = If(criReferenceNum IsNot Nothing, New ObjectParameter("criReferenceNum", criReferenceNum), New ObjectParameter("criReferenceNum", GetType(String)))
    
        ' All seventeen parameters are passed in the same order as the method's arguments. Adding
        ' or removing a filter means changing the signature, the parameter construction and this
        ' argument list together with the model's import definition.
        Return MyBase.ExecuteFunction(Of FamilyFeeHistorySummaryItem)("FamilyFeeHistorySummary", criDivisionIDParameter, criFamilyIDParameter, criInvoiceIDParameter, criStartDateParameter, criStopDateParameter, criDataSourceParameter, criBalanceTypeParameter, criAgencyIDParameter, criTransactionTypeIDParameter, criFamilyTerminatedStatusParameter, criBlankParameter, criProgramIDParameter, criSpecialistIDParameter, criVoidParameter, criProviderIDParameter, criLimitToProgramParameter, criReferenceNumParameter)
    End Function
    
    ''' <summary>
    ''' Returns a single column of nullable integers rather than entity rows. A database null in a
    ''' row surfaces as Nothing, and a routine returning no rows yields an empty result. A caller
    ''' taking the first element must therefore handle both an empty sequence and a Nothing value.
    ''' </summary>
    Public Function sfrmTimeSheetEntry_DefaultPaymentSource(criChildID as Nullable(Of Integer), criProviderID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        ' The generic argument Nullable(Of Integer) makes EF materialize the scalar column
        ' directly instead of mapping to a complex type.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("sfrmTimeSheetEntry_DefaultPaymentSource", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Identical in inputs and scalar result to sfrmTimeSheetEntry_DefaultPaymentSource, but calls
    ''' the DefaultPaymentSource import. The same empty-result and null-value handling applies to
    ''' whoever reads it.
    ''' </summary>
    Public Function DefaultPaymentSource(criChildID as Nullable(Of Integer), criProviderID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("DefaultPaymentSource", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Takes child, provider and date range and returns a nullable-integer column. Like the other
    ''' scalar imports, its result may contain Nothing or be empty and can be enumerated only once.
    ''' </summary>
    Public Function sfrmTimeSheetEntry_CheckAttendance(criChildID as Nullable(Of Integer), criProviderID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("sfrmTimeSheetEntry_CheckAttendance", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Same four criteria as the attendance check above, but the import maps no result, so only the
    ''' affected-row count comes back. A caller needing the routine's data has to read it through a
    ''' separate call.
    ''' </summary>
    Public Function sfrmTimeSheetEntry_DefaultAttendance(criChildID as Nullable(Of Integer), criProviderID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        ' The untyped overload runs the routine right away, so any rows it changes are committed
        ' or rolled back by the database's own handling, not by a later SaveChanges.
        Return MyBase.ExecuteFunction("sfrmTimeSheetEntry_DefaultAttendance", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Another untyped import over child, provider and date range, which returns the affected-row
    ''' count. Passing Nothing for the provider or either date sends typed nulls, as in the methods
    ''' above.
    ''' </summary>
    Public Function sinsAttendanceHistoryDetail_Temp(criChildID as Nullable(Of Integer), criProviderID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Return MyBase.ExecuteFunction("sinsAttendanceHistoryDetail_Temp", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Mirrors sfrmTimeSheetEntry_CheckAttendance exactly in inputs and nullable-integer result,
    ''' differing only in the import name it executes.
    ''' </summary>
    Public Function TimeSheetEntry_CheckAttendance(criChildID as Nullable(Of Integer), criProviderID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As ObjectResult(Of Nullable(Of Integer))
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("TimeSheetEntry_CheckAttendance", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Mirrors sfrmTimeSheetEntry_DefaultAttendance, returning only the affected-row count from the
    ''' TimeSheetEntry_DefaultAttendance import.
    ''' </summary>
    Public Function TimeSheetEntry_DefaultAttendance(criChildID as Nullable(Of Integer), criProviderID as Nullable(Of Integer), criStartDate as Nullable(Of Date), criStopDate as Nullable(Of Date)) As Integer
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Return MyBase.ExecuteFunction("TimeSheetEntry_DefaultAttendance", criChildIDParameter, criProviderIDParameter, criStartDateParameter, criStopDateParameter)
    End Function
    
    ''' <summary>
    ''' Takes a single optional ID and returns the affected-row count. A count of zero means no row
    ''' was changed, and passing Nothing sends a typed null ID, whose handling is left to the
    ''' routine.
    ''' </summary>
    Public Function AttendanceHistoryDetail_Delete(criAttendanceHistoryDetailID as Nullable(Of Integer)) As Integer
        Dim criAttendanceHistoryDetailIDParameter As ObjectParameter = If(criAttendanceHistoryDetailID.HasValue, New ObjectParameter("criAttendanceHistoryDetailID", criAttendanceHistoryDetailID), New ObjectParameter("criAttendanceHistoryDetailID", GetType(Integer)))
    
        ' The count returned here comes from the command itself. Entities already tracked by this
        ' context are not updated or detached by this call.
        Return MyBase.ExecuteFunction("AttendanceHistoryDetail_Delete", criAttendanceHistoryDetailIDParameter)
    End Function
    
End Class
