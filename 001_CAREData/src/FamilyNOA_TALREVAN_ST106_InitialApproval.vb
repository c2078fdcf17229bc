' Maps the CAREData entity FamilyNOA_TALREVAN_ST106_InitialApproval, which holds one optional
' LessThan30Days flag beside its key and FamilyNOAID, and links to a FamilyNOA through the
' relationship manager. The factory fills the two required integers. Each setter wraps its write
' in the partial hooks and in ReportPropertyChanging and ReportPropertyChanged, so change tracking
' records it.
Imports System.ComponentModel
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_TALREVAN_ST106_InitialApproval")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class FamilyNOA_TALREVAN_ST106_InitialApproval
    Inherits EntityObject
    ''' <summary>
    ''' Example: CreateFamilyNOA_TALREVAN_ST106_InitialApproval(7, 12) gives key FamilyNOAST106ID 7
    ''' and FamilyNOAID 12, with LessThan30Days left Nothing until set.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_TALREVAN_ST106_InitialApproval(familyNOAST106ID As Integer, familyNOAID As Integer) As FamilyNOA_TALREVAN_ST106_InitialApproval

        Dim newInitialApproval As New FamilyNOA_TALREVAN_ST106_InitialApproval()

        newInitialApproval.FamilyNOAST106ID = familyNOAST106ID
        newInitialApproval.FamilyNOAID = familyNOAID

        Return newInitialApproval

    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property FamilyNOAST106ID() As Integer
        Get
            Return _FamilyNOAST106ID
        End Get
        Set(ByVal value As Integer)
            ' Only the key setter skips work when the value is unchanged. FamilyNOAID and
            ' LessThan30Days notify on every assignment.
            If _FamilyNOAST106ID <> value Then
                OnFamilyNOAST106IDChanging(value)
                ReportPropertyChanging("FamilyNOAST106ID")
                _FamilyNOAST106ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAST106ID")
                OnFamilyNOAST106IDChanged()
            End If
        End Set
    End Property
    Private _FamilyNOAST106ID As Integer
    Partial Private Sub OnFamilyNOAST106IDChanging(value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAST106IDChanged()
    End Sub

    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property FamilyNOAID() As Integer
        Get
            Return _FamilyNOAID
        End Get
        Set(ByVal value As Integer)
            OnFamilyNOAIDChanging(value)
            ReportPropertyChanging("FamilyNOAID")
            _FamilyNOAID = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("FamilyNOAID")
            OnFamilyNOAIDChanged()
        End Set
    End Property
    Private _FamilyNOAID As Integer
    Partial Private Sub OnFamilyNOAIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAIDChanged()
    End Sub

    ''' <summary>
    ''' Nullable(Of Boolean) has three states: True, False, or Nothing when the flag was never
    ''' recorded. Readers must handle HasValue False.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property LessThan30Days() As Nullable(Of Boolean)
        Get
            Return _LessThan30Days
        End Get
        Set(ByVal value As Nullable(Of Boolean))
            OnLessThan30DaysChanging(value)
            ReportPropertyChanging("LessThan30Days")
            _LessThan30Days = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LessThan30Days")
            OnLessThan30DaysChanged()
        End Set
    End Property
    Private _LessThan30Days As Nullable(Of Boolean)
    Partial Private Sub OnLessThan30DaysChanging(value As Nullable(Of Boolean))
    End Sub
    Partial Private Sub OnLessThan30DaysChanged()
    End Sub

    <XmlIgnore()>
    <SoapIgnore()>
    <DataMember()>
    <EdmRelationshipNavigationProperty("CAREData", "FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA")>
    Public Property tlnkFamilyNOA() As FamilyNOA
        Get
            ' The relationship name ends in InitialApproval, distinct from the Denied entity's, so
            ' each entity's link to FamilyNOA is tracked separately even though both use the role
            ' name tlnkFamilyNOA.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA").Value
        End Get
        Set(ByVal value As FamilyNOA)
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA").Value = value
        End Set
    End Property

    <Browsable(False)>
    <DataMember()>
    Public Property tlnkFamilyNOAReference() As EntityReference(Of FamilyNOA)
        Get
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA")
        End Get
        Set(ByVal value As EntityReference(Of FamilyNOA))
            ' A Nothing assignment is skipped rather than clearing the link; only a real reference
            ' reaches InitializeRelatedReference.
            If value IsNot Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of FamilyNOA)("CAREData.FK_tlnkFamilyNOA_TALREVAN_ST106_InitialApproval_tlnkFamilyNOA", "tlnkFamilyNOA", value)
            End If
        End Set
    End Property

End Class
