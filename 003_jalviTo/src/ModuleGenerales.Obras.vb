''' <summary>
''' Shared values of the works (obras) screens: the supplier data of a works expense line, which
''' frmObraProveedor hands back to frmObrasRegistroGastos; the works an invoice or purchase is
''' made for; and the total returned of a material, which frmOelleNixlucion hands back.
''' </summary>
Partial Module ModuleGenerales
    Public ObraidProveedor, ObraidFormaPago, ObraidTipoDocumento, ObraNumeroDocumento, ObraFechaDocumento, ObraidBanco, ObraidCuentaBanco As String
    Public ld_idObraDesdeObra As String = ""
    Public vObraDevuelto As String = ""
End Module
