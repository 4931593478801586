''' <summary>
''' Shared module-level state and small helpers: string fields start empty and hold certificate and
''' seal data for other code to fill. The functions split backslash-separated paths, run an external
''' program to completion, and filter a string down to an allowed set of characters.
''' </summary>
Friend Module ModAuxiliar

    Public Const wB64 As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789+/"
    Public Serial As String = ""
    Public notBefore As String = ""
    Public notAfter As String = ""
    Public Certificado As String = ""
    Public VigenciaDesde As String = ""
    Public VigenciaHasta As String = ""
    Public Serie As String = ""
    Public RutaAplicacion As String = AppDomain.CurrentDomain.BaseDirectory

    Public RFCValido As Boolean = True

    Public Sello As String = ""

    Public Function NombreArchivo(ByVal ruta As String) As String
        Dim v_ret As String = ""
        ' A path without a backslash yields an empty string, not the input; "C:\a\b.txt" gives
        ' "b.txt".
        If ruta.IndexOf("\") > -1 Then
            Dim f_buscar As String = ruta.Substring(0, ruta.LastIndexOf("\") + 1)
            v_ret = ruta.Substring(ruta.LastIndexOf("\") + 1)
        End If
        Return v_ret
    End Function

    Public Function DirectorioArchivo(ByVal ruta As String) As String
        Dim v_ret As String = ""
        If ruta.IndexOf("\") > -1 Then
            ' Keeps the trailing backslash: "C:\a\b.txt" gives "C:\a\".
            v_ret = ruta.Substring(0, ruta.LastIndexOf("\") + 1)
        End If
        Return v_ret
    End Function

    Public Sub EjecutarPrograma(ByVal ruta As String)
        Dim miprs As Process
        Dim codigosal As Integer = -1

        miprs = Process.Start(ruta)
        Dim l As Integer = miprs.Id
        ' Blocks the caller until the started process ends.
        miprs.WaitForExit()
        If miprs.HasExited Then
            codigosal = miprs.ExitCode
        End If
        miprs.Dispose()
    End Sub

    Public Function LimpiarCadena(ByRef text As String, ByRef ValidChars As String) As String
        Dim J As Integer
        Dim ResultStr As String = ""
        ' Mid is 1-based and keeps characters in order; text "a-1b" with ValidChars "ab" gives
        ' "ab", and empty text gives an empty result.
        For J = 1 To Len(text)
            If InStr(ValidChars, Mid(text, J, 1)) <> 0 Then ResultStr = ResultStr & Mid(text, J, 1)
        Next
        Return ResultStr
    End Function

End Module
