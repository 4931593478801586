Imports Xunit

Public Class LicenciaTests

    <Fact>
    Public Sub LicenciaIxdato_RefusesAnUnlistedRfcWithAMessage()
        Dim result As Boolean = True
        Dim shown As Integer = CountClosed(Sub() result = ClassCFDiv33.ClassCFDiv33.LicenciaIxdato("GODE561231GR8"))

        Assert.False(result)
        Assert.Equal(1, shown)
    End Sub

    <Fact>
    Public Sub LicenciaIxdato_AcceptsAListedRfcSilently()
        Dim result As Boolean = False
        Dim shown As Integer = CountClosed(Sub() result = ClassCFDiv33.ClassCFDiv33.LicenciaIxdato("ZZZZ000001ZZ1"))

        Assert.True(result)
        Assert.Equal(0, shown)
    End Sub

End Class
