' Defines a serializable Entity Framework complex type that carries one row of a provider payment
' history summary: batch, voucher, user and ledger identifiers, seven text field/filler pairs,
' amounts, notes and a set of nullable sort keys. Every property setter follows the same three
' steps: report the change, pass the value through StructuralObject.SetValidValue, then report
' that the change is done. Because the class inherits ComplexObject, an instance held by a parent
' entity forwards those reports to the parent's change tracking. The shared factory fills every
' property declared non-nullable, and all other properties start as Nothing.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' IsReference:=True makes DataContractSerializer keep object identity, so one instance referenced
''' twice is written once. The EdmComplexType namespace and name must match the complex type in the
''' conceptual model, or Entity Framework cannot map query results onto this class.
''' </summary>
<Serializable(), DataContract(IsReference:=True), EdmComplexType(NamespaceName:="CAREData", Name:="ProviderPaymentHistorySummaryItem")>
Public Class ProviderPaymentHistorySummaryItem
    Inherits ComplexObject

    ''' <summary>
    ''' These backing fields are written only by the property setters below. Assigning a field
    ''' directly would skip both the change reports and the null check in SetValidValue.
    ''' </summary>
    Private _BatchID As Integer
    Private _VoucherID As Integer
    Private _UserID As Integer
    ''' <summary>
    ''' Field1 to Field7 each pair with the Filler of the same number. All fourteen are nullable
    ''' strings and are stored exactly as given, with no trimming and no length check.
    ''' </summary>
    Private _Field1 As String
    Private _Filler1 As String
    Private _Field2 As String
    Private _Filler2 As String
    Private _Field3 As String
    Private _Filler3 As String
    Private _Field4 As String
    Private _Filler4 As String
    Private _Field5 As String
    Private _Filler5 As String
    Private _Field6 As String
    Private _Filler6 As String
    Private _Field7 As String
    Private _Filler7 As String
    ''' <summary>
    ''' MonthYear is held as text. Nothing here parses it or checks it against SortMonth and
    ''' SortYear.
    ''' </summary>
    Private _MonthYear As String
    ''' <summary>
    ''' Void and Exported are the only strings marked non-nullable. That rule is enforced only when
    ''' their setters run, so an instance made with New holds Nothing in both until they are
    ''' assigned.
    ''' </summary>
    Private _Void As String
    Private _Exported As String
    ''' <summary>
    ''' RecordNumbers is a required Integer that defaults to 0, while NumberOfRows is nullable, so a
    ''' missing row count stays distinguishable from zero.
    ''' </summary>
    Private _RecordNumbers As Integer
    Private _NumberOfRows As Nullable(Of Integer)
    Private _LedgerID As Integer
    Private _FixedFiler As String
    ''' <summary>
    ''' Total is required and defaults to 0. Credit, Debit and GrandTotal are nullable. No code in
    ''' this class derives any of the four from the others.
    ''' </summary>
    Private _Total As Decimal
    Private _Credit As Nullable(Of Decimal)
    Private _Debit As Nullable(Of Decimal)
    Private _GrandTotal As Nullable(Of Decimal)
    Private _Notes As String
    ''' <summary>
    ''' All thirteen Sort fields are nullable, so callers that order or filter on them must handle
    ''' Nothing.
    ''' </summary>
    Private _SortControlNumber As String
    Private _SortLogon As String
    Private _SortPayFamilyOrProvider As String
    Private _SortProviderType As String
    Private _SortSpecialistID As Nullable(Of Integer)
    Private _SortProgramID As Nullable(Of Integer)
    Private _SortLedgerDate As Nullable(Of DateTime)
    Private _SortDivision As String
    Private _SortProviderAPID As String
    Private _SortProviderID As Nullable(Of Integer)
    Private _SortProviderName As String
    Private _SortChildID As Nullable(Of Integer)
    Private _SortChildName As String
    Private _SortFamilyID As Nullable(Of Integer)
    Private _SortFamilyName As String
    Private _SortMonth As Nullable(Of Integer)
    Private _SortYear As Nullable(Of Integer)

    ''' <summary>
    ''' Sets exactly the eight properties marked IsNullable:=False, and it goes through their
    ''' setters so their checks still apply. For example,
    ''' CreateProviderPaymentHistorySummaryItem(12, 34, 5, "A", "B", 3, 7, 150.25D) returns an item
    ''' holding those eight values, with every other property left as Nothing.
    ''' </summary>
    Public Shared Function CreateProviderPaymentHistorySummaryItem(batchID As Integer, voucherID As Integer, userID As Integer, void As String, exported As String, recordNumbers As Integer, ledgerID As Integer, total As Decimal) As ProviderPaymentHistorySummaryItem
        Dim item As New ProviderPaymentHistorySummaryItem()
        item.BatchID = batchID
        item.VoucherID = voucherID
        item.UserID = userID
        ' Void and Exported use the non-nullable string check, so passing Nothing for either
        ' throws ConstraintException here and the factory returns no item.
        item.Void = void
        item.Exported = exported
        item.RecordNumbers = recordNumbers
        item.LedgerID = ledgerID
        ' Total is assigned last. Any exception from an earlier setter leaves it unset, but the
        ' partly built item is never returned anyway.
        item.Total = total
        Return item
    End Function

    ''' <summary>
    ''' The attribute tells Entity Framework this maps to a non-nullable scalar in the model.
    ''' DataMember makes DataContractSerializer read and write through the property, so
    ''' deserialization also runs the setter.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property BatchID() As Integer
        Get
            Return _BatchID
        End Get
        Set(value As Integer)
            ' ReportPropertyChanging must come before the field changes so the tracker can capture
            ' the old value. The name literal must match the property name exactly, or the report
            ' refers to a member the tracker cannot find.
            ReportPropertyChanging("BatchID")
            ' For a non-nullable Integer there is no Nothing to reject, so SetValidValue hands the
            ' value back as it is.
            _BatchID = StructuralObject.SetValidValue(value)
            ' The closing report is made only after the field holds the new value. It pairs with
            ' the earlier ReportPropertyChanging.
            ReportPropertyChanged("BatchID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property VoucherID() As Integer
        Get
            Return _VoucherID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("VoucherID")
            _VoucherID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("VoucherID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property UserID() As Integer
        Get
            Return _UserID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("UserID")
            _UserID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("UserID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Field1() As String
        Get
            Return _Field1
        End Get
        Set(value As String)
            ReportPropertyChanging("Field1")
            ' Passing True to the string overload of SetValidValue accepts Nothing, so clearing
            ' Field1 with Nothing is allowed and stored.
            _Field1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Field1")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Filler1() As String
        Get
            Return _Filler1
        End Get
        Set(value As String)
            ReportPropertyChanging("Filler1")
            ' Filler setters follow the same pattern as the Field setters. When adding a new pair,
            ' both the name string and the True flag must be copied to match the attribute.
            _Filler1 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filler1")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Field2() As String
        Get
            Return _Field2
        End Get
        Set(value As String)
            ReportPropertyChanging("Field2")
            _Field2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Field2")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Filler2() As String
        Get
            Return _Filler2
        End Get
        Set(value As String)
            ReportPropertyChanging("Filler2")
            ' An empty string and Nothing are stored as different values, because no normalization
            ' happens between them.
            _Filler2 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filler2")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Field3() As String
        Get
            Return _Field3
        End Get
        Set(value As String)
            ReportPropertyChanging("Field3")
            _Field3 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Field3")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Filler3() As String
        Get
            Return _Filler3
        End Get
        Set(value As String)
            ReportPropertyChanging("Filler3")
            _Filler3 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filler3")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Field4() As String
        Get
            Return _Field4
        End Get
        Set(value As String)
            ReportPropertyChanging("Field4")
            ' IsNullable:=True in the attribute and True in the SetValidValue call must agree.
            ' Changing one without the other gives a model rule that the setter does not apply.
            _Field4 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Field4")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Filler4() As String
        Get
            Return _Filler4
        End Get
        Set(value As String)
            ReportPropertyChanging("Filler4")
            _Filler4 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filler4")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Field5() As String
        Get
            Return _Field5
        End Get
        Set(value As String)
            ReportPropertyChanging("Field5")
            _Field5 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Field5")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Filler5() As String
        Get
            Return _Filler5
        End Get
        Set(value As String)
            ReportPropertyChanging("Filler5")
            _Filler5 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filler5")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Field6() As String
        Get
            Return _Field6
        End Get
        Set(value As String)
            ReportPropertyChanging("Field6")
            ' Any string is accepted here. The only check SetValidValue applies to strings is the
            ' null check.
            _Field6 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Field6")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Filler6() As String
        Get
            Return _Filler6
        End Get
        Set(value As String)
            ReportPropertyChanging("Filler6")
            _Filler6 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filler6")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Field7() As String
        Get
            Return _Field7
        End Get
        Set(value As String)
            ReportPropertyChanging("Field7")
            _Field7 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Field7")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Filler7() As String
        Get
            Return _Filler7
        End Get
        Set(value As String)
            ReportPropertyChanging("Filler7")
            ' Filler7 is the last of the seven pairs. The class has no collection or indexer over
            ' the pairs, so each is read and written only by its own name.
            _Filler7 = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Filler7")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property MonthYear() As String
        Get
            Return _MonthYear
        End Get
        Set(value As String)
            ReportPropertyChanging("MonthYear")
            ' MonthYear accepts Nothing and any text. No date format is checked.
            _MonthYear = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("MonthYear")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Void() As String
        Get
            Return _Void
        End Get
        Set(value As String)
            ReportPropertyChanging("Void")
            ' Because False is passed, a Nothing value makes SetValidValue throw
            ' ConstraintException after ReportPropertyChanging has already run. In that case
            ' ReportPropertyChanged is not reached and _Void keeps its previous value.
            _Void = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Void")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Exported() As String
        Get
            Return _Exported
        End Get
        Set(value As String)
            ReportPropertyChanging("Exported")
            ' Same non-nullable rule as Void: Nothing throws here, while an empty string is
            ' accepted.
            _Exported = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Exported")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property RecordNumbers() As Integer
        Get
            Return _RecordNumbers
        End Get
        Set(value As Integer)
            ReportPropertyChanging("RecordNumbers")
            ' Any Integer is stored, including 0 and negative numbers. There is no range check.
            _RecordNumbers = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("RecordNumbers")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property NumberOfRows() As Nullable(Of Integer)
        Get
            Return _NumberOfRows
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("NumberOfRows")
            ' Nothing is stored as Nothing, so a count of zero and an unknown count stay
            ' different.
            _NumberOfRows = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("NumberOfRows")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property LedgerID() As Integer
        Get
            Return _LedgerID
        End Get
        Set(value As Integer)
            ReportPropertyChanging("LedgerID")
            ' LedgerID is required, but its value is not checked against any ledger here.
            _LedgerID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LedgerID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property FixedFiler() As String
        Get
            Return _FixedFiler
        End Get
        Set(value As String)
            ReportPropertyChanging("FixedFiler")
            ' FixedFiler is an optional string and is stored exactly as given.
            _FixedFiler = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("FixedFiler")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Property Total() As Decimal
        Get
            Return _Total
        End Get
        Set(value As Decimal)
            ReportPropertyChanging("Total")
            ' Decimal cannot be Nothing, so SetValidValue returns the value unchanged, including
            ' negatives.
            _Total = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Total")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Credit() As Nullable(Of Decimal)
        Get
            Return _Credit
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Credit")
            ' Credit is nullable. Nothing and 0D are both valid and are kept as different values.
            _Credit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Credit")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Debit() As Nullable(Of Decimal)
        Get
            Return _Debit
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("Debit")
            ' Debit is not checked against Credit or Total here. Each amount is set on its own.
            _Debit = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Debit")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property GrandTotal() As Nullable(Of Decimal)
        Get
            Return _GrandTotal
        End Get
        Set(value As Nullable(Of Decimal))
            ReportPropertyChanging("GrandTotal")
            ' GrandTotal is a stored value, not a computed one. It changes only when this setter
            ' runs.
            _GrandTotal = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("GrandTotal")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property Notes() As String
        Get
            Return _Notes
        End Get
        Set(value As String)
            ReportPropertyChanging("Notes")
            ' Notes accepts Nothing and text of any length.
            _Notes = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Notes")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortControlNumber() As String
        Get
            Return _SortControlNumber
        End Get
        Set(value As String)
            ReportPropertyChanging("SortControlNumber")
            ' The Sort strings all use the nullable overload, so Nothing is stored.
            _SortControlNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortControlNumber")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortLogon() As String
        Get
            Return _SortLogon
        End Get
        Set(value As String)
            ReportPropertyChanging("SortLogon")
            _SortLogon = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortLogon")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortPayFamilyOrProvider() As String
        Get
            Return _SortPayFamilyOrProvider
        End Get
        Set(value As String)
            ReportPropertyChanging("SortPayFamilyOrProvider")
            _SortPayFamilyOrProvider = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortPayFamilyOrProvider")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortProviderType() As String
        Get
            Return _SortProviderType
        End Get
        Set(value As String)
            ReportPropertyChanging("SortProviderType")
            _SortProviderType = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortProviderType")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortSpecialistID() As Nullable(Of Integer)
        Get
            Return _SortSpecialistID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SortSpecialistID")
            ' Nullable identifiers such as SortSpecialistID keep Nothing apart from 0.
            _SortSpecialistID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortSpecialistID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortProgramID() As Nullable(Of Integer)
        Get
            Return _SortProgramID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SortProgramID")
            _SortProgramID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortProgramID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortLedgerDate() As Nullable(Of DateTime)
        Get
            Return _SortLedgerDate
        End Get
        Set(value As Nullable(Of DateTime))
            ReportPropertyChanging("SortLedgerDate")
            ' SortLedgerDate stores the DateTime value as given, Kind included, with no
            ' conversion.
            _SortLedgerDate = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortLedgerDate")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortDivision() As String
        Get
            Return _SortDivision
        End Get
        Set(value As String)
            ReportPropertyChanging("SortDivision")
            _SortDivision = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortDivision")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortProviderAPID() As String
        Get
            Return _SortProviderAPID
        End Get
        Set(value As String)
            ReportPropertyChanging("SortProviderAPID")
            ' SortProviderAPID is held as a string, unlike SortProviderID, which is a nullable
            ' Integer. The two are set separately and are not checked against each other.
            _SortProviderAPID = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortProviderAPID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortProviderID() As Nullable(Of Integer)
        Get
            Return _SortProviderID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SortProviderID")
            _SortProviderID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortProviderID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortProviderName() As String
        Get
            Return _SortProviderName
        End Get
        Set(value As String)
            ReportPropertyChanging("SortProviderName")
            _SortProviderName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortProviderName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortChildID() As Nullable(Of Integer)
        Get
            Return _SortChildID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SortChildID")
            _SortChildID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortChildID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortChildName() As String
        Get
            Return _SortChildName
        End Get
        Set(value As String)
            ReportPropertyChanging("SortChildName")
            _SortChildName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortChildName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortFamilyID() As Nullable(Of Integer)
        Get
            Return _SortFamilyID
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SortFamilyID")
            _SortFamilyID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortFamilyID")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortFamilyName() As String
        Get
            Return _SortFamilyName
        End Get
        Set(value As String)
            ReportPropertyChanging("SortFamilyName")
            _SortFamilyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("SortFamilyName")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortMonth() As Nullable(Of Integer)
        Get
            Return _SortMonth
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SortMonth")
            ' SortMonth accepts any Integer or Nothing. No range check limits it to 1 to 12.
            _SortMonth = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortMonth")
        End Set
    End Property

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Property SortYear() As Nullable(Of Integer)
        Get
            Return _SortYear
        End Get
        Set(value As Nullable(Of Integer))
            ReportPropertyChanging("SortYear")
            ' SortYear uses the same pattern as SortMonth. The two are independent, so one can be
            ' Nothing while the other has a value.
            _SortYear = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("SortYear")
        End Set
    End Property
End Class
