' Defines three Entity Framework entity classes in the CAREData model: ChildImmunization, ChildLOA
' and ChildNoCareReason, each tied to a Child and, in two cases, to a lookup entity. Each class
' creates new instances through a shared factory that fills only the non-nullable columns. Every
' scalar is held in a private backing field, and its setter wraps the write in
' ReportPropertyChanging and ReportPropertyChanged so an attached object context records the
' change. Related entities are never stored in fields; they are reached by association and role
' name through the RelationshipManager. ChildImmunization also turns its numeric exemption code
' into display text.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.ComponentModel
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' IsReference:=True makes the DataContract serializer keep object identity, so an instance reached
''' twice in one graph is written once and then referenced; Serializable and the EDM type attribute
''' bind the class to the CAREData model type of the same name.
''' </summary>
<DataContract(IsReference:=True)>
<Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildImmunization")>
Public Class ChildImmunization
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ChildImmunization object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="childID">Initial value of the ChildID property.</param>
    ''' <param name="immunizationID">Initial value of the ImmunizationID property.</param>
    Public Shared Function CreateChildImmunization(id As Integer, childID As Integer, immunizationID As Integer) As ChildImmunization
        ' The factory sets only the three non-nullable columns; every nullable property keeps its
        ' default of Nothing until the caller assigns it, and the instance is not attached to any
        ' context here.
        Dim newChildImmunization As New ChildImmunization
        
        ' Assigning through the property rather than the field runs the setter's guard, so
        ' CreateChildImmunization(0, 7, 3) leaves ID at its initial 0 without raising change
        ' notifications, while ChildID and ImmunizationID always report.
        newChildImmunization.ID = id
        newChildImmunization.ChildID = childID
        newChildImmunization.ImmunizationID = immunizationID
        
        Return newChildImmunization
    End Function

    #End Region
    #Region "Primitive Properties"
    
    ''' <summary>
    ''' ID is the only entity key of this type, so the object context identifies and deduplicates
    ''' ChildImmunization rows by this value alone.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' Unlike the other setters, the key setter reports a change only when the value
            ' differs, so assigning the current key again goes through no change reporting.
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable Integer, SetValidValue returns the value as given; the call
                ' only keeps every setter on the same pattern.
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backing fields are read and written only through the properties, so writing a field directly
    ''' would bypass change tracking.
    ''' </summary>
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ChildID As Integer
        Get
            Return Me._ChildID
        End Get
        Set
            ' This setter reports a change even when the new value equals the old one, so any
            ' assignment can mark the property as modified.
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ImmunizationID As Integer
        Get
            Return Me._ImmunizationID
        End Get
        Set
            Me.ReportPropertyChanging("ImmunizationID")
            Me._ImmunizationID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationID")
        End Set
    End Property
    Private _ImmunizationID As Integer
    
    ''' <summary>
    ''' ExemptReason is a nullable byte code; ExemptReasonText below maps codes 1 through 5 to
    ''' labels and gives an empty string for Nothing or any other value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ExemptReason As Nullable(Of Byte)
        Get
            Return Me._ExemptReason
        End Get
        Set
            Me.ReportPropertyChanging("ExemptReason")
            Me._ExemptReason = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExemptReason")
        End Set
    End Property
    Private _ExemptReason As Nullable(Of Byte)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ImmunizationDate As Nullable(Of Date)
        Get
            Return Me._ImmunizationDate
        End Get
        Set
            Me.ReportPropertyChanging("ImmunizationDate")
            Me._ImmunizationDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ImmunizationDate")
        End Set
    End Property
    Private _ImmunizationDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Notes As String
        Get
            Return Me._Notes
        End Get
        Set
            Me.ReportPropertyChanging("Notes")
            ' Passing true as the second argument lets SetValidValue accept Nothing for this
            ' nullable column instead of rejecting it.
            Me._Notes = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Notes")
        End Set
    End Property
    Private _Notes As String
    
    ''' <summary>
    ''' The user and date columns for updates and entries are plain nullable properties; nothing in
    ''' this class fills them, so whoever saves the entity must set them.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryDate As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)
    
    ''' <summary>
    ''' ExemptStopDate is stored independently of ExemptReason; no code here checks the two against
    ''' each other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property ExemptStopDate As Nullable(Of Date)
        Get
            Return Me._ExemptStopDate
        End Get
        Set
            Me.ReportPropertyChanging("ExemptStopDate")
            Me._ExemptStopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ExemptStopDate")
        End Set
    End Property
    Private _ExemptStopDate As Nullable(Of Date)
    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' XmlIgnore and SoapIgnore keep the related Child out of XML and SOAP serialization, while
    ''' DataMember still includes it in DataContract serialization.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildImmunization_tblChild", "Child")> _
    Public Property Child As Child
        Get
            ' Reads go through the EntityReference each time, so the result is whatever entity the
            ' relationship currently holds, or Nothing if none is attached.
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildImmunization_tblChild", "Child").Value
        End Get
        Set
            ' Assigning a Child, or Nothing, changes the relationship held by the
            ' RelationshipManager rather than any field of this object.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildImmunization_tblChild", "Child").Value = value
        End Set
    End Property
    
    ''' <summary>
    ''' Browsable(false) hides the raw EntityReference from designers and property grids; callers
    ''' use it to load the reference or to inspect it directly.
    ''' </summary>
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildImmunization_tblChild", "Child")
        End Get
        Set
            ' A Nothing assignment is ignored, so the existing reference is kept; only a real
            ' EntityReference is handed to InitializeRelatedReference.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildImmunization_tblChild", "Child", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The role name passed here is "tlkpImmunization", not "Immunization"; the strings in this
    ''' getter and setter must match the association end in the model exactly.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildImmunization_tlkpImmunization", "tlkpImmunization")> _
    Public Property Immunization As Immunization
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Immunization)("CAREData.FK_tlnkChildImmunization_tlkpImmunization", "tlkpImmunization").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Immunization)("CAREData.FK_tlnkChildImmunization_tlkpImmunization", "tlkpImmunization").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property ImmunizationReference As EntityReference(Of Immunization)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Immunization)("CAREData.FK_tlnkChildImmunization_tlkpImmunization", "tlkpImmunization")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                ' The same association and role strings as in the Immunization property must be
                ' used here, or the two properties would address different relationships.
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Immunization)("CAREData.FK_tlnkChildImmunization_tlkpImmunization", "tlkpImmunization", value)
            End If
        End Set
    End Property
    #End Region

    ''' <summary>
    ''' ExemptReasonText has no EDM or DataMember attribute, so it is neither stored nor serialized,
    ''' and it raises no change notification when ExemptReason changes.
    ''' </summary>
    Public ReadOnly Property ExemptReasonText As String
        Get
            Dim reasonText As String
            ' Comparing a Nullable(Of Byte) with an Integer literal yields Nothing when
            ' ExemptReason has no value, which counts as no match, so a null code falls through to
            ' Case Else.
            Select Case Me.ExemptReason
                Case 1
                    reasonText = "Not Exempt"
                Case 2
                    reasonText = "Medical"
                Case 3
                    reasonText = "Personal/PreJanuary2014"
                ' For example, ExemptReason = 4 matches here and the property returns the
                ' counseled-personal label.
                Case 4
                    reasonText = "Personal/Health Care Practitioner Counseled"
                Case 5
                    reasonText = "Personal/Religious"
                ' Codes 0, 6 and above, and Nothing all produce an empty string rather than an
                ' error.
                Case Else
                    reasonText = ""
            End Select
            Return reasonText
        End Get
    End Property
