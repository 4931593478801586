Imports jalviTo
Imports Xunit

''' <summary>
''' The amount in words that the invoices, quotes and receipts print under their totals.
''' </summary>
Public Class NumaletTests

    <Fact>
    Public Sub InvoiceTotalIsPrintedInWords()
        ' As frmPlantillaRecibos fills lblCantidadLetras from the currency text of its total.
        Dim numalet As New Numalet
        numalet.MascaraSalidaDecimal = "00/100 M.N."
        numalet.SeparadorDecimalSalida = "PESOS "
        Dim total As String = Format(1234.56, "$#,##0.00")

        Assert.Equal("MIL DOSCIENTOS TREINTA Y CUATRO PESOS 56/100 M.N.", numalet.ToCustomCardinal(CDbl(total.Replace("$", "").Replace(",", ""))).ToUpper)
    End Sub

    <Theory>
    <InlineData(21000.0, "VEINTIÚN MIL PESOS 00/100 M.N.")>
    <InlineData(1000000.0, "UN MILLÓN PESOS 00/100 M.N.")>
    <InlineData(2100101.0, "DOS MILLONES CIEN MIL CIENTO UN PESOS 00/100 M.N.")>
    <InlineData(100.0, "CIEN PESOS 00/100 M.N.")>
    <InlineData(0.999, "UN PESOS 00/100 M.N.")>
    <InlineData(16.05, "DIECISÉIS PESOS 05/100 M.N.")>
    Public Sub WordsFollowSpanishNumberRulesAndRoundToCents(ByVal importe As Double, ByVal esperado As String)
        Assert.Equal(esperado, Numalet.ToCardinal(importe).ToUpper)
    End Sub

    <Fact>
    Public Sub CurrencyWordAndMaskComeFromTheCaller()
        ' frmFacturaMasiva writes " PESOS " and "00/100 MXN"; the addenda forms a bare " ".
        Dim numalet As New Numalet
        numalet.MascaraSalidaDecimal = "00/100 MXN"
        numalet.SeparadorDecimalSalida = " PESOS "
        Assert.Equal("MIL DOSCIENTOS TREINTA Y CUATRO PESOS 56/100 MXN", numalet.ToCustomCardinal(1234.56).ToUpper)
        numalet.SeparadorDecimalSalida = " "
        Assert.Equal("MIL DOSCIENTOS TREINTA Y CUATRO 56/100 MXN", numalet.ToCustomCardinal(1234.56).ToUpper)
    End Sub

End Class
