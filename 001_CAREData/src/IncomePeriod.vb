' Represents a keyed, named period with an integer multiplier as an Entity Framework ObjectContext
' entity. The factory requires all three values, and every setter reports changes to change
' tracking around the assignment.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<EdmEntityType(NamespaceName:="CAREData", Name:="IncomePeriod"), DataContract(IsReference:=True), Serializable()>
Public Class IncomePeriod
    Inherits EntityObject

#Region "Factory Method"

    ''' <summary>
    ''' Create a new IncomePeriod object.
    ''' </summary>
    Public Shared Function CreateIncomePeriod(id As Global.System.Int32, name As Global.System.String, multiplier As Global.System.Int32) As IncomePeriod
        ' Values are assigned through the setters, so a Nothing name throws after ID is set and
        ' before Multiplier is reached.
        Dim incomePeriod As New IncomePeriod()
        incomePeriod.ID = id
        incomePeriod.Name = name
        incomePeriod.Multiplier = multiplier
        Return incomePeriod
    End Function

#End Region

#Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=True, IsNullable:=False), DataMember()>
    Public Property ID() As Global.System.Int32
        Get
            Return _ID
        End Get
        Set(value As Global.System.Int32)
            ' Notifications are raised only when the key really changes, so assigning the current
            ' ID again does nothing.
            If _ID <> value Then
                ReportPropertyChanging("ID")
                _ID = StructuralObject.SetValidValue(value)
                ReportPropertyChanged("ID")
            End If
        End Set
    End Property
    Private _ID As Global.System.Int32

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Name() As Global.System.String
        Get
            Return _Name
        End Get
        Set(value As Global.System.String)
            ReportPropertyChanging("Name")
            ' False makes SetValidValue refuse Nothing for this required column.
            _Name = StructuralObject.SetValidValue(value, False)
            ReportPropertyChanged("Name")
        End Set
    End Property
    Private _Name As Global.System.String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarProperty(EntityKeyProperty:=False, IsNullable:=False), DataMember()>
    Public Property Multiplier() As Global.System.Int32
        Get
            Return _Multiplier
        End Get
        Set(value As Global.System.Int32)
            ReportPropertyChanging("Multiplier")
            ' No range check is made, so zero or negative multipliers are stored as given. Any use
            ' of the value elsewhere receives exactly what was set.
            _Multiplier = StructuralObject.SetValidValue(value)
            ReportPropertyChanged("Multiplier")
        End Set
    End Property
    Private _Multiplier As Global.System.Int32

#End Region

End Class
