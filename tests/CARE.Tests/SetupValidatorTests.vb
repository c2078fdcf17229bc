Imports CAREData

''' <summary>
''' Rules that the setup screens' validators enforce before a record is saved; no database is needed.
''' </summary>
Public Class SetupValidatorTests

    <Fact>
    Public Sub AgencyValidatorRejectsAZipCodeThatIsNotFiveOrNineDigits()
        ' AgencyRepository hands its AgencyValidator every Agency it creates or updates (AgencyForm).
        Dim rejected As New Agency With {.Name = "Agency", .ZipCode = "9581"}
        Dim rejecting As New AgencyValidator(Nothing)
        Assert.False(rejecting.Validate(rejected))
        ' The failing rule names the field and the message that the screen shows beside it.
        Dim failed = rejecting.Validations.Where(Function(v) Not v.IsValid).ToList()
        Assert.Equal({"ZipCode"}, failed.Select(Function(v) v.Field))
        Assert.Equal("You must enter a 5 or 9 digit zipcode.", failed.Single().Message)

        Dim accepted As New Agency With {.Name = "Agency", .ZipCode = "95814"}
        Assert.True(New AgencyValidator(Nothing).Validate(accepted))
    End Sub

End Class
