Partial Public NotInheritable Class ClassCFDiv33

    ''' <summary>
    ''' The seventh activation list of LicenciaIxdato. Its list did not ship, so it lists no RFC
    ''' and always returns False.
    ''' </summary>
    Private Shared Function fnRFCActivado7(rfc As String) As Boolean
        Return False
    End Function
End Class
