' Holds one bank account record as an Entity Framework entity: a key, a required code, name and
' account number, optional bank identification, transit and ledger numbers, the next check number,
' and the bank's name and postal address. Each property keeps its value in a private backing field
' and wraps every write between ReportPropertyChanging and ReportPropertyChanged, so the object
' context's change tracker sees it. CreateBankAccount builds a new instance by assigning the five
' non-nullable properties through those same setters, so their null checks run at creation time.
Option Strict On 
Option Explicit On 

Imports System

''' <summary>
''' EdmEntityType binds this class to the CAREData.BankAccount entity type in the conceptual model.
''' DataContract with IsReference set to true makes DataContractSerializer write an instance once
''' and refer back to it when it is reached again in the same graph.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="BankAccount"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class BankAccount
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new BankAccount object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="code">Initial value of the Code property.</param>
    ''' <param name="name">Initial value of the Name property.</param>
    ''' <param name="bankAccountNumber">Initial value of the BankAccountNumber property.</param>
    ''' <param name="nextCheckNumber">Initial value of the NextCheckNumber property.</param>
    Public Shared Function CreateBankAccount(id As Global.System.Int32, code As Global.System.String, name As Global.System.String, bankAccountNumber As Global.System.String, nextCheckNumber As Global.System.Int32) As BankAccount
        ' A new instance starts with ID and NextCheckNumber at 0 and every string at Nothing. The
        ' assignments below replace those defaults one by one, each through its public setter.
        Dim bankAccountValue As New BankAccount()
        ' Because the ID setter ignores equal values, CreateBankAccount(0, ...) reports no change
        ' for ID at all. CreateBankAccount(42, ...) reports ID changing from 0 to 42.
        bankAccountValue.ID = id
        ' Code, Name and BankAccountNumber are non-nullable. Passing Nothing for any of them makes
        ' SetValidValue throw ConstraintException at that assignment, so the factory fails and
        ' never returns a half-filled object.
        bankAccountValue.Code = code
        bankAccountValue.Name = name
        bankAccountValue.BankAccountNumber = bankAccountNumber
        ' NextCheckNumber is taken as given. Zero and negative numbers pass, since nothing here
        ' checks the range.
        bankAccountValue.NextCheckNumber = nextCheckNumber
        Return bankAccountValue
    End Function

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' EntityKeyProperty set to true makes ID the entity key, and it can't be null.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ID() As Global.System.Int32
        Get
            Return Me._ID
        End Get
        Set
            ' Only the key setter has this equality guard. Entity Framework does not allow the key
            ' of an attached entity to change, so the guard lets a caller assign the same key
            ' value again without reporting a key change.
            If (Me._ID <> value) Then
                ' The changing report has to come before the field write and the changed report
                ' after it. That order lets the tracker capture the old value before it is
                ' overwritten.
                Me.ReportPropertyChanging("ID")
                ' For an Int32, SetValidValue returns the value unchanged; it is called here for
                ' consistency with the other setters.
                Me._ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Writing this field directly skips both reports, so the change tracker would not see the new
    ''' key.
    ''' </summary>
    Private _ID As Global.System.Int32
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Code() As Global.System.String
        Get
            Return Me._Code
        End Get
        Set
            ' Unlike ID, this setter has no equality check. Assigning the current value again
            ' still raises both reports.
            Me.ReportPropertyChanging("Code")
            ' The false argument marks Code as non-nullable, so Nothing throws
            ' ConstraintException. ReportPropertyChanging has already run by then, but the field
            ' keeps its previous value.
            Me._Code = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Code")
        End Set
    End Property
    Private _Code As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Name() As Global.System.String
        Get
            Return Me._Name
        End Get
        Set
            Me.ReportPropertyChanging("Name")
            Me._Name = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BankIdentificationNumber1() As Global.System.String
        Get
            Return Me._BankIdentificationNumber1
        End Get
        Set
            Me.ReportPropertyChanging("BankIdentificationNumber1")
            ' The true argument allows Nothing, so assigning Nothing clears the stored number
            ' instead of failing.
            Me._BankIdentificationNumber1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BankIdentificationNumber1")
        End Set
    End Property
    Private _BankIdentificationNumber1 As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BankIdentificationNumber2() As Global.System.String
        Get
            Return Me._BankIdentificationNumber2
        End Get
        Set
            Me.ReportPropertyChanging("BankIdentificationNumber2")
            Me._BankIdentificationNumber2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BankIdentificationNumber2")
        End Set
    End Property
    Private _BankIdentificationNumber2 As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property TransitNumber() As Global.System.String
        Get
            Return Me._TransitNumber
        End Get
        Set
            Me.ReportPropertyChanging("TransitNumber")
            Me._TransitNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("TransitNumber")
        End Set
    End Property
    Private _TransitNumber As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BankAccountNumber() As Global.System.String
        Get
            Return Me._BankAccountNumber
        End Get
        Set
            Me.ReportPropertyChanging("BankAccountNumber")
            ' BankAccountNumber rejects Nothing in the same way as Code and Name, and it is one of
            ' the values the factory requires.
            Me._BankAccountNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, false)
            Me.ReportPropertyChanged("BankAccountNumber")
        End Set
    End Property
    Private _BankAccountNumber As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property GeneralLedgerNumber() As Global.System.String
        Get
            Return Me._GeneralLedgerNumber
        End Get
        Set
            Me.ReportPropertyChanging("GeneralLedgerNumber")
            ' GeneralLedgerNumber is optional: Nothing is accepted and stored.
            Me._GeneralLedgerNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("GeneralLedgerNumber")
        End Set
    End Property
    Private _GeneralLedgerNumber As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property NextCheckNumber() As Global.System.Int32
        Get
            Return Me._NextCheckNumber
        End Get
        Set
            ' Every write is reported, including a repeated value. Moving from 1001 to 1002
            ' reports a change, and writing 1002 again reports one as well.
            Me.ReportPropertyChanging("NextCheckNumber")
            Me._NextCheckNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NextCheckNumber")
        End Set
    End Property
    Private _NextCheckNumber As Global.System.Int32
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property BankName() As Global.System.String
        Get
            Return Me._BankName
        End Get
        Set
            Me.ReportPropertyChanging("BankName")
            ' BankName and the address properties below are all nullable strings that accept
            ' Nothing. None of them checks length or format.
            Me._BankName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("BankName")
        End Set
    End Property
    Private _BankName As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Address1() As Global.System.String
        Get
            Return Me._Address1
        End Get
        Set
            Me.ReportPropertyChanging("Address1")
            Me._Address1 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address1")
        End Set
    End Property
    Private _Address1 As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property Address2() As Global.System.String
        Get
            Return Me._Address2
        End Get
        Set
            Me.ReportPropertyChanging("Address2")
            Me._Address2 = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Address2")
        End Set
    End Property
    Private _Address2 As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property City() As Global.System.String
        Get
            Return Me._City
        End Get
        Set
            Me.ReportPropertyChanging("City")
            Me._City = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("City")
        End Set
    End Property
    Private _City As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property State() As Global.System.String
        Get
            Return Me._State
        End Get
        Set
            Me.ReportPropertyChanging("State")
            Me._State = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("State")
        End Set
    End Property
    Private _State As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ZipCode() As Global.System.String
        Get
            Return Me._ZipCode
        End Get
        Set
            Me.ReportPropertyChanging("ZipCode")
            ' ZipCode is stored as a string, so leading zeros are kept exactly as assigned.
            Me._ZipCode = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ZipCode")
        End Set
    End Property
    Private _ZipCode As Global.System.String

    #End Region

End Class
