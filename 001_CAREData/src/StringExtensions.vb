' Copies public property values from one object onto another by reflection.
Imports System.Web.ModelBinding
Imports System.Web
Imports System.Runtime.CompilerServices
Imports System.Reflection

Module StringExtensions

    <Extension()>
    Public Sub CopyPropertiesTo(src As Object, dest As Object)
        ' A Nothing destination is ignored and nothing is copied.
        If dest IsNot Nothing Then


            Dim t1 As Type = src.[GetType]()
            Dim t2 As Type = dest.[GetType]()

            For Each pi As PropertyInfo In t1.GetProperties(BindingFlags.Instance Or BindingFlags.[Public] Or BindingFlags.GetProperty)
                Dim pi2 As PropertyInfo = t2.GetProperty(pi.Name, BindingFlags.Instance Or BindingFlags.[Public] Or BindingFlags.SetField)
                ' A property is copied only when the destination has a writable property with the
                ' same name and exactly the same type; others are skipped without error.
                If pi2 IsNot Nothing AndAlso pi2.CanWrite AndAlso pi2.PropertyType Is pi.PropertyType Then
                    pi2.SetValue(dest, pi.GetValue(src, Nothing), Nothing, Nothing, Nothing, Nothing)
                End If
            Next
        End If
    End Sub

End Module
