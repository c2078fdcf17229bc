' Maps one notice-template row of the CAREData model onto an Entity Framework EntityObject. Scalar
' columns are held in private fields behind properties, and three related entities are reached by
' name through the relationship manager rather than through fields of this class. Every scalar
' setter wraps its write in ReportPropertyChanging and ReportPropertyChanged so the change tracker
' sees the edit. Each setter also passes the value through StructuralObject.SetValidValue, which
' enforces the nullability declared on the property. CreateFamilyNOATemplate fills every
' non-nullable scalar in one call, and each navigation property delegates to its Reference
' counterpart, which looks the association up by model name and role.
Option Explicit On
Option Strict On

Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' DataContract with IsReference True makes the data-contract serializer write each object once and
''' refer back to it afterwards. That lets a template, its FamilyNOAType and that type's
''' FamilyNOATemplates collection be serialized without following the cycle forever.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="FamilyNOATemplate"),
    Serializable(),
    DataContract(IsReference:=True)>
Public Class FamilyNOATemplate
    Inherits EntityObject

    #Region "Factory Method"

    '''<summary>
    ''' Create a new FamilyNOATemplate object.
    ''' </summary>
    ''' <param name="id">Initial value of ID.</param>
    ''' <param name="familyNOATypeID">Initial value of FamilyNOATypeID.</param>
    ''' <param name="familyNOACategoryID">Initial value of FamilyNOACategoryID.</param>
    ''' <param name="spanish">Initial value of Spanish.</param>
    ''' <param name="determination">Initial value of Determination.</param>
    ''' <param name="initialApproval">Initial value of InitialApproval.</param>
    ''' <param name="change">Initial value of Change.</param>
    ''' <param name="recertification">Initial value of Recertification.</param>
    ''' <param name="denied">Initial value of Denied.</param>
    ''' <param name="terminated">Initial value of Terminated.</param>
    ''' <param name="paymentChange">Initial value of PaymentChange.</param>
    ''' <param name="delinquentFee">Initial value of DelinquentFee.</param>
    ''' <param name="referral">Initial value of Referral.</param>
    ''' <param name="ineligibility">Initial value of Ineligibility.</param>
    ''' <param name="reqRcpt">Initial value of ReqRcpt.</param>
    ''' <param name="reqChange">Initial value of ReqChange.</param>
    ''' <param name="checklist">Initial value of Checklist.</param>
    Public Shared Function CreateFamilyNOATemplate(id As System.Int16, familyNOATypeID As System.Int32, familyNOACategoryID As Byte, spanish As Boolean, determination As Boolean, initialApproval As Boolean, change As Boolean, recertification As Boolean, denied As Boolean, terminated As Boolean, paymentChange As Boolean, delinquentFee As Boolean, referral As Boolean, ineligibility As Boolean, reqRcpt As Boolean, reqChange As Boolean, checklist As Boolean) As FamilyNOATemplate
        ' The new object is detached, so these assignments only fill fields, but each still runs
        ' its full setter, including the change notifications and SetValidValue. No setter depends
        ' on another property, so the order of assignments has no effect on the result.
        Dim familyNOATemplate As New FamilyNOATemplate()
        ' id is an Int16, so a caller holding a wider key must narrow it explicitly under Option
        ' Strict On, and values are limited to -32768 to 32767.
        familyNOATemplate.ID = id
        familyNOATemplate.FamilyNOATypeID = familyNOATypeID
        ' familyNOACategoryID is a Byte, so only 0 to 255 can be passed.
        familyNOATemplate.FamilyNOACategoryID = familyNOACategoryID
        familyNOATemplate.Spanish = spanish
        familyNOATemplate.Determination = determination
        familyNOATemplate.InitialApproval = initialApproval
        familyNOATemplate.Change = change
        familyNOATemplate.Recertification = recertification
        familyNOATemplate.Denied = denied
        familyNOATemplate.Terminated = terminated
        familyNOATemplate.PaymentChange = paymentChange
        familyNOATemplate.DelinquentFee = delinquentFee
        familyNOATemplate.Referral = referral
        familyNOATemplate.Ineligibility = ineligibility
        familyNOATemplate.ReqRcpt = reqRcpt
        familyNOATemplate.ReqChange = reqChange
        familyNOATemplate.Checklist = checklist
        ' TemplateType, NOAText, ActionJustification and ProgramID are not parameters and stay
        ' Nothing until assigned. The relationships to Program, FamilyNOACategory and
        ' FamilyNOAType are also left unset.
        Return familyNOATemplate
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' EntityKeyProperty True marks ID as the entity key, and it is the one property here whose
    ''' setter checks whether the value actually changed.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ID() As System.Int16
        Get
            Return Me._ID
        End Get
        Set
            ' A notification is raised only for a different value. For example, a fresh object has
            ' _ID 0, so calling the factory with id 0 skips both ReportPropertyChanging and
            ' ReportPropertyChanged.
            If Me._ID <> value Then
                Me.ReportPropertyChanging("ID")
                ' For a non-nullable value type SetValidValue returns its argument as is; the
                ' nullability checks it performs matter only for strings.
                Me._ID = StructuralObject.SetValidValue(value)
                Me.ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As System.Int16

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property FamilyNOATypeID() As System.Int32
        Get
            Return Me._FamilyNOATypeID
        End Get
        Set
            ' Unlike ID, this setter and every other non-key setter notifies without comparing, so
            ' writing back an unchanged value still reaches the change tracker.
            Me.ReportPropertyChanging("FamilyNOATypeID")
            Me._FamilyNOATypeID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyNOATypeID")
        End Set
    End Property
    Private _FamilyNOATypeID As System.Int32

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property FamilyNOACategoryID() As Byte
        Get
            Return Me._FamilyNOACategoryID
        End Get
        Set
            ' Option Strict On means an Integer from elsewhere must be converted to Byte
            ' explicitly before it reaches this setter.
            Me.ReportPropertyChanging("FamilyNOACategoryID")
            Me._FamilyNOACategoryID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("FamilyNOACategoryID")
        End Set
    End Property
    Private _FamilyNOACategoryID As Byte

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property TemplateType() As String
        Get
            Return Me._TemplateType
        End Get
        Set
            Me.ReportPropertyChanging("TemplateType")
            ' The True argument lets Nothing through and matches IsNullable True in the attribute
            ' above. A False argument would make SetValidValue throw ConstraintException on
            ' Nothing, as the Name setters of FamilyNOAType and FamilyNoteType do.
            Me._TemplateType = StructuralObject.SetValidValue(value, True)
            Me.ReportPropertyChanged("TemplateType")
        End Set
    End Property
    Private _TemplateType As String

    ''' <summary>
    ''' Like TemplateType, NOAText accepts Nothing. No length or content rule is applied in this
    ''' class; only the null rule is enforced.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
   DataMemberAttribute()>
   Public Property NOAText() As String
      Get
         Return Me._NOAText
      End Get
      Set
         Me.ReportPropertyChanging("NOAText")
         Me._NOAText = StructuralObject.SetValidValue(value, True)
         Me.ReportPropertyChanged("NOAText")
      End Set
   End Property
   Private _NOAText As String

    ''' <summary>
    ''' ActionJustification follows the same nullable string pattern as TemplateType and NOAText.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
   DataMemberAttribute()>
   Public Property ActionJustification() As String
      Get
         Return Me._ActionJustification
      End Get
      Set
         Me.ReportPropertyChanging("ActionJustification")
         Me._ActionJustification = StructuralObject.SetValidValue(value, True)
         Me.ReportPropertyChanged("ActionJustification")
      End Set
   End Property
   Private _ActionJustification As String

    ''' <summary>
    ''' Spanish and the Boolean flags after it are non-nullable and all taken by
    ''' CreateFamilyNOATemplate, so a template built by the factory has each flag set explicitly. A
    ''' template built with New starts with every flag False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Spanish() As Boolean
        Get
            Return Me._Spanish
        End Get
        Set
            Me.ReportPropertyChanging("Spanish")
            Me._Spanish = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Spanish")
        End Set
    End Property
    Private _Spanish As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Determination() As Boolean
        Get
            Return Me._Determination
        End Get
        Set
            Me.ReportPropertyChanging("Determination")
            Me._Determination = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Determination")
        End Set
    End Property
    Private _Determination As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property InitialApproval() As Boolean
        Get
            Return Me._InitialApproval
        End Get
        Set
            Me.ReportPropertyChanging("InitialApproval")
            Me._InitialApproval = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("InitialApproval")
        End Set
    End Property
    Private _InitialApproval As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Change() As Boolean
        Get
            Return Me._Change
        End Get
        Set
            Me.ReportPropertyChanging("Change")
            Me._Change = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Change")
        End Set
    End Property
    Private _Change As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Recertification() As Boolean
        Get
            Return Me._Recertification
        End Get
        Set
            Me.ReportPropertyChanging("Recertification")
            Me._Recertification = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Recertification")
        End Set
    End Property
    Private _Recertification As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Denied() As Boolean
        Get
            Return Me._Denied
        End Get
        Set
            Me.ReportPropertyChanging("Denied")
            Me._Denied = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Denied")
        End Set
    End Property
    Private _Denied As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Terminated() As Boolean
        Get
            Return Me._Terminated
        End Get
        Set
            Me.ReportPropertyChanging("Terminated")
            Me._Terminated = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Terminated")
        End Set
    End Property
    Private _Terminated As Boolean

    ''' <summary>
    ''' ProgramID is the only nullable number in the class. SetValidValue passes a Nullable through
    ''' unchanged, so Nothing is stored as no value.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True),
    DataMemberAttribute()>
    Public Property ProgramID() As System.Nullable(Of System.Int32)
        Get
            Return Me._ProgramID
        End Get
        Set
            Me.ReportPropertyChanging("ProgramID")
            Me._ProgramID = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ProgramID")
        End Set
    End Property
    Private _ProgramID As System.Nullable(Of System.Int32)

    ''' <summary>
    ''' The factory takes PaymentChange through Checklist in the same order as they are declared
    ''' here, after Terminated, skipping ProgramID.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property PaymentChange() As Boolean
        Get
            Return Me._PaymentChange
        End Get
        Set
            Me.ReportPropertyChanging("PaymentChange")
            Me._PaymentChange = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("PaymentChange")
        End Set
    End Property
    Private _PaymentChange As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property DelinquentFee() As Boolean
        Get
            Return Me._DelinquentFee
        End Get
        Set
            Me.ReportPropertyChanging("DelinquentFee")
            Me._DelinquentFee = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("DelinquentFee")
        End Set
    End Property
    Private _DelinquentFee As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Referral() As Boolean
        Get
            Return Me._Referral
        End Get
        Set
            Me.ReportPropertyChanging("Referral")
            Me._Referral = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Referral")
        End Set
    End Property
    Private _Referral As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Ineligibility() As Boolean
        Get
            Return Me._Ineligibility
        End Get
        Set
            Me.ReportPropertyChanging("Ineligibility")
            Me._Ineligibility = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Ineligibility")
        End Set
    End Property
    Private _Ineligibility As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ReqRcpt() As Boolean
        Get
            Return Me._ReqRcpt
        End Get
        Set
            Me.ReportPropertyChanging("ReqRcpt")
            Me._ReqRcpt = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReqRcpt")
        End Set
    End Property
    Private _ReqRcpt As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property ReqChange() As Boolean
        Get
            Return Me._ReqChange
        End Get
        Set
            Me.ReportPropertyChanging("ReqChange")
            Me._ReqChange = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("ReqChange")
        End Set
    End Property
    Private _ReqChange As Boolean

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False),
    DataMemberAttribute()>
    Public Property Checklist() As Boolean
        Get
            Return Me._Checklist
        End Get
        Set
            Me.ReportPropertyChanging("Checklist")
            Me._Checklist = StructuralObject.SetValidValue(value)
            Me.ReportPropertyChanged("Checklist")
        End Set
    End Property
    Private _Checklist As Boolean

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' XmlSerializer has no reference tracking, so XmlIgnore and SoapIgnore keep the related
    ''' Program out of XML and SOAP output. DataMember keeps it in data-contract output, where
    ''' IsReference on the class handles cycles.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOATemplate_tblProgram", "Program")>
    Public Property Program() As Program
        Get
            ' Both the getter and the setter go through ProgramReference, and this class keeps no
            ' field of its own for the related Program.
            Return Me.ProgramReference.Value
        End Get
        Set(ByVal value As Program)
            ' Assigning Value on the existing reference changes the related Program, and assigning
            ' Nothing here clears it.
            Me.ProgramReference.Value = value
        End Set
    End Property

    ''' <summary>
    ''' Browsable False hides the raw reference from designers and property grids, leaving Program
    ''' as the visible member.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ProgramReference() As EntityReference(Of Program)
        Get
            ' The relationship name, with its CAREData prefix, and the role "Program" must match
            ' the conceptual model and the EdmRelationshipNavigationPropertyAttribute on Program.
            ' Because these are strings, a mismatch shows up only at run time, when the
            ' relationship manager fails to find the association.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of Program)("CAREData.FK_tlkpNOATemplate_tblProgram", "Program")
        End Get
        Set(ByVal value As EntityReference(Of Program))
            ' A Nothing assignment is ignored, so this setter can neither clear nor detach the
            ' relationship. A non-Nothing reference object is attached to this entity through
            ' InitializeRelatedReference.
            If ((value) IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of Program)("CAREData.FK_tlkpNOATemplate_tblProgram", "Program", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOATemplate_tlkpNOACategory", "tlkpNOACategory")>
    Public Property FamilyNOACategory() As FamilyNOACategory
        Get
            ' The role string "tlkpNOACategory" differs from the property name, and the lookup in
            ' FamilyNOACategoryReference uses the role string, not the property name.
            Return Me.FamilyNOACategoryReference.Value
        End Get
        Set(ByVal value As FamilyNOACategory)
            Me.FamilyNOACategoryReference.Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyNOACategoryReference() As EntityReference(Of FamilyNOACategory)
        Get
            ' This uses the same lookup as ProgramReference, keyed on
            ' FK_tlkpNOATemplate_tlkpNOACategory and role "tlkpNOACategory".
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOACategory)("CAREData.FK_tlkpNOATemplate_tlkpNOACategory", "tlkpNOACategory")
        End Get
        Set(ByVal value As EntityReference(Of FamilyNOACategory))
            If ((value) IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOACategory)("CAREData.FK_tlkpNOATemplate_tlkpNOACategory", "tlkpNOACategory", value)
            End If
        End Set
    End Property

    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute()>
    <EdmRelationshipNavigationPropertyAttribute("CAREData", "FK_tlkpNOATemplate_tlkpNOAType", "tlkpNOAType")>
    Public Property FamilyNOAType() As FamilyNOAType
        Get
            ' The relationship FK_tlkpNOATemplate_tlkpNOAType is the same one that
            ' FamilyNOAType.FamilyNOATemplates names. Setting a template's type here and adding
            ' the template to that collection therefore act on one association.
            Return Me.FamilyNOATypeReference.Value
        End Get
        Set(ByVal value As FamilyNOAType)
            Me.FamilyNOATypeReference.Value = value
        End Set
    End Property

    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property FamilyNOATypeReference() As EntityReference(Of FamilyNOAType)
        Get
            ' The role "tlkpNOAType" identifies the type end of the association. The template end
            ' is "tlkpNOATemplate", the role that FamilyNOAType.FamilyNOATemplates uses.
            Return DirectCast(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOAType)("CAREData.FK_tlkpNOATemplate_tlkpNOAType", "tlkpNOAType")
        End Get
        Set(ByVal value As EntityReference(Of FamilyNOAType))
            ' As with the other two references, Nothing is ignored here. To clear the
            ' relationship, assign Nothing to FamilyNOAType or to FamilyNOATypeReference.Value.
            If ((value) IsNot Nothing) Then
                DirectCast(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOAType)("CAREData.FK_tlkpNOATemplate_tlkpNOAType", "tlkpNOAType", value)
            End If
        End Set
    End Property

    #End Region

End Class
