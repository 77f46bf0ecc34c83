' The activation job: registerproduct sends the typed key with its trial key to the licence service (the
' stand-in of stubs/Servers that ./test starts), which refuses it; the refusal is shown and nothing is stored.
Public Class ActivationTests

    Private Const IxrodorKey As String = "HKEY_CURRENT_USER\Software\Ixrodor"

    <Fact>
    Sub RefusedKeyIsShownAndNothingIsStored()
        FreshDataDirectory()
        Dim isrkr As Object = Microsoft.Win32.Registry.GetValue(IxrodorKey, "isrkr", Nothing)
        Dim code As Object = Microsoft.Win32.Registry.GetValue(IxrodorKey, "code", Nothing)

        Dim form As New RalviNex.registerproduct()
        form.Show()
        Assert.NotEqual("", form.Controls("txtTrialKey").Text)
        form.Controls("txtActivationKey").Text = "ABCD-1234-EFGH-5678"
        Dim shown As String = ClickAndCloseMessageBoxes(CType(form.Controls("btnActivate"), Button))
        form.Dispose()

        Assert.StartsWith("Activation failed! ", shown)
        Assert.Equal(isrkr, Microsoft.Win32.Registry.GetValue(IxrodorKey, "isrkr", Nothing))
        Assert.Equal(code, Microsoft.Win32.Registry.GetValue(IxrodorKey, "code", Nothing))
        Call New RalviNex.IxrodorPOS().VerifyMe()
        Assert.True(RalviNex.PubVar.trialVersion)
    End Sub

End Class
