' Holds one CalWORKs caseload report header as an Entity Framework entity, keyed by DivisionID and
' carrying optional county, agency, analyst and vendor text. It links to a Division entity through
' the FK_tblCalworksCaseLoad_Header_tlkpDivision association, exposed as a pair of properties.
' tlkpDivision reads and writes the related Division itself, and tlkpDivisionReference exposes the
' EntityReference that holds that link. Both go through the inherited relationship manager with
' the same association and role strings, so they always see the same relationship.
Option Strict On 
Option Explicit On 

Imports System

''' <summary>
''' These attributes map the class to CAREData.CalWORKsCaseloadReportHeader and keep shared
''' references intact under data contract serialization.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="CalWORKsCaseloadReportHeader"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class CalWORKsCaseloadReportHeader
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject

    #Region "Factory Method"
    
    ''' <summary>
    ''' Create a new CalWORKsCaseloadReportHeader object.
    ''' </summary>
    ''' <param name="divisionID">Initial value of the DivisionID property.</param>
    Public Shared Function CreateCalWORKsCaseloadReportHeader(divisionID As Global.System.Int32) As CalWORKsCaseloadReportHeader
        ' Every string property is nullable, so the factory takes only the key and leaves the rest
        ' as Nothing.
        Dim headerValue As New CalWORKsCaseloadReportHeader()
        ' A divisionID of 0 equals the default field value, so the key setter reports no change.
        ' Any other value, such as 3, reports 0 changing to 3.
        headerValue.DivisionID = divisionID
        Return headerValue
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DivisionID() As Global.System.Int32
        Get
            Return Me._DivisionID
        End Get
        Set
            ' This guard lets the same DivisionID be assigned again without reporting a key
            ' change, which Entity Framework does not allow on an attached entity.
            If (Me._DivisionID <> value) Then
                Me.ReportPropertyChanging("DivisionID")
                Me._DivisionID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Global.System.Int32
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property HeadquarteredCounty() As Global.System.String
        Get
            Return Me._HeadquarteredCounty
        End Get
        Set
            Me.ReportPropertyChanging("HeadquarteredCounty")
            ' The true argument accepts Nothing, and so do the other four text properties below.
            Me._HeadquarteredCounty = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("HeadquarteredCounty")
        End Set
    End Property
    Private _HeadquarteredCounty As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ServiceCounty() As Global.System.String
        Get
            Return Me._ServiceCounty
        End Get
        Set
            Me.ReportPropertyChanging("ServiceCounty")
            ' Like every non-key setter here, ServiceCounty reports a change even when the new
            ' value equals the old one.
            Me._ServiceCounty = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ServiceCounty")
        End Set
    End Property
    Private _ServiceCounty As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AgencyName() As Global.System.String
        Get
            Return Me._AgencyName
        End Get
        Set
            Me.ReportPropertyChanging("AgencyName")
            Me._AgencyName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyName")
        End Set
    End Property
    Private _AgencyName As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property CalWORKsAnalyst() As Global.System.String
        Get
            Return Me._CalWORKsAnalyst
        End Get
        Set
            Me.ReportPropertyChanging("CalWORKsAnalyst")
            ' CalWORKsAnalyst is a plain nullable string with no length or format check.
            Me._CalWORKsAnalyst = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("CalWORKsAnalyst")
        End Set
    End Property
    Private _CalWORKsAnalyst As Global.System.String
    
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property VendorCode() As Global.System.String
        Get
            Return Me._VendorCode
        End Get
        Set
            Me.ReportPropertyChanging("VendorCode")
            Me._VendorCode = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("VendorCode")
        End Set
    End Property
    Private _VendorCode As Global.System.String

    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' This is a single-valued navigation to Division, unlike the collections on BillingCategory.
    ''' The XML and SOAP serializers ignore it, while data contract serialization includes it.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblCalworksCaseLoad_Header_tlkpDivision", "Division")>  _
    Public Property tlkpDivision() As Division
        Get
            ' The getter returns the Value of the EntityReference. That is Nothing when no
            ' Division is attached to the reference, for example before it has been loaded.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "Division").Value
        End Get
        Set
            ' Assigning a Division relates it to this header through the reference. Assigning
            ' Nothing clears the relationship rather than being ignored.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "Division").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) hides the raw reference from designers and property grids. DataMember keeps
    ''' it in data contract serialization.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property tlkpDivisionReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Division)
        Get
            ' This getter returns the EntityReference itself rather than its Value, so callers can
            ' reach Load and EntityKey through it.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Division)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "Division")
        End Get
        Set
            ' Unlike the tlkpDivision setter, a null assignment is ignored here. Only a non-null
            ' reference is attached through InitializeRelatedReference.
            If (value IsNot Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Division)("CAREData.FK_tblCalworksCaseLoad_Header_tlkpDivision", "Division", value)
            End If
        End Set
    End Property

    #End Region

End Class
