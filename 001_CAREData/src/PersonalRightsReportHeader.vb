' Maps the CAREData PersonalRightsReportHeader entity, keyed by DivisionID, onto an Entity
' Framework EntityObject with five optional text fields. Each setter calls the partial Changing
' hook, notifies the change tracker, validates and stores the value, notifies again, and calls the
' Changed hook. The class declares no navigation properties, so it holds no relationships to other
' entities in this model.
Option Strict On
Option Explicit On

Imports System.Runtime.Serialization
Imports System.Data.Entity
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Infrastructure

<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="PersonalRightsReportHeader"), Serializable(), DataContractAttribute(IsReference:=True)>
Partial Public Class PersonalRightsReportHeader
    Inherits EntityObject

    ''' <summary>
    ''' Only the key is required, so the factory sets DivisionID alone. Every text property starts
    ''' as Nothing, which the nullable setters accept.
    ''' </summary>
    Public Shared Function CreatePersonalRightsReportHeader(divisionID As Integer) As PersonalRightsReportHeader
        Return New PersonalRightsReportHeader With {.DivisionID = divisionID}
    End Function

#Region "Primitive Properties"
    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property DivisionID As Integer
        Get
            Return _DivisionID
        End Get
        Set(value As Integer)
            ' Guards the key so that setting 12 over 12 changes nothing and raises no
            ' notifications. Setting 12 to 15 runs the full notify, store and notify sequence.
            If _DivisionID <> value Then
                OnDivisionIDChanging(value)
                ReportPropertyChanging("DivisionID")
                ' Integers need no null check, so SetValidValue simply passes the value through.
                _DivisionID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("DivisionID")
                OnDivisionIDChanged()
            End If
        End Set
    End Property
    Private _DivisionID As Integer
    Partial Private Sub OnDivisionIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnDivisionIDChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property PhoneNumber As String
        Get
            Return _PhoneNumber
        End Get
        Set(value As String)
            ' The text setters have no equality check, so writing the same value still marks the
            ' property as changed.
            OnPhoneNumberChanging(value)
            ReportPropertyChanging("PhoneNumber")
            ' True permits Nothing, so a header can be saved with no phone number. Validation
            ' rejects nothing here but still follows the same notification order.
            _PhoneNumber = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("PhoneNumber")
            OnPhoneNumberChanged()
        End Set
    End Property
    Private _PhoneNumber As String
    Partial Private Sub OnPhoneNumberChanging(value As String)
    End Sub
    Partial Private Sub OnPhoneNumberChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property AgencyName As String
        Get
            Return _AgencyName
        End Get
        Set(value As String)
            OnAgencyNameChanging(value)
            ReportPropertyChanging("AgencyName")
            ' Nullable like the other text fields. Clearing the agency name stores Nothing rather
            ' than raising the exception a required field would.
            _AgencyName = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("AgencyName")
            OnAgencyNameChanged()
        End Set
    End Property
    Private _AgencyName As String
    Partial Private Sub OnAgencyNameChanging(value As String)
    End Sub
    Partial Private Sub OnAgencyNameChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Address As String
        Get
            Return _Address
        End Get
        Set(value As String)
            OnAddressChanging(value)
            ReportPropertyChanging("Address")
            ' Address also accepts Nothing through SetValidValue with True. The value is stored as
            ' given, with no trimming or reformatting.
            _Address = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Address")
            OnAddressChanged()
        End Set
    End Property
    Private _Address As String
    Partial Private Sub OnAddressChanging(value As String)
    End Sub
    Partial Private Sub OnAddressChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property City As String
        Get
            Return _City
        End Get
        Set(value As String)
            OnCityChanging(value)
            ReportPropertyChanging("City")
            ' City follows the same nullable path. If this field becomes required, switch the
            ' argument to False and IsNullable in the attribute together.
            _City = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("City")
            OnCityChanged()
        End Set
    End Property
    Private _City As String
    Partial Private Sub OnCityChanging(value As String)
    End Sub
    Partial Private Sub OnCityChanged()
    End Sub

    <DataMemberAttribute(), EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Zip As String
        Get
            Return _Zip
        End Get
        Set(value As String)
            OnZipChanging(value)
            ReportPropertyChanging("Zip")
            ' Zip is stored as a string, so leading zeros and any separators are kept exactly as
            ' assigned.
            _Zip = StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Zip")
            OnZipChanged()
        End Set
    End Property
    Private _Zip As String
    Partial Private Sub OnZipChanging(value As String)
    End Sub
    Partial Private Sub OnZipChanged()
    End Sub

#End Region

#Region "Navigation Properties"

#End Region

End Class
