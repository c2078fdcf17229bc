''' <summary>
''' Holds one CAREData model entity for Entity Framework, keyed by the pair DivisionID and
''' ProgramGroupID, with five nullable text fields and a link to one Division. Scalar setters call
''' ReportPropertyChanging, store the value through SetValidValue, then call ReportPropertyChanged,
''' so the EntityObject change tracker follows each edit. The Division link is not held in a field.
''' Both navigation properties look it up through the RelationshipManager, using the relationship
''' name CAREData.FK_tblFENVARIO9500Center_Header_tlkpDivision and the role Division, so the two
''' views always share one EntityReference. The data-contract attributes, with IsReference on, let
''' the entity and its reference travel through serialization while keeping shared object
''' references.
''' </summary>
<Global.System.Serializable(),  _
 Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FENVARIO9500AttendanceReportHeader"),  _
 Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Public Class FENVARIO9500AttendanceReportHeader
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
    
#Region "Factory Method"
    
    '''<summary>
    ''' Create a new FENVARIO9500AttendanceReportHeader object.
    ''' </summary>
    ''' <param name="divisionID">Initial value of the DivisionID property.</param>
    ''' <param name="programGroupID">Initial value of the ProgramGroupID property.</param>
    Public Shared Function CreateFENVARIO9500AttendanceReportHeader(ByVal divisionID As Global.System.Int32, ByVal programGroupID As Global.System.Int32) As FENVARIO9500AttendanceReportHeader
        ' Only the composite key is set here, so the text fields and the Division link start
        ' empty. For example, CreateFENVARIO9500AttendanceReportHeader(2, 5) gives a header keyed
        ' (2, 5) with no Division attached.
        Dim newReportHeader As FENVARIO9500AttendanceReportHeader = New FENVARIO9500AttendanceReportHeader()
        newReportHeader.DivisionID = divisionID
        newReportHeader.ProgramGroupID = programGroupID
        Return newReportHeader
    End Function
    
#End Region
    
#Region "Primitive Properties"
    
    '''<summary>
    ''' There are no comments for DivisionID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property DivisionID() As Global.System.Int32
        Get
            Return Me._DivisionID
        End Get
        Set
            ' Skipping notifications when the key value is unchanged keeps reassignment harmless
            ' on a tracked entity. EF's change tracker refuses key-member changes once the entity
            ' is tracked in a state other than Added.
            If (Me._DivisionID <> value) Then
                Me.ReportPropertyChanging("DivisionID")
                Me._DivisionID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("DivisionID")
            End If
        End Set
    End Property
    Private _DivisionID As Global.System.Int32
    
    '''<summary>
    ''' There are no comments for AgencyName in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property AgencyName() As Global.System.String
        Get
            Return Me._AgencyName
        End Get
        Set
            ' Text setters raise both notifications on every assignment, with no equality check,
            ' even if the value is the same.
            Me.ReportPropertyChanging("AgencyName")
            ' Passing true tells SetValidValue that Nothing is allowed, in line with
            ' IsNullable:=true. A null agency name is therefore stored without a constraint error.
            Me._AgencyName = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("AgencyName")
        End Set
    End Property
    Private _AgencyName As Global.System.String
    
    '''<summary>
    ''' There are no comments for County in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property County() As Global.System.String
        Get
            Return Me._County
        End Get
        Set
            Me.ReportPropertyChanging("County")
            Me._County = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("County")
        End Set
    End Property
    Private _County As Global.System.String
    
    '''<summary>
    ''' There are no comments for VendorCode in the schema.
    ''' </summary>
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
    
    '''<summary>
    ''' There are no comments for FENVARIOAnalyst in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property FENVARIOAnalyst() As Global.System.String
        Get
            Return Me._FENVARIOAnalyst
        End Get
        Set
            Me.ReportPropertyChanging("FENVARIOAnalyst")
            Me._FENVARIOAnalyst = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("FENVARIOAnalyst")
        End Set
    End Property
    Private _FENVARIOAnalyst As Global.System.String
    
    '''<summary>
    ''' There are no comments for ContractNumber in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ContractNumber() As Global.System.String
        Get
            Return Me._ContractNumber
        End Get
        Set
            Me.ReportPropertyChanging("ContractNumber")
            Me._ContractNumber = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("ContractNumber")
        End Set
    End Property
    Private _ContractNumber As Global.System.String
    
    '''<summary>
    ''' There are no comments for ProgramGroupID in the schema.
    ''' </summary>
    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property ProgramGroupID() As Global.System.Int32
        Get
            Return Me._ProgramGroupID
        End Get
        Set
            ' The second key part follows the same rule as DivisionID. An equal value produces no
            ' change report, so reassigning it on a tracked entity does not trip EF's key-change
            ' check.
            If (Me._ProgramGroupID <> value) Then
                Me.ReportPropertyChanging("ProgramGroupID")
                Me._ProgramGroupID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ProgramGroupID")
            End If
        End Set
    End Property
    Private _ProgramGroupID As Global.System.Int32
    
#End Region
    
#Region "Navigation Properties"
    
    '''<summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute(),  _
     Global.System.Xml.Serialization.SoapIgnoreAttribute(),  _
     Global.System.Runtime.Serialization.DataMemberAttribute(),  _
     Global.System.Data.Entity.Core.Objects.DataClasses.EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tblFENVARIO9500Center_Header_tlkpDivision", "Division")>  _
    Public Property tlkpDivision() As Global.CAREData.Division
        Get
            ' The getter asks the RelationshipManager for the EntityReference and returns its
            ' Value. If the related Division has not been loaded or attached, that Value is
            ' Nothing. XmlIgnore and SoapIgnore keep this object-valued property out of XML and
            ' SOAP output, while DataMember still lets the data-contract serializer include it.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.CAREData.Division)("CAREData.FK_tblFENVARIO9500Center_Header_tlkpDivision", "Division").Value
        End Get
        Set
            ' Assigning Value on the shared EntityReference is how the link changes. Setting a
            ' Division attaches the relationship, and setting Nothing clears it. The change
            ' tracker learns of this through the relationship rather than through
            ' ReportPropertyChanging.
            CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.CAREData.Division)("CAREData.FK_tblFENVARIO9500Center_Header_tlkpDivision", "Division").Value = value
        End Set
    End Property
    
    '''<summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.Runtime.Serialization.DataMemberAttribute()>  _
    Public Property tlkpDivisionReference() As Global.System.Data.Entity.Core.Objects.DataClasses.EntityReference(Of Global.CAREData.Division)
        Get
            ' Exposes the underlying EntityReference, through which callers can load the related
            ' Division or read its EntityKey. It is the same reference object tlkpDivision reads
            ' from. BrowsableAttribute(false) hides it from property grids, and DataMember lets it
            ' be serialized alongside the entity.
            Return CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Global.CAREData.Division)("CAREData.FK_tblFENVARIO9500Center_Header_tlkpDivision", "Division")
        End Get
        Set
            ' A Nothing assignment is ignored, so the existing reference is left in place. A
            ' non-null value goes to InitializeRelatedReference, which adopts the supplied
            ' EntityReference as this entity's end of the relationship. This is the path a
            ' deserializer takes when it rebuilds the reference.
            If (Not (value) Is Nothing) Then
                CType(Me, Global.System.Data.Entity.Core.Objects.DataClasses.IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Global.CAREData.Division)("CAREData.FK_tblFENVARIO9500Center_Header_tlkpDivision", "Division", value)
            End If
        End Set
    End Property
    
#End Region
    
End Class
