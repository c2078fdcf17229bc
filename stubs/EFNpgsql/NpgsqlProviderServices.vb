' Stands in for an Entity Framework 6 provider for PostgreSQL (NuGet serves none), written for this project:
' the provider services EF finds through <entityFramework><providers> (invariant name "Npgsql") and the
' manifest of the store types that CAREData's SSDL names. The SQL itself comes from SqlGenerator.
Imports System.Data.Common
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Core.Common.CommandTrees
Imports System.Data.Entity.Core.Metadata.Edm
Imports Npgsql

Public NotInheritable Class NpgsqlProviderServices
    Inherits DbProviderServices

    ' EF takes the provider from this field when it reads the configuration.
    Public Shared ReadOnly Instance As New NpgsqlProviderServices()

    ''' <summary>
    ''' The token is always "15" and the connection is never read, unlike EF6 providers such as SQL
    ''' Server's, which derive the token from the version of the server they connect to.
    ''' </summary>
    Protected Overrides Function GetDbProviderManifestToken(connection As DbConnection) As String
        Return "15"
    End Function

    ''' <summary>
    ''' The token is ignored: every token, "15" or any other, yields the same shared manifest.
    ''' </summary>
    Protected Overrides Function GetDbProviderManifest(manifestToken As String) As DbProviderManifest
        Return NpgsqlProviderManifest.Instance
    End Function

    Protected Overrides Function CreateDbCommandDefinition(providerManifest As DbProviderManifest, commandTree As DbCommandTree) As DbCommandDefinition
        Dim cmd = SqlGenerator.CreateCommand(commandTree)
        Select Case commandTree.CommandTreeKind
            Case DbCommandTreeKind.Function
                Return CreateCommandDefinition(New BufferedCommand(cmd, DirectCast(commandTree, DbFunctionCommandTree).ResultType Is Nothing))
            Case DbCommandTreeKind.Query
                Return CreateCommandDefinition(New BufferedCommand(cmd, False))
        End Select
        Return CreateCommandDefinition(cmd)
    End Function
End Class

Public NotInheritable Class NpgsqlProviderManifest
    Inherits DbXmlEnabledProviderManifest

    ' Store types by their PostgreSQL names (and the usual aliases). "tinyint" is EF's Byte, kept in a smallint column.
    Private Shared ReadOnly Manifest As XElement =
        <ProviderManifest Namespace="Npgsql" xmlns="http://schemas.microsoft.com/ado/2006/04/edm/providermanifest">
            <Types>
                <Type Name="bool" PrimitiveTypeKind="Boolean"/>
                <Type Name="boolean" PrimitiveTypeKind="Boolean"/>
                <Type Name="tinyint" PrimitiveTypeKind="Byte"/>
                <Type Name="smallint" PrimitiveTypeKind="Int16"/>
                <Type Name="int2" PrimitiveTypeKind="Int16"/>
                <Type Name="int" PrimitiveTypeKind="Int32"/>
                <Type Name="int4" PrimitiveTypeKind="Int32"/>
                <Type Name="integer" PrimitiveTypeKind="Int32"/>
                <Type Name="bigint" PrimitiveTypeKind="Int64"/>
                <Type Name="int8" PrimitiveTypeKind="Int64"/>
                <Type Name="real" PrimitiveTypeKind="Single"/>
                <Type Name="float4" PrimitiveTypeKind="Single"/>
                <Type Name="float8" PrimitiveTypeKind="Double"/>
                <Type Name="double precision" PrimitiveTypeKind="Double"/>
                <Type Name="numeric" PrimitiveTypeKind="Decimal">
                    <FacetDescriptions>
                        <Precision Minimum="1" Maximum="38" DefaultValue="18" Constant="false"/>
                        <Scale Minimum="0" Maximum="38" DefaultValue="2" Constant="false"/>
                    </FacetDescriptions>
                </Type>
                <Type Name="decimal" PrimitiveTypeKind="Decimal">
                    <FacetDescriptions>
                        <Precision Minimum="1" Maximum="38" DefaultValue="18" Constant="false"/>
                        <Scale Minimum="0" Maximum="38" DefaultValue="2" Constant="false"/>
                    </FacetDescriptions>
                </Type>
                <Type Name="varchar" PrimitiveTypeKind="String">
                    <FacetDescriptions>
                        <MaxLength Minimum="1" Maximum="10485760" DefaultValue="10485760" Constant="false"/>
                        <Unicode DefaultValue="true" Constant="true"/>
                        <FixedLength DefaultValue="false" Constant="true"/>
                    </FacetDescriptions>
                </Type>
                <Type Name="text" PrimitiveTypeKind="String">
                    <FacetDescriptions>
                        <MaxLength Minimum="1" Maximum="1073741823" DefaultValue="1073741823" Constant="false"/>
                        <Unicode DefaultValue="true" Constant="true"/>
                        <FixedLength DefaultValue="false" Constant="true"/>
                    </FacetDescriptions>
                </Type>
                <Type Name="timestamp" PrimitiveTypeKind="DateTime">
                    <FacetDescriptions>
                        <Precision Minimum="0" Maximum="6" DefaultValue="6" Constant="false"/>
                    </FacetDescriptions>
                </Type>
                <Type Name="date" PrimitiveTypeKind="DateTime">
                    <FacetDescriptions>
                        <Precision Minimum="0" Maximum="6" DefaultValue="6" Constant="false"/>
                    </FacetDescriptions>
                </Type>
                <Type Name="uuid" PrimitiveTypeKind="Guid"/>
                <Type Name="bytea" PrimitiveTypeKind="Binary">
                    <FacetDescriptions>
                        <MaxLength Minimum="1" Maximum="1073741823" DefaultValue="1073741823" Constant="false"/>
                        <FixedLength DefaultValue="false" Constant="true"/>
                    </FacetDescriptions>
                </Type>
            </Types>
        </ProviderManifest>

    Friend Shared ReadOnly Instance As New NpgsqlProviderManifest()

    Private Sub New()
        MyBase.New(Manifest.CreateReader())
    End Sub

    Public Overrides Function GetEdmType(storeType As TypeUsage) As TypeUsage
        Dim edm = PrimitiveType.GetEdmPrimitiveType(DirectCast(storeType.EdmType, PrimitiveType).PrimitiveTypeKind)
        Dim f As Facet = Nothing
        Select Case edm.PrimitiveTypeKind
            Case PrimitiveTypeKind.String
                If storeType.Facets.TryGetValue("MaxLength", False, f) AndAlso Not f.IsUnbounded AndAlso f.Value IsNot Nothing Then
                    Return TypeUsage.CreateStringTypeUsage(edm, True, False, CInt(f.Value))
                End If
                Return TypeUsage.CreateStringTypeUsage(edm, True, False)
            Case PrimitiveTypeKind.Binary
                Return TypeUsage.CreateBinaryTypeUsage(edm, False)
            Case PrimitiveTypeKind.Decimal
                Dim p As Facet = Nothing, s As Facet = Nothing
                If storeType.Facets.TryGetValue("Precision", False, p) AndAlso storeType.Facets.TryGetValue("Scale", False, s) AndAlso
                   p.Value IsNot Nothing AndAlso s.Value IsNot Nothing AndAlso Not p.IsUnbounded AndAlso Not s.IsUnbounded Then
                    Return TypeUsage.CreateDecimalTypeUsage(edm, CByte(p.Value), CByte(s.Value))
                End If
                Return TypeUsage.CreateDecimalTypeUsage(edm)
            Case PrimitiveTypeKind.DateTime
                Return TypeUsage.CreateDateTimeTypeUsage(edm, Nothing)
            Case Else
                Return TypeUsage.CreateDefaultTypeUsage(edm)
        End Select
    End Function

    Public Overrides Function GetStoreType(edmType As TypeUsage) As TypeUsage
        Dim kind = DirectCast(edmType.EdmType, PrimitiveType).PrimitiveTypeKind
        Dim name = SqlGenerator.StoreTypeName(kind)
        Dim store = GetStoreTypes().First(Function(t) t.Name = name)
        Dim f As Facet = Nothing
        Select Case kind
            Case PrimitiveTypeKind.String
                If edmType.Facets.TryGetValue("MaxLength", False, f) AndAlso Not f.IsUnbounded AndAlso f.Value IsNot Nothing Then
                    Return TypeUsage.CreateStringTypeUsage(GetStoreTypes().First(Function(t) t.Name = "varchar"), True, False, CInt(f.Value))
                End If
                Return TypeUsage.CreateStringTypeUsage(store, True, False)
            Case PrimitiveTypeKind.Binary
                Return TypeUsage.CreateBinaryTypeUsage(store, False)
            Case PrimitiveTypeKind.Decimal
                Dim p As Facet = Nothing, s As Facet = Nothing
                If edmType.Facets.TryGetValue("Precision", False, p) AndAlso edmType.Facets.TryGetValue("Scale", False, s) AndAlso
                   p.Value IsNot Nothing AndAlso s.Value IsNot Nothing AndAlso Not p.IsUnbounded AndAlso Not s.IsUnbounded Then
                    Return TypeUsage.CreateDecimalTypeUsage(store, CByte(p.Value), CByte(s.Value))
                End If
                Return TypeUsage.CreateDecimalTypeUsage(store, 18, 2)
            Case PrimitiveTypeKind.DateTime
                Return TypeUsage.CreateDateTimeTypeUsage(store, Nothing)
            Case Else
                Return TypeUsage.CreateDefaultTypeUsage(store)
        End Select
    End Function

    ' Lets EF write Contains over a list of values as IN (...).
    Public Overrides Function SupportsInExpression() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Every information type throws, including the store schema definition and mapping that a full
    ''' EF6 provider manifest returns as XML for EF's tooling.
    ''' </summary>
    Protected Overrides Function GetDbInformation(informationType As String) As Xml.XmlReader
        Throw New System.Data.Entity.Core.ProviderIncompatibleException("EFNpgsql holds no " & informationType & ".")
    End Function
End Class
