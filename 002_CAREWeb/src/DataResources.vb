' The success messages that several setup screens show (resource strings DataSource_*).
Public Module DataResources
    Public ReadOnly Property DataSource_CreateSuccessMessage As String = "The record was successfully created."
    Public ReadOnly Property DataSource_DeleteSuccessMessage As String = "The record was successfully deleted."
    Public ReadOnly Property DataSource_UpdateSuccessMessage As String = "The record was successfully updated."
End Module
