''' <summary>The support request's text, and the helper rules the forms rest on.</summary>
<TestFixture>
Public Class HelperTests

    <Test>
    Public Sub SupportRequestTextStartsWithTheInstallationNumber()
        Dim number As String = New LicenseManager().GetLicenseKey(My.MySettings.Default.License, LicenseManager.LicenseOptions.Ht)
        Dim text As String = New EmailRequestEventArgs("The totals look wrong", True, False).Text
        Assert.That(text, Does.EndWith("The totals look wrong"))
        Assert.That(text.Substring(0, text.Length - "The totals look wrong".Length), Does.Contain(number))
    End Sub

    <Test, SetCulture("en-GB")>
    Public Sub NumberConversionGivesZeroForWhatHoldsNoNumber()
        Assert.That(AppConstants.jzy("12.5"), [Is].EqualTo("12.5"))
        Assert.That(AppConstants.jzy(7), [Is].EqualTo("7"))
        For Each value As Object In New Object() {Nothing, DBNull.Value, "", "abc", 1 / 0.0, 0 / 0.0}
            Assert.That(AppConstants.jzy(value), [Is].EqualTo("0"), "value: " & Convert.ToString(value))
        Next
    End Sub

    <Test, SetCulture("en-GB")>
    Public Sub RoundingTakesHalvesAwayFromZero()
        Assert.That(AppConstants.kae("2.675", 2), [Is].EqualTo("2.68"))
        Assert.That(AppConstants.kae(-2.5, 0), [Is].EqualTo("-3"))
        Assert.That(AppConstants.kae(100 / 3.0, 2), [Is].EqualTo("33.33"))
        Assert.That(AppConstants.kae("n/a", 2), [Is].EqualTo("0"))
    End Sub

    <Test>
    Public Sub ItemComparerOrdersByTextIgnoringCaseWithNothingFirst()
        Dim items As New ArrayList(New Object() {"banana", "Cherry", "Apple", Nothing, "apricot"})
        items.Sort(New ItemComparer())
        Assert.That(items.ToArray(), [Is].EqualTo(New Object() {Nothing, "Apple", "apricot", "banana", "Cherry"}))
    End Sub

End Class
