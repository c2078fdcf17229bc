' Holds the OtherRateDescription entity: an Integer key and an optional Name, with no
' relationships. Both setters report to the change tracker around StructuralObject.SetValidValue,
' and only the ID setter skips notifications when the value is unchanged.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

'''<summary>
''' No Metadata Documentation available.
'''</summary>
<EdmEntityTypeAttribute(NamespaceName:="CAREData", Name:="OtherRateDescription"),
 Serializable(),
 DataContract(IsReference:=True)>
Public Class OtherRateDescription
    Inherits EntityObject

    ''' <summary>
    ''' Only the key is required, so the factory leaves Name as Nothing, which the nullable check on
    ''' Name permits.
    ''' </summary>
    Public Shared Function CreateOtherRateDescription(id As Integer) As OtherRateDescription
        Dim newDescription As New OtherRateDescription()
        newDescription.ID = id

        Return newDescription
    End Function

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    Public Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(value As Integer)
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Integer

    '''<summary>
    ''' No Metadata Documentation available.
    '''</summary>
    <DataMember()>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    Public Property Name() As String
        Get
            Return _Name
        End Get
        Set(value As String)
            ReportPropertyChanging("Name")
            ' True lets Nothing through, so clearing the description is valid. Because this setter
            ' has no equality check, an unchanged assignment is still reported.
            _Name = Global.System.Data.Entity.Core.Objects.DataClasses.
                        StructuralObject.SetValidValue(value, True)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As String

End Class
