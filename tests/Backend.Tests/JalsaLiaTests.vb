Imports JalsaLia

Public Class JalsaLiaTests

    ' Fiscal year 2024 starting in April runs from April 2024 to March 2025; starting in January
    ' it is the calendar year. Dates outside the generated year give AccYear 0.
    <Theory>
    <InlineData(2024, 4, "2024-04-01", 2024, 1)>
    <InlineData(2024, 4, "2024-12-31", 2024, 9)>
    <InlineData(2024, 4, "2025-01-15", 2024, 10)>
    <InlineData(2024, 4, "2025-03-31", 2024, 12)>
    <InlineData(2024, 4, "2024-03-31", 0, 0)>
    <InlineData(2024, 4, "2025-04-01", 0, 0)>
    <InlineData(2024, 1, "2024-06-30", 2024, 6)>
    <InlineData(2024, 1, "2023-12-31", 0, 0)>
    <InlineData(2024, 1, "2025-01-01", 0, 0)>
    Public Sub BusinessPeriodFollowsTheGeneratedFiscalYear(ByVal AccYear As Short, ByVal StartMonth As Short, ByVal BusinessDate As String,
                                                           ByVal ExpYear As Short, ByVal ExpPeriod As Short)
        ' The POS generates the year before it sets the business date; the back office may do
        ' it the other way round. Both orders give the same period.
        Dim GenFirst As New CSSystemInfo
        GenFirst.GenerateAccPeriod(AccYear, StartMonth)
        GenFirst.BusinessDate = Date.Parse(BusinessDate)
        Dim DateFirst As New CSSystemInfo
        DateFirst.BusinessDate = Date.Parse(BusinessDate)
        DateFirst.GenerateAccPeriod(AccYear, StartMonth)

        For Each Info As CSSystemInfo In {GenFirst, DateFirst}
            Assert.Equal(ExpYear, Info.BusinessPeriod.AccYear)
            Assert.Equal(ExpPeriod, Info.BusinessPeriod.AccPeriod)
        Next
        ' JalsaLia.SystemInfo reads the session whose business date was set last.
        Assert.Equal(ExpYear, JalsaLia.SystemInfo.BusinessPeriod.AccYear)
    End Sub

    <Theory>
    <InlineData("")>
    <InlineData("ADMIN")>
    <InlineData("pässwörd 123")>
    Public Sub StoredPasswordDecodesToTheTypedText(ByVal Password As String)
        Dim Crypto As New CSSimpleCrypto
        Dim Stored As Byte() = Crypto.Encrypt(Password)
        Assert.NotEmpty(Stored)
        Assert.NotEqual(System.Text.Encoding.UTF8.GetBytes(Password), Stored)
        Assert.Equal(Password, Crypto.Decrypt(Stored))
    End Sub
End Class
