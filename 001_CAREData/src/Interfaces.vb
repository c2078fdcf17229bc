''' <summary>
''' Declares generic data-access contracts: one for single entities keyed by integer id, one for
''' lists.
''' </summary>
Public Interface IEntityRepository(Of T)
	Function Create(ByVal entity As T) As T
	Function Delete(ByVal entity As T) As Boolean
	Function Find(ByVal id As Integer) As T
	Function [New]() As T
	Function Edit(ByVal id As Integer) As T
	Function Update(ByVal entity As T) As T
End Interface
Public Interface IEntityListRepository(Of T)
	''' <summary>
	''' Omitting id passes zero.
	''' </summary>
	Function List(ByVal Optional id As Integer = 0) As List(Of T)
End Interface
