''' <summary>
''' Writes an amount in words, in Spanish, as the invoices print it: the whole part in words,
''' the currency word (SeparadorDecimalSalida) and the cents through MascaraSalidaDecimal, e.g.
''' 1234.56 gives "mil doscientos treinta y cuatro PESOS 56/100 M.N."; the callers upper-case it.
''' </summary>
Public Class Numalet

    ''' <summary>
    ''' The cents are written over the leading zeros of the mask ("00" of "00/100 M.N."), the
    ''' rest of the mask follows as it stands.
    ''' </summary>
    Public Property MascaraSalidaDecimal As String = "00/100 M.N."

    ''' <summary>
    ''' Written between the words and the cents, one space either side ("PESOS", " PESOS " and
    ''' "PESOS " give the same; " " leaves just a space).
    ''' </summary>
    Public Property SeparadorDecimalSalida As String = "PESOS"

    Private Shared ReadOnly Unidades() As String = {"cero", "uno", "dos", "tres", "cuatro", "cinco", "seis", "siete", "ocho", "nueve",
        "diez", "once", "doce", "trece", "catorce", "quince", "dieciséis", "diecisiete", "dieciocho", "diecinueve",
        "veinte", "veintiuno", "veintidós", "veintitrés", "veinticuatro", "veinticinco", "veintiséis", "veintisiete", "veintiocho", "veintinueve"}
    Private Shared ReadOnly Decenas() As String = {"", "", "", "treinta", "cuarenta", "cincuenta", "sesenta", "setenta", "ochenta", "noventa"}
    Private Shared ReadOnly Centenas() As String = {"", "ciento", "doscientos", "trescientos", "cuatrocientos", "quinientos", "seiscientos", "setecientos", "ochocientos", "novecientos"}

    ''' <summary>
    ''' The amount in words with the default currency word and mask.
    ''' </summary>
    Public Shared Function ToCardinal(ByVal Numero As Double) As String
        Return New Numalet().ToCustomCardinal(Numero)
    End Function

    ''' <summary>
    ''' The amount in words with this instance's currency word and mask, rounded to cents.
    ''' </summary>
    Public Function ToCustomCardinal(ByVal Numero As Double) As String
        Dim importe As Decimal = Math.Round(CDec(Math.Abs(Numero)), 2, MidpointRounding.AwayFromZero)
        Dim entero As Decimal = Decimal.Truncate(importe)
        Dim centavos As Integer = CInt((importe - entero) * 100)

        Dim mascara As String = If(MascaraSalidaDecimal, "")
        Dim ceros As Integer = mascara.Length - mascara.TrimStart("0"c).Length
        Dim textoCentavos As String = centavos.ToString(New String("0"c, Math.Max(ceros, 1))) & mascara.Substring(ceros)

        Dim palabras As String = Apocope(Cardinal(CLng(entero)))
        If Numero < 0 Then palabras = "menos " & palabras

        Dim separador As String = If(SeparadorDecimalSalida, "").Trim()
        If separador = "" Then Return palabras & " " & textoCentavos
        Return palabras & " " & separador & " " & textoCentavos
    End Function

    Private Shared Function Cardinal(ByVal n As Long) As String
        If n >= 1000000 Then
            Dim millones As Long = n \ 1000000
            Dim texto As String = If(millones = 1, "un millón", Apocope(Cardinal(millones)) & " millones")
            Return If(n Mod 1000000 = 0, texto, texto & " " & Cardinal(n Mod 1000000))
        End If
        If n >= 1000 Then
            Dim miles As Long = n \ 1000
            Dim texto As String = If(miles = 1, "mil", Apocope(Cardinal(miles)) & " mil")
            Return If(n Mod 1000 = 0, texto, texto & " " & Cardinal(n Mod 1000))
        End If
        If n >= 100 Then
            If n = 100 Then Return "cien"
            Return If(n Mod 100 = 0, Centenas(n \ 100), Centenas(n \ 100) & " " & Cardinal(n Mod 100))
        End If
        If n >= 30 Then
            Return If(n Mod 10 = 0, Decenas(n \ 10), Decenas(n \ 10) & " y " & Unidades(n Mod 10))
        End If
        Return Unidades(n)
    End Function

    ''' <summary>
    ''' "uno" before a noun (mil, millones, pesos) is "un": veintiún mil, treinta y un pesos.
    ''' </summary>
    Private Shared Function Apocope(ByVal texto As String) As String
        If texto.EndsWith("veintiuno") Then Return texto.Substring(0, texto.Length - 9) & "veintiún"
        If texto.EndsWith("uno") Then Return texto.Substring(0, texto.Length - 3) & "un"
        Return texto
    End Function

End Class
