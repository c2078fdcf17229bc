Imports System.Data.Entity.Core.Objects

Partial Public Class CareEntities
End Class
