' Gives Entity Framework a pregenerated mapping view cache, which it identifies by the fixed
' mapping hash this class reports.
Imports System.CodeDom.Compiler
Imports System.Data.Entity.Core.Common
Imports System.Data.Entity.Infrastructure.MappingViews

Namespace Edm_EntityMappingGeneratedViews
    <GeneratedCodeAttribute("Entity Framework Power Tools", "0.9.0.0")>
    Partial Friend NotInheritable Class ViewsForBaseEntitySets3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948
        Inherits DbMappingViewCache

        Public Sub New()
        End Sub

        Public Overrides ReadOnly Property MappingHashValue() As String
            Get
                ' Entity Framework checks this against the current model's mapping hash, so it
                ' must be regenerated whenever the mapping changes.
                Return "3f0d5fa230920278155612b1682e372dc16ef3f40bb597472315e659a6829948"
            End Get
        End Property

    End Class
End Namespace