End Class

''' <summary>
''' ChildLOA follows the same entity pattern as ChildImmunization but links only to a Child and has
''' no lookup entity.
''' </summary>
<DataContract(IsReference:=True)>
<Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildLOA")>
Public Class ChildLOA
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ChildLOA object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="childID">Initial value of the ChildID property.</param>
    Public Shared Function CreateChildLOA(id As Integer, childID As Integer) As ChildLOA
        ' Only ID and ChildID are required, so a new ChildLOA starts with no dates and no memo.
        Dim newChildLOA As New ChildLOA
        
        newChildLOA.ID = id
        newChildLOA.ChildID = childID
        
        Return newChildLOA
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The key setter again reports a change only when the value differs, matching the
            ' ChildImmunization key setter.
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ChildID As Integer
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer
    
    ''' <summary>
    ''' StartDate and StopDate are independent nullable columns; nothing here requires StartDate to
    ''' come before StopDate or either to be set.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StartDate As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StopDate As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Memo As String
        Get
            Return Me._Memo
        End Get
        Set
            Me.ReportPropertyChanging("Memo")
            ' The true argument lets Memo hold Nothing.
            Me._Memo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryDate As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)
    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' Only the Child association is serialized under DataContract; XML and SOAP serializers skip
    ''' it.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildLOA_tblChild", "Child")> _
    Public Property Child As Child
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildLOA_tblChild", "Child").Value
        End Get
        Set
            ' Setting Child to Nothing clears the relationship in the RelationshipManager.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildLOA_tblChild", "Child").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildLOA_tblChild", "Child")
        End Get
        Set
            ' A Nothing assignment leaves the current EntityReference unchanged.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildLOA_tblChild", "Child", value)
            End If
        End Set
    End Property
    #End Region
