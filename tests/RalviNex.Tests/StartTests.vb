' The start job: the splash's trial check (IxrodorPOS.VerifyMe) on the program's own database.
Public Class StartTests

    <Fact>
    Sub FreshDatabaseStartsTheTrialAndStoresItsDate()
        FreshDataDirectory()
        ' VerifyMe is called directly on a splash instance that is never shown.
        Dim splash As New RalviNex.IxrodorPOS()
        splash.VerifyMe()
        Assert.True(RalviNex.PubVar.trialVersion)
        Assert.Equal("29 days remaining in trail version.", RalviNex.PubVar.trialPeriod)
        ' KeyUpdate holds the trial start as the Long from Date.ToBinary; on a fresh database it
        ' decodes to today.
        Dim stored As Date = Date.FromBinary(CLng(Sql("SELECT KeyUpdate FROM CompanyInfo WHERE CompanyID = 1")))
        Assert.Equal(Date.Today, stored.Date)
        Assert.Equal("Half Page", RalviNex.PubVar.GetInvoiceSize())
    End Sub

    <Fact>
    Sub TrialEndsAfterThirtyDays()
        FreshDataDirectory()
        Call New RalviNex.IxrodorPOS().VerifyMe()
        ' The stored start is moved 31 days back in the same binary form, and trialVersion is
        ' reset because PubVar still holds the first call's value.
        Sql("UPDATE CompanyInfo SET KeyUpdate = ? WHERE CompanyID = 1", Date.Now.AddDays(-31).ToBinary.ToString)
        RalviNex.PubVar.trialVersion = False
        Call New RalviNex.IxrodorPOS().VerifyMe()
        Assert.True(RalviNex.PubVar.trialExpired)
        Assert.False(RalviNex.PubVar.trialVersion)
    End Sub

    <Fact>
    Sub ClockSetBeforeTheTrialStartIsCaught()
        FreshDataDirectory()
        Call New RalviNex.IxrodorPOS().VerifyMe()
        ' A stored start three days ahead of now means the clock was set back, which VerifyMe
        ' reports in trialDateChanged.
        Sql("UPDATE CompanyInfo SET KeyUpdate = ? WHERE CompanyID = 1", Date.Now.AddDays(3).ToBinary.ToString)
        Call New RalviNex.IxrodorPOS().VerifyMe()
        Assert.True(RalviNex.PubVar.trialDateChanged)
    End Sub

End Class
