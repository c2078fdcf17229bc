' Lets callers run store functions imported into the Entity Framework model as ordinary methods on
' the CAREEntities object context. Each wrapper turns its arguments one by one into
' ObjectParameter objects. An argument that has a value is passed with that value, and one that is
' Nothing is passed with only a CLR type. All the parameters then go to the inherited
' ExecuteFunction together with the function import's name. The methods share no state beyond the
' context and its connection, so they can be called in any order, and Option Strict Off lets the
' file use implicit narrowing conversions and late binding.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity
Imports System.Data.Entity.Infrastructure
Imports System.Data.Entity.Core.Objects

Partial Public Class CAREEntities
    Inherits ObjectContext

    ''' <summary>
    ''' Runs the SearchFamilyNew import with 29 parameters and materialises the returned rows as
    ''' SearchFamilyResultNew objects. The wrapper filters, validates and pages nothing itself, and
    ''' the store function decides how the criteria, the SearchBy flags and the paging values
    ''' combine. The returned ObjectResult can be enumerated only once, so a caller that needs the
    ''' rows twice must copy them into a list first.
    ''' </summary>
    Public Function SearchFamilyNew(criFamilyID As Nullable(Of Integer), criPrimarySecondary As Nullable(Of Byte), criFamilyName As String, criCaseNumber As String, criSSN As String, criPhoneNumber As String, criAddress1 As String, criCity As String, criState As String, criZipCode As String, criTermShow As Nullable(Of Byte), criTermDateFrom As Nullable(Of  Date), criTermDateTo As Nullable(Of  Date), criSearchString As String, criSearchByFamilyID As Nullable(Of Boolean), criSearchByFamilyName As Nullable(Of Boolean), criSearchByCaseNumber As Nullable(Of Boolean), criSearchBySSN As Nullable(Of Boolean), criSearchByPhoneNumber As Nullable(Of Boolean), criSearchByCellPhone As Nullable(Of Boolean), criSearchByAddress As Nullable(Of Boolean), criSearchByCity As Nullable(Of Boolean), criSearchByState As Nullable(Of Boolean), criSearchByZipCode As Nullable(Of Boolean), criSearchByEmail As Nullable(Of Boolean), criLimitByUser As Nullable(Of Boolean), criUserID As Nullable(Of Integer), criPageNumber As Nullable(Of Integer), criRecordsPerPage As Nullable(Of Integer)) As ObjectResult(Of SearchFamilyResultNew)
        ' A missing value is built from GetType(Integer) instead of a value because a null carries
        ' no type, and the provider needs one to declare the parameter. Its Value stays unset, so
        ' the store function receives a database null. For example, criFamilyID = 42 sends 42,
        ' while criFamilyID = Nothing sends a null Integer parameter rather than leaving the
        ' parameter out.
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
    
        ' The type given here must agree with the parameter declared on the function import, so
        ' changing the signature's Byte to another numeric type also means changing this GetType
        ' and the model.
        Dim criPrimarySecondaryParameter As ObjectParameter = If(criPrimarySecondary.HasValue, New ObjectParameter("criPrimarySecondary", criPrimarySecondary), New ObjectParameter("criPrimarySecondary", GetType(Byte)))
    
        ' Strings are reference types, so the test is IsNot Nothing instead of HasValue. Any
        ' non-Nothing string, even one with no characters, is sent as a value, and only Nothing
        ' becomes a typed null.
        Dim criFamilyNameParameter As ObjectParameter = If(criFamilyName IsNot Nothing, New ObjectParameter("criFamilyName", criFamilyName), New ObjectParameter("criFamilyName", GetType(String)))
    
        Dim criCaseNumberParameter As ObjectParameter = If(criCaseNumber IsNot Nothing, New ObjectParameter("criCaseNumber", criCaseNumber), New ObjectParameter("criCaseNumber", GetType(String)))
    
        ' Passed through exactly as given, with no trimming or reformatting; any normalisation
        ' must happen before the call or inside the store function.
        Dim criSSNParameter As ObjectParameter = If(criSSN IsNot Nothing, New ObjectParameter("criSSN", criSSN), New ObjectParameter("criSSN", GetType(String)))
    
        Dim criPhoneNumberParameter As ObjectParameter = If(criPhoneNumber IsNot Nothing, New ObjectParameter("criPhoneNumber", criPhoneNumber), New ObjectParameter("criPhoneNumber", GetType(String)))
    
        Dim criAddress1Parameter As ObjectParameter = If(criAddress1 IsNot Nothing, New ObjectParameter("criAddress1", criAddress1), New ObjectParameter("criAddress1", GetType(String)))
    
        Dim criCityParameter As ObjectParameter = If(criCity IsNot Nothing, New ObjectParameter("criCity", criCity), New ObjectParameter("criCity", GetType(String)))
    
        Dim criStateParameter As ObjectParameter = If(criState IsNot Nothing, New ObjectParameter("criState", criState), New ObjectParameter("criState", GetType(String)))
    
        Dim criZipCodeParameter As ObjectParameter = If(criZipCode IsNot Nothing, New ObjectParameter("criZipCode", criZipCode), New ObjectParameter("criZipCode", GetType(String)))
    
        ' This Byte argument is forwarded unchanged, so any range or meaning for its values is
        ' defined only by the store function.
        Dim criTermShowParameter As ObjectParameter = If(criTermShow.HasValue, New ObjectParameter("criTermShow", criTermShow), New ObjectParameter("criTermShow", GetType(Byte)))
    
        ' The two date bounds are independent Nullables, so either one can be supplied alone, and
        ' any ordering rule between them is left to the store function.
        Dim criTermDateFromParameter As ObjectParameter = If(criTermDateFrom.HasValue, New ObjectParameter("criTermDateFrom", criTermDateFrom), New ObjectParameter("criTermDateFrom", GetType(Date)))
    
        Dim criTermDateToParameter As ObjectParameter = If(criTermDateTo.HasValue, New ObjectParameter("criTermDateTo", criTermDateTo), New ObjectParameter("criTermDateTo", GetType(Date)))
    
        ' The search string is sent apart from the per-field criteria above. The eleven SearchBy
        ' flags that follow each become their own Boolean parameter, and a flag left as Nothing
        ' arrives as null, which the store function receives as distinct from False.
        Dim criSearchStringParameter As ObjectParameter = If(criSearchString IsNot Nothing, New ObjectParameter("criSearchString", criSearchString), New ObjectParameter("criSearchString", GetType(String)))
    
        Dim criSearchByFamilyIDParameter As ObjectParameter = If(criSearchByFamilyID.HasValue, New ObjectParameter("criSearchByFamilyID", criSearchByFamilyID), New ObjectParameter("criSearchByFamilyID", GetType(Boolean)))
    
        Dim criSearchByFamilyNameParameter As ObjectParameter = If(criSearchByFamilyName.HasValue, New ObjectParameter("criSearchByFamilyName", criSearchByFamilyName), New ObjectParameter("criSearchByFamilyName", GetType(Boolean)))
    
        Dim criSearchByCaseNumberParameter As ObjectParameter = If(criSearchByCaseNumber.HasValue, New ObjectParameter("criSearchByCaseNumber", criSearchByCaseNumber), New ObjectParameter("criSearchByCaseNumber", GetType(Boolean)))
    
        Dim criSearchBySSNParameter As ObjectParameter = If(criSearchBySSN.HasValue, New ObjectParameter("criSearchBySSN", criSearchBySSN), New ObjectParameter("criSearchBySSN", GetType(Boolean)))
    
        Dim criSearchByPhoneNumberParameter As ObjectParameter = If(criSearchByPhoneNumber.HasValue, New ObjectParameter("criSearchByPhoneNumber", criSearchByPhoneNumber), New ObjectParameter("criSearchByPhoneNumber", GetType(Boolean)))
    
        Dim criSearchByCellPhoneParameter As ObjectParameter = If(criSearchByCellPhone.HasValue, New ObjectParameter("criSearchByCellPhone", criSearchByCellPhone), New ObjectParameter("criSearchByCellPhone", GetType(Boolean)))
    
        Dim criSearchByAddressParameter As ObjectParameter = If(criSearchByAddress.HasValue, New ObjectParameter("criSearchByAddress", criSearchByAddress), New ObjectParameter("criSearchByAddress", GetType(Boolean)))
    
        Dim criSearchByCityParameter As ObjectParameter = If(criSearchByCity.HasValue, New ObjectParameter("criSearchByCity", criSearchByCity), New ObjectParameter("criSearchByCity", GetType(Boolean)))
    
        Dim criSearchByStateParameter As ObjectParameter = If(criSearchByState.HasValue, New ObjectParameter("criSearchByState", criSearchByState), New ObjectParameter("criSearchByState", GetType(Boolean)))
    
        Dim criSearchByZipCodeParameter As ObjectParameter = If(criSearchByZipCode.HasValue, New ObjectParameter("criSearchByZipCode", criSearchByZipCode), New ObjectParameter("criSearchByZipCode", GetType(Boolean)))
    
        Dim criSearchByEmailParameter As ObjectParameter = If(criSearchByEmail.HasValue, New ObjectParameter("criSearchByEmail", criSearchByEmail), New ObjectParameter("criSearchByEmail", GetType(Boolean)))
    
        ' The flag and the user ID are built independently, so the wrapper never derives one from
        ' the other, and setting only one sends the other as null.
        Dim criLimitByUserParameter As ObjectParameter = If(criLimitByUser.HasValue, New ObjectParameter("criLimitByUser", criLimitByUser), New ObjectParameter("criLimitByUser", GetType(Boolean)))
    
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
    
        ' Paging values pass through unchecked: zero, negative or very large numbers reach the
        ' store function as given, and Nothing becomes a null Integer parameter.
        Dim criPageNumberParameter As ObjectParameter = If(criPageNumber.HasValue, New ObjectParameter("criPageNumber", criPageNumber), New ObjectParameter("criPageNumber", GetType(Integer)))
    
        Dim criRecordsPerPageParameter As ObjectParameter = If(criRecordsPerPage.HasValue, New ObjectParameter("criRecordsPerPage", criRecordsPerPage), New ObjectParameter("criRecordsPerPage", GetType(Integer)))
    
        ' The first argument names the function import and is checked only at run time, so
        ' renaming the import without changing this string makes the call fail when it executes.
        ' ExecuteFunction runs the function at once and maps each row onto a
        ' SearchFamilyResultNew.
        Return MyBase.ExecuteFunction(Of SearchFamilyResultNew)("SearchFamilyNew", criFamilyIDParameter, criPrimarySecondaryParameter, criFamilyNameParameter, criCaseNumberParameter, criSSNParameter, criPhoneNumberParameter, criAddress1Parameter, criCityParameter, criStateParameter, criZipCodeParameter, criTermShowParameter, criTermDateFromParameter, criTermDateToParameter, criSearchStringParameter, criSearchByFamilyIDParameter, criSearchByFamilyNameParameter, criSearchByCaseNumberParameter, criSearchBySSNParameter, criSearchByPhoneNumberParameter, criSearchByCellPhoneParameter, criSearchByAddressParameter, criSearchByCityParameter, criSearchByStateParameter, criSearchByZipCodeParameter, criSearchByEmailParameter, criLimitByUserParameter, criUserIDParameter, criPageNumberParameter, criRecordsPerPageParameter)
    End Function

    ''' <summary>
    ''' Takes one schedule ID and returns the count the provider reports for the call; no result
    ''' rows are read.
    ''' </summary>
    Public Function TransferScheduleToTemp(criScheduleID As Nullable(Of Integer)) As Integer
        ' A Nothing schedule ID is still sent, as a null Integer, so the store function rather
        ' than this wrapper decides what an absent ID means.
        Dim criScheduleIDParameter As ObjectParameter = If(criScheduleID.HasValue, New ObjectParameter("criScheduleID", criScheduleID), New ObjectParameter("criScheduleID", GetType(Integer)))
    
        ' The non-generic ExecuteFunction overload returns the number of rows affected as an
        ' Integer and does not materialise any result set the function may produce.
        Return MyBase.ExecuteFunction("TransferScheduleToTemp", criScheduleIDParameter)
    End Function

    ''' <summary>
    ''' Returns a sequence of nullable integers rather than one value. A caller wanting a single
    ''' number must take it from the sequence, and FirstOrDefault yields Nothing both when no row
    ''' comes back and when the first row holds a null.
    ''' </summary>
    Public Function RequeryWaiveFee(criIncomeFeeID As Nullable(Of Integer)) As ObjectResult(Of Nullable(Of Integer))
        Dim criIncomeFeeIDParameter As ObjectParameter = If(criIncomeFeeID.HasValue, New ObjectParameter("criIncomeFeeID", criIncomeFeeID), New ObjectParameter("criIncomeFeeID", GetType(Integer)))
    
        ' The generic overload maps each returned value onto Nullable(Of Integer), so a database
        ' null becomes Nothing instead of 0.
        Return MyBase.ExecuteFunction(Of Nullable(Of Integer))("RequeryWaiveFee", criIncomeFeeIDParameter)
    End Function

    ''' <summary>
    ''' Takes no arguments, so there is nothing to convert, and each call runs the import afresh and
    ''' returns new Projection_CheckStatusItem rows.
    ''' </summary>
    Public Function Projection_CheckStatus() As ObjectResult(Of Projection_CheckStatusItem)
        ' With no parameters, the import name string is the only link between this method and the
        ' store function.
        Return MyBase.ExecuteFunction(Of Projection_CheckStatusItem)("Projection_CheckStatus")
    End Function

    ''' <summary>
    ''' Builds the 21 parameters of the sfrmProviderPaymentQueue_DuplicatePayment import and returns
    ''' its rows as nullable Byte values. Its signature and body match
    ''' ProviderPaymentQueue_DuplicatePayment apart from the import name, so the two run different
    ''' store functions with identical inputs, and editing one leaves the other unchanged.
    ''' </summary>
    Public Function sfrmProviderPaymentQueue_DuplicatePayment(criDivisionID As Nullable(Of Integer), criControlNumberFrom As String, criControlNumberTo As String, criStartDate As Nullable(Of  Date), criStopDate As Nullable(Of  Date), criDateSubmittedFrom As Nullable(Of  Date), criDateSubmittedTo As Nullable(Of  Date), criProgramID As Nullable(Of Integer), criProgramGroupID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProviderAPID As String, criProviderTypeID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criFamilyID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criUserID As Nullable(Of Integer), criPayFamily As Nullable(Of Byte), criFixedPayments As Nullable(Of Byte), criOnHold As Nullable(Of Byte), criSortBy As Nullable(Of Integer), criVoucherDate As Nullable(Of  Date)) As ObjectResult(Of Nullable(Of Byte))
        ' This uses the same pattern as the other wrappers: a value when the argument has one, or
        ' a typed null so that the store function still receives every declared parameter.
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
    
        ' The control-number bounds are strings, so they are compared or parsed only by the store
        ' function. A Nothing bound becomes a null String, and any non-Nothing text is sent as is.
        Dim criControlNumberFromParameter As ObjectParameter = If(criControlNumberFrom IsNot Nothing, New ObjectParameter("criControlNumberFrom", criControlNumberFrom), New ObjectParameter("criControlNumberFrom", GetType(String)))
    
        Dim criControlNumberToParameter As ObjectParameter = If(criControlNumberTo IsNot Nothing, New ObjectParameter("criControlNumberTo", criControlNumberTo), New ObjectParameter("criControlNumberTo", GetType(String)))
    
        ' The start and stop dates and the submitted-date bounds form four separate nullable
        ' dates, and any pair can be left open by passing Nothing.
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
    
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Dim criDateSubmittedFromParameter As ObjectParameter = If(criDateSubmittedFrom.HasValue, New ObjectParameter("criDateSubmittedFrom", criDateSubmittedFrom), New ObjectParameter("criDateSubmittedFrom", GetType(Date)))
    
        Dim criDateSubmittedToParameter As ObjectParameter = If(criDateSubmittedTo.HasValue, New ObjectParameter("criDateSubmittedTo", criDateSubmittedTo), New ObjectParameter("criDateSubmittedTo", GetType(Date)))
    
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))
    
        Dim criProgramGroupIDParameter As ObjectParameter = If(criProgramGroupID.HasValue, New ObjectParameter("criProgramGroupID", criProgramGroupID), New ObjectParameter("criProgramGroupID", GetType(Integer)))
    
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
    
        ' The provider AP ID is a string, unlike the other ID arguments, which are Integers. It
        ' therefore uses the IsNot Nothing test and a String type for its null case.
        Dim criProviderAPIDParameter As ObjectParameter = If(criProviderAPID IsNot Nothing, New ObjectParameter("criProviderAPID", criProviderAPID), New ObjectParameter("criProviderAPID", GetType(String)))
    
        Dim criProviderTypeIDParameter As ObjectParameter = If(criProviderTypeID.HasValue, New ObjectParameter("criProviderTypeID", criProviderTypeID), New ObjectParameter("criProviderTypeID", GetType(Integer)))
    
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
    
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
    
        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))
    
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
    
        ' The three Byte arguments here are forwarded unchanged, and their allowed values are
        ' defined only by the store function.
        Dim criPayFamilyParameter As ObjectParameter = If(criPayFamily.HasValue, New ObjectParameter("criPayFamily", criPayFamily), New ObjectParameter("criPayFamily", GetType(Byte)))
    
        Dim criFixedPaymentsParameter As ObjectParameter = If(criFixedPayments.HasValue, New ObjectParameter("criFixedPayments", criFixedPayments), New ObjectParameter("criFixedPayments", GetType(Byte)))
    
        Dim criOnHoldParameter As ObjectParameter = If(criOnHold.HasValue, New ObjectParameter("criOnHold", criOnHold), New ObjectParameter("criOnHold", GetType(Byte)))
    
        ' The sort selector is an Integer forwarded without checking, so an unknown value reaches
        ' the store function as given.
        Dim criSortByParameter As ObjectParameter = If(criSortBy.HasValue, New ObjectParameter("criSortBy", criSortBy), New ObjectParameter("criSortBy", GetType(Integer)))
    
        Dim criVoucherDateParameter As ObjectParameter = If(criVoucherDate.HasValue, New ObjectParameter("criVoucherDate", criVoucherDate), New ObjectParameter("criVoucherDate", GetType(Date)))
    
        ' The generic overload maps each returned value to Nullable(Of Byte), so a null row reads
        ' as Nothing rather than 0. The result streams from the open reader and can be enumerated
        ' only once.
        Return MyBase.ExecuteFunction(Of Nullable(Of Byte))("sfrmProviderPaymentQueue_DuplicatePayment", criDivisionIDParameter, criControlNumberFromParameter, criControlNumberToParameter, criStartDateParameter, criStopDateParameter, criDateSubmittedFromParameter, criDateSubmittedToParameter, criProgramIDParameter, criProgramGroupIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderTypeIDParameter, criChildIDParameter, criFamilyIDParameter, criSpecialistIDParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criOnHoldParameter, criSortByParameter, criVoucherDateParameter)
    End Function

    ''' <summary>
    ''' Runs the ProviderPaymentQueue_DuplicatePayment import with the same 21 inputs and the same
    ''' nullable Byte result as sfrmProviderPaymentQueue_DuplicatePayment. A caller switching
    ''' between the two changes only which store function runs.
    ''' </summary>
    Public Function ProviderPaymentQueue_DuplicatePayment(criDivisionID As Nullable(Of Integer), criControlNumberFrom As String, criControlNumberTo As String, criStartDate As Nullable(Of  Date), criStopDate As Nullable(Of  Date), criDateSubmittedFrom As Nullable(Of  Date), criDateSubmittedTo As Nullable(Of  Date), criProgramID As Nullable(Of Integer), criProgramGroupID As Nullable(Of Integer), criProviderID As Nullable(Of Integer), criProviderAPID As String, criProviderTypeID As Nullable(Of Integer), criChildID As Nullable(Of Integer), criFamilyID As Nullable(Of Integer), criSpecialistID As Nullable(Of Integer), criUserID As Nullable(Of Integer), criPayFamily As Nullable(Of Byte), criFixedPayments As Nullable(Of Byte), criOnHold As Nullable(Of Byte), criSortBy As Nullable(Of Integer), criVoucherDate As Nullable(Of  Date)) As ObjectResult(Of Nullable(Of Byte))
        ' Each parameter is rebuilt here rather than shared with the other wrapper, because
        ' ObjectParameter instances belong to the call that receives them.
        Dim criDivisionIDParameter As ObjectParameter = If(criDivisionID.HasValue, New ObjectParameter("criDivisionID", criDivisionID), New ObjectParameter("criDivisionID", GetType(Integer)))
    
        Dim criControlNumberFromParameter As ObjectParameter = If(criControlNumberFrom IsNot Nothing, New ObjectParameter("criControlNumberFrom", criControlNumberFrom), New ObjectParameter("criControlNumberFrom", GetType(String)))
    
        Dim criControlNumberToParameter As ObjectParameter = If(criControlNumberTo IsNot Nothing, New ObjectParameter("criControlNumberTo", criControlNumberTo), New ObjectParameter("criControlNumberTo", GetType(String)))
    
        Dim criStartDateParameter As ObjectParameter = If(criStartDate.HasValue, New ObjectParameter("criStartDate", criStartDate), New ObjectParameter("criStartDate", GetType(Date)))
    
        Dim criStopDateParameter As ObjectParameter = If(criStopDate.HasValue, New ObjectParameter("criStopDate", criStopDate), New ObjectParameter("criStopDate", GetType(Date)))
    
        Dim criDateSubmittedFromParameter As ObjectParameter = If(criDateSubmittedFrom.HasValue, New ObjectParameter("criDateSubmittedFrom", criDateSubmittedFrom), New ObjectParameter("criDateSubmittedFrom", GetType(Date)))
    
        Dim criDateSubmittedToParameter As ObjectParameter = If(criDateSubmittedTo.HasValue, New ObjectParameter("criDateSubmittedTo", criDateSubmittedTo), New ObjectParameter("criDateSubmittedTo", GetType(Date)))
    
        Dim criProgramIDParameter As ObjectParameter = If(criProgramID.HasValue, New ObjectParameter("criProgramID", criProgramID), New ObjectParameter("criProgramID", GetType(Integer)))
    
        Dim criProgramGroupIDParameter As ObjectParameter = If(criProgramGroupID.HasValue, New ObjectParameter("criProgramGroupID", criProgramGroupID), New ObjectParameter("criProgramGroupID", GetType(Integer)))
    
        Dim criProviderIDParameter As ObjectParameter = If(criProviderID.HasValue, New ObjectParameter("criProviderID", criProviderID), New ObjectParameter("criProviderID", GetType(Integer)))
    
        ' As in the other wrapper, this is the one ID passed as a String, so Nothing becomes a
        ' typed null String.
        Dim criProviderAPIDParameter As ObjectParameter = If(criProviderAPID IsNot Nothing, New ObjectParameter("criProviderAPID", criProviderAPID), New ObjectParameter("criProviderAPID", GetType(String)))
    
        Dim criProviderTypeIDParameter As ObjectParameter = If(criProviderTypeID.HasValue, New ObjectParameter("criProviderTypeID", criProviderTypeID), New ObjectParameter("criProviderTypeID", GetType(Integer)))
    
        Dim criChildIDParameter As ObjectParameter = If(criChildID.HasValue, New ObjectParameter("criChildID", criChildID), New ObjectParameter("criChildID", GetType(Integer)))
    
        Dim criFamilyIDParameter As ObjectParameter = If(criFamilyID.HasValue, New ObjectParameter("criFamilyID", criFamilyID), New ObjectParameter("criFamilyID", GetType(Integer)))
    
        Dim criSpecialistIDParameter As ObjectParameter = If(criSpecialistID.HasValue, New ObjectParameter("criSpecialistID", criSpecialistID), New ObjectParameter("criSpecialistID", GetType(Integer)))
    
        Dim criUserIDParameter As ObjectParameter = If(criUserID.HasValue, New ObjectParameter("criUserID", criUserID), New ObjectParameter("criUserID", GetType(Integer)))
    
        Dim criPayFamilyParameter As ObjectParameter = If(criPayFamily.HasValue, New ObjectParameter("criPayFamily", criPayFamily), New ObjectParameter("criPayFamily", GetType(Byte)))
    
        Dim criFixedPaymentsParameter As ObjectParameter = If(criFixedPayments.HasValue, New ObjectParameter("criFixedPayments", criFixedPayments), New ObjectParameter("criFixedPayments", GetType(Byte)))
    
        Dim criOnHoldParameter As ObjectParameter = If(criOnHold.HasValue, New ObjectParameter("criOnHold", criOnHold), New ObjectParameter("criOnHold", GetType(Byte)))
    
        ' The sort selector passes through unchanged, and any ordering of the returned values
        ' comes from the store function.
        Dim criSortByParameter As ObjectParameter = If(criSortBy.HasValue, New ObjectParameter("criSortBy", criSortBy), New ObjectParameter("criSortBy", GetType(Integer)))
    
        Dim criVoucherDateParameter As ObjectParameter = If(criVoucherDate.HasValue, New ObjectParameter("criVoucherDate", criVoucherDate), New ObjectParameter("criVoucherDate", GetType(Date)))
    
        ' Only the import name differs from the other wrapper's call. If one store function gains
        ' or loses a parameter, only its own wrapper and model import need to change.
        Return MyBase.ExecuteFunction(Of Nullable(Of Byte))("ProviderPaymentQueue_DuplicatePayment", criDivisionIDParameter, criControlNumberFromParameter, criControlNumberToParameter, criStartDateParameter, criStopDateParameter, criDateSubmittedFromParameter, criDateSubmittedToParameter, criProgramIDParameter, criProgramGroupIDParameter, criProviderIDParameter, criProviderAPIDParameter, criProviderTypeIDParameter, criChildIDParameter, criFamilyIDParameter, criSpecialistIDParameter, criUserIDParameter, criPayFamilyParameter, criFixedPaymentsParameter, criOnHoldParameter, criSortByParameter, criVoucherDateParameter)
    End Function

End Class
