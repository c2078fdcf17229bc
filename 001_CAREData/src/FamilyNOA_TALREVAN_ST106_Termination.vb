' Maps the CAREData entity FamilyNOA_TALREVAN_ST106_Termination: a key, a required FamilyNOAID and
' an optional LastDayOfService date. It declares no navigation property, so the link to a
' FamilyNOA exists here only as the integer. Instances come from the shared factory. Each setter
' reports the change to the Entity Framework tracker between its partial hooks.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityType(NamespaceName:="CAREData", Name:="FamilyNOA_TALREVAN_ST106_Termination")>
<Serializable()>
<DataContract(IsReference:=True)>
Public Class FamilyNOA_TALREVAN_ST106_Termination
    Inherits EntityObject
    ''' <summary>
    ''' Only the two IsNullable False integers are required; LastDayOfService is left Nothing.
    ''' Example: CreateFamilyNOA_TALREVAN_ST106_Termination(3, 12) gives key 3 and FamilyNOAID 12.
    ''' </summary>
    Public Shared Function CreateFamilyNOA_TALREVAN_ST106_Termination(familyNOAST106TerminationID As Integer, familyNOAID As Integer) As FamilyNOA_TALREVAN_ST106_Termination

        Dim newTermination As New FamilyNOA_TALREVAN_ST106_Termination()

        newTermination.FamilyNOAST106TerminationID = familyNOAST106TerminationID
        newTermination.FamilyNOAID = familyNOAID

        Return newTermination

    End Function

    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMember()>
    Public Overloads Property FamilyNOAST106TerminationID() As Integer
        Get
            Return _FamilyNOAST106TerminationID
        End Get
        Set(ByVal value As Integer)
            ' Reassigning the current key returns without running hooks or notifications. The
            ' FamilyNOAID and date setters below notify on every assignment.
            If _FamilyNOAST106TerminationID <> value Then
                OnFamilyNOAST106TerminationIDChanging(value)
                ReportPropertyChanging("FamilyNOAST106TerminationID")
                _FamilyNOAST106TerminationID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("FamilyNOAST106TerminationID")
                OnFamilyNOAST106TerminationIDChanged()
            End If
        End Set
    End Property
    Private _FamilyNOAST106TerminationID As Integer
    Partial Private Sub OnFamilyNOAST106TerminationIDChanging(value As Integer)
    End Sub
    Partial Private Sub OnFamilyNOAST106TerminationIDChanged()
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
    ''' Nullable(Of Date) keeps "no last day recorded" (Nothing) distinct from any real date.
    ''' Readers must check HasValue before using Value.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMember()>
    Public Overloads Property LastDayOfService() As Nullable(Of Date)
        Get
            Return _LastDayOfService
        End Get
        Set(ByVal value As Nullable(Of Date))
            OnLastDayOfServiceChanging(value)
            ReportPropertyChanging("LastDayOfService")
            _LastDayOfService = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("LastDayOfService")
            OnLastDayOfServiceChanged()
        End Set
    End Property
    Private _LastDayOfService As Nullable(Of Date)
    Partial Private Sub OnLastDayOfServiceChanging(value As Nullable(Of Date))
    End Sub
    Partial Private Sub OnLastDayOfServiceChanged()
    End Sub

End Class