End Class

''' <summary>
''' ChildNoCareReason links a Child to a NoCareReason lookup entry for an optional date range,
''' following the same entity pattern as the two classes above.
''' </summary>
<DataContract(IsReference:=True)>
<Serializable(), EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="ChildNoCareReason")>
Public Class ChildNoCareReason
    Inherits EntityObject
    #Region "Factory Method"
    
    '''<summary>
    ''' Create a new ChildNoCareReason object.
    ''' </summary>
    ''' <param name="id">Initial value of the ID property.</param>
    ''' <param name="childID">Initial value of the ChildID property.</param>
    ''' <param name="noCareReasonID">Initial value of the NoCareReasonID property.</param>
    Public Shared Function CreateChildNoCareReason(id As Integer, childID As Integer, noCareReasonID As Integer) As ChildNoCareReason
        ' The factory requires the key, the child and the reason identifiers; dates, memo and the
        ' user and date columns stay Nothing.
        Dim newChildNoCareReason As New ChildNoCareReason
        
        newChildNoCareReason.ID = id
        newChildNoCareReason.ChildID = childID
        newChildNoCareReason.NoCareReasonID = noCareReasonID
        
        Return newChildNoCareReason
    End Function

    #End Region
    #Region "Primitive Properties"
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()> _
    Public Property ID As Integer
        Get
            Return Me._ID
        End Get
        Set
            ' The key setter skips change reporting when the new ID equals the current one.
            If (Me._ID <> Value) Then
                Me.ReportPropertyChanging("ID")
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property ChildID As Integer
        Get
            Return Me._ChildID
        End Get
        Set
            Me.ReportPropertyChanging("ChildID")
            Me._ChildID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ChildID")
        End Set
    End Property
    Private _ChildID As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()> _
    Public Property NoCareReasonID As Integer
        Get
            Return Me._NoCareReasonID
        End Get
        Set
            ' NoCareReasonID is a non-nullable Integer stored separately from the NoCareReason
            ' navigation property below.
            Me.ReportPropertyChanging("NoCareReasonID")
            Me._NoCareReasonID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("NoCareReasonID")
        End Set
    End Property
    Private _NoCareReasonID As Integer
    
    ''' <summary>
    ''' No check here keeps StartDate on or before StopDate; both may be Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StartDate As Nullable(Of Date)
        Get
            Return Me._StartDate
        End Get
        Set
            Me.ReportPropertyChanging("StartDate")
            Me._StartDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StartDate")
        End Set
    End Property
    Private _StartDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property StopDate As Nullable(Of Date)
        Get
            Return Me._StopDate
        End Get
        Set
            Me.ReportPropertyChanging("StopDate")
            Me._StopDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("StopDate")
        End Set
    End Property
    Private _StopDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property Memo As String
        Get
            Return Me._Memo
        End Get
        Set
            Me.ReportPropertyChanging("Memo")
            ' Memo accepts Nothing because SetValidValue is told the column is nullable.
            Me._Memo = StructuralObject.SetValidValue(value, true)
            Me.ReportPropertyChanged("Memo")
        End Set
    End Property
    Private _Memo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateUserID As Nullable(Of Integer)
        Get
            Return Me._UpdateUserID
        End Get
        Set
            Me.ReportPropertyChanging("UpdateUserID")
            Me._UpdateUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateUserID")
        End Set
    End Property
    Private _UpdateUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property UpdateDate As Nullable(Of Date)
        Get
            Return Me._UpdateDate
        End Get
        Set
            Me.ReportPropertyChanging("UpdateDate")
            Me._UpdateDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("UpdateDate")
        End Set
    End Property
    Private _UpdateDate As Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryUserID As Nullable(Of Integer)
        Get
            Return Me._EntryUserID
        End Get
        Set
            Me.ReportPropertyChanging("EntryUserID")
            Me._EntryUserID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryUserID")
        End Set
    End Property
    Private _EntryUserID As Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()> _
    Public Property EntryDate As Nullable(Of Date)
        Get
            Return Me._EntryDate
        End Get
        Set
            Me.ReportPropertyChanging("EntryDate")
            Me._EntryDate = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("EntryDate")
        End Set
    End Property
    Private _EntryDate As Nullable(Of Date)
    #End Region
    #Region "Navigation Properties"
    
    ''' <summary>
    ''' The association name in the RelationshipManager calls below must match the Child
    ''' relationship defined in the CAREData model.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildNoCareReason_tblChild", "Child")> _
    Public Property Child As Child
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildNoCareReason_tblChild", "Child").Value
        End Get
        Set
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildNoCareReason_tblChild", "Child").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property ChildReference As EntityReference(Of Child)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Child)("CAREData.FK_tlnkChildNoCareReason_tblChild", "Child")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Child)("CAREData.FK_tlnkChildNoCareReason_tblChild", "Child", value)
            End If
        End Set
    End Property
    
    ''' <summary>
    ''' The role name "tlkpNoCareReason" differs from the property name and must match the
    ''' association end in the model.
    ''' </summary>
    <XmlIgnore(), SoapIgnore(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlnkChildNoCareReason_tlkpNoCareReason", "tlkpNoCareReason")> _
    Public Property NoCareReason As NoCareReason
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NoCareReason)("CAREData.FK_tlnkChildNoCareReason_tlkpNoCareReason", "tlkpNoCareReason").Value
        End Get
        Set
            ' Assigning a NoCareReason, or Nothing, updates the relationship through its
            ' EntityReference.
            CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NoCareReason)("CAREData.FK_tlnkChildNoCareReason_tlkpNoCareReason", "tlkpNoCareReason").Value = value
        End Set
    End Property
    
    <BrowsableAttribute(false), DataMemberAttribute()> _
    Public Property NoCareReasonReference As EntityReference(Of NoCareReason)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of NoCareReason)("CAREData.FK_tlnkChildNoCareReason_tlkpNoCareReason", "tlkpNoCareReason")
        End Get
        Set
            ' Only a non-Nothing EntityReference is passed to InitializeRelatedReference; Nothing
            ' is ignored.
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of NoCareReason)("CAREData.FK_tlnkChildNoCareReason_tlkpNoCareReason", "tlkpNoCareReason", value)
            End If
        End Set
    End Property
    #End Region
End Class
