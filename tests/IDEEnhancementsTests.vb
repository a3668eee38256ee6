''' <summary>
''' Checks that Partner is an Employee and a Person: its names and city read back through Person,
''' Birthday starts at Date.MinValue, and setting Birthday through Person changes the Partner.
''' </summary>
Public Class IDEEnhancementsTests
    <Fact>
    Sub PartnerIsAnEmployeeAndAPersonWithItsFields()
        Dim partner As New IDEEnhancements.Partner With {.FirstName = "Ada", .LastName = "Lovelace", .City = "London"}
        Assert.IsAssignableFrom(Of IDEEnhancements.Employee)(partner)
        Dim person As IDEEnhancements.Person = partner
        Assert.Equal({"Ada", "Lovelace", "London"}, {person.FirstName, person.LastName, person.City})
        Assert.Equal(Date.MinValue, person.Birthday)
        person.Birthday = #12/10/1815#
        Assert.Equal(#12/10/1815#, partner.Birthday)
    End Sub
End Class
