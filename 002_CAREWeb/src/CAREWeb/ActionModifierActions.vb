' Names eight actions, implicitly numbered 0 (Add) to 7 (Update).
Namespace CAREWeb
    Public Enum ActionModifierActions
        Add
        Create
        Delete
        Edit
        List
        ListContent
        Show
        Update
    End Enum

End Namespace
