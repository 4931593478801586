' Sends SOAP 1.1 document/literal requests over HTTP to an endpoint read from application
' settings, covering eleven remote operations in the ixdato XML namespace. Each blocking method
' packs its arguments into an Object array in signature order, passes it to the inherited Invoke
' and casts the first returned value. Each asynchronous overload creates a completion callback
' once, hands the same array to InvokeAsync and later raises a typed Completed event from that
' callback. The shadowed Url and UseDefaultCredentials properties share a private flag that
' decides whether pointing the proxy away from a localhost endpoint switches default credentials
' off.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.talbezo.timbradodcs
    
    ''' <summary>
    ''' Proxy for the FacturacionRALNEZOSoap binding. Each operation is exposed as a blocking method and
    ''' as an event-based asynchronous pair. One instance can run several asynchronous calls only
    ''' when each has its own state object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="FacturacionRALNEZOSoap", [Namespace]:="ixdato")>  _
    Public Class FacturacionRALNEZO
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these eleven callback fields starts as Nothing and is filled on the first
        ''' asynchronous call of its operation. Later calls reuse the same delegate instead of
        ''' allocating a new one per request.
        ''' </summary>
        Private TimbrarCFDIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TimbrarRetencionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarRetencionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarCFDIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Cancelacion_PendientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Cancelacion_AceptarRechazarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DescargarAcuseCancelacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Syberia_Timbres_RegistrarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Syberia_Timbres_ConsultarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Syberia_Timbres_DescontarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetDateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once the caller has chosen credentials, or when the configured endpoint is not
        ''' local. While it is False, the Url setter may clear default credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Order matters here: Url is assigned first, so the local check sees the configured
        ''' address before any credentials are decided.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowed Url setter while the flag is still False. The endpoint
            ' therefore comes from the setting and can be overridden later by assigning Url. A
            ' malformed setting makes New Uri throw in the local check when the proxy is
            ' constructed.
            Me.Url = Global.jalviTo.My.MySettings.Default.jalviTo_com_talbezo_timbradodcs_FacturacionRALNEZO
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment uses the shadowed setter, which sets the flag to True as a side
                ' effect. The next line must reset it, or a later switch to a remote Url would
                ' keep default credentials on.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the flag is set to True up front, so the Url setter
                ' never changes credentials for this instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base property so that moving from a local address to another one can undo
        ''' the default credentials that the constructor turned on, unless the caller chose
        ''' credentials explicitly.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through the
                    ' shadowed setter would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored only after the check, because the check must read the
                ' old MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, True or False, counts as an explicit choice, and
        ''' the Url setter will not change it afterwards.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised only by its operation's private completion method, and only for
        ''' calls started through the Async overloads; blocking calls never raise it.
        ''' </summary>
        Public Event TimbrarCFDICompleted As TimbrarCFDICompletedEventHandler
        
        Public Event TimbrarRetencionCompleted As TimbrarRetencionCompletedEventHandler
        
        Public Event CancelarRetencionCompleted As CancelarRetencionCompletedEventHandler
        
        Public Event CancelarCFDICompleted As CancelarCFDICompletedEventHandler
        
        Public Event Cancelacion_PendientesCompleted As Cancelacion_PendientesCompletedEventHandler
        
        Public Event Cancelacion_AceptarRechazarCompleted As Cancelacion_AceptarRechazarCompletedEventHandler
        
        Public Event DescargarAcuseCancelacionCompleted As DescargarAcuseCancelacionCompletedEventHandler
        
        Public Event Syberia_Timbres_RegistrarCompleted As Syberia_Timbres_RegistrarCompletedEventHandler
        
        Public Event Syberia_Timbres_ConsultarCompleted As Syberia_Timbres_ConsultarCompletedEventHandler
        
        Public Event Syberia_Timbres_DescontarCompleted As Syberia_Timbres_DescontarCompletedEventHandler
        
        Public Event GetDateCompleted As GetDateCompletedEventHandler
        
        ''' <summary>
        ''' With document/literal wrapped style, each parameter name becomes an XML element name in
        ''' the ixdato namespace. Renaming a parameter, including contraseña, keyBas64 or allias,
        ''' changes the request the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/TimbrarCFDI", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimbrarCFDI(ByVal xml As String, ByVal rfc As String, ByVal contraseña As String, ByVal usuario As String, ByVal tipo As Integer, ByVal demo As Integer) As String()
            ' Invoke serializes the array by position against this method's parameters, so the
            ' array order must follow the signature. It blocks until the response arrives, and a
            ' SOAP fault from the server surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("TimbrarCFDI", New Object() {xml, rfc, contraseña, usuario, tipo, demo})
            ' The wrapped response carries one return value, which sits in slot 0 and is cast to a
            ' string array.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as the state, so a handler receives Nothing in UserState and cannot tell
        ''' apart several calls started this way.
        ''' </summary>
        Public Overloads Sub TimbrarCFDIAsync(ByVal xml As String, ByVal rfc As String, ByVal contraseña As String, ByVal usuario As String, ByVal tipo As Integer, ByVal demo As Integer)
            Me.TimbrarCFDIAsync(xml, rfc, contraseña, usuario, tipo, demo, Nothing)
        End Sub
        
        Public Overloads Sub TimbrarCFDIAsync(ByVal xml As String, ByVal rfc As String, ByVal contraseña As String, ByVal usuario As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal userState As Object)
            ' The lazy check runs on every call but assigns only once per instance.
            If (Me.TimbrarCFDIOperationCompleted Is Nothing) Then
                Me.TimbrarCFDIOperationCompleted = AddressOf Me.OnTimbrarCFDIOperationCompleted
            End If
            ' Returns as soon as the request is queued. The inherited machinery later posts the
            ' callback with an InvokeCompletedEventArgs, normally on the synchronization context
            ' that was current when the call started.
            Me.InvokeAsync("TimbrarCFDI", New Object() {xml, rfc, contraseña, usuario, tipo, demo}, Me.TimbrarCFDIOperationCompleted, userState)
        End Sub
        
        Private Sub OnTimbrarCFDIOperationCompleted(ByVal arg As Object)
            ' TimbrarCFDICompletedEvent is the backing field that Visual Basic creates for the
            ' event. It is Nothing when no handler is attached, and then the result is discarded.
            If (Not (Me.TimbrarCFDICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged, so a
                ' handler must inspect Error and Cancelled before using the result.
                RaiseEvent TimbrarCFDICompleted(Me, New TimbrarCFDICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same six arguments as TimbrarCFDI. The two requests differ only in the
        ''' SOAPAction header and the wrapper element name, both derived from the operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/TimbrarRetencion", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimbrarRetencion(ByVal xml As String, ByVal rfc As String, ByVal contraseña As String, ByVal usuario As String, ByVal tipo As Integer, ByVal demo As Integer) As String()
            ' The argument order is the same as in TimbrarCFDI; the server tells the two apart by
            ' operation name alone.
            Dim results() As Object = Me.Invoke("TimbrarRetencion", New Object() {xml, rfc, contraseña, usuario, tipo, demo})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub TimbrarRetencionAsync(ByVal xml As String, ByVal rfc As String, ByVal contraseña As String, ByVal usuario As String, ByVal tipo As Integer, ByVal demo As Integer)
            Me.TimbrarRetencionAsync(xml, rfc, contraseña, usuario, tipo, demo, Nothing)
        End Sub
        
        Public Overloads Sub TimbrarRetencionAsync(ByVal xml As String, ByVal rfc As String, ByVal contraseña As String, ByVal usuario As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal userState As Object)
            If (Me.TimbrarRetencionOperationCompleted Is Nothing) Then
                Me.TimbrarRetencionOperationCompleted = AddressOf Me.OnTimbrarRetencionOperationCompleted
            End If
            ' Shares the callback pattern of TimbrarCFDIAsync, with its own cached delegate and
            ' its own event.
            Me.InvokeAsync("TimbrarRetencion", New Object() {xml, rfc, contraseña, usuario, tipo, demo}, Me.TimbrarRetencionOperationCompleted, userState)
        End Sub
        
        Private Sub OnTimbrarRetencionOperationCompleted(ByVal arg As Object)
            If (Not (Me.TimbrarRetencionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TimbrarRetencionCompleted(Me, New TimbrarRetencionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ten arguments mix service login values, the tipo and demo integers, party
        ''' identifiers, the uuid and PEM-encoded certificate and key text, all sent as plain XML
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/CancelarRetencion", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelarRetencion(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal rfcEmisor As String, ByVal rfcReceptor As String, ByVal uuid As String, ByVal cerPem As String, ByVal keyPem As String, ByVal rfcPac As String) As String()
            ' Positions in this array must match the ten-parameter signature; swapping two strings
            ' would still serialize without error but put the values under the wrong element
            ' names.
            Dim results() As Object = Me.Invoke("CancelarRetencion", New Object() {wsUsuario, wsContraseña, tipo, demo, rfcEmisor, rfcReceptor, uuid, cerPem, keyPem, rfcPac})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub CancelarRetencionAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal rfcEmisor As String, ByVal rfcReceptor As String, ByVal uuid As String, ByVal cerPem As String, ByVal keyPem As String, ByVal rfcPac As String)
            Me.CancelarRetencionAsync(wsUsuario, wsContraseña, tipo, demo, rfcEmisor, rfcReceptor, uuid, cerPem, keyPem, rfcPac, Nothing)
        End Sub
        
        Public Overloads Sub CancelarRetencionAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal rfcEmisor As String, ByVal rfcReceptor As String, ByVal uuid As String, ByVal cerPem As String, ByVal keyPem As String, ByVal rfcPac As String, ByVal userState As Object)
            If (Me.CancelarRetencionOperationCompleted Is Nothing) Then
                Me.CancelarRetencionOperationCompleted = AddressOf Me.OnCancelarRetencionOperationCompleted
            End If
            Me.InvokeAsync("CancelarRetencion", New Object() {wsUsuario, wsContraseña, tipo, demo, rfcEmisor, rfcReceptor, uuid, cerPem, keyPem, rfcPac}, Me.CancelarRetencionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelarRetencionOperationCompleted(ByVal arg As Object)
            ' As with the other operations, the result is discarded when no handler is attached.
            If (Not (Me.CancelarRetencionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelarRetencionCompleted(Me, New CancelarRetencionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the widest operation, with fifteen parameters. It is the only one that sends a
        ''' Double total, and it sends the certificate and key both as PEM text and as separate
        ''' base64 strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/CancelarCFDI", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CancelarCFDI(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal rfcEmisor As String, ByVal rfcReceptor As String, ByVal uuid As String, ByVal total As Double, ByVal cerPem As String, ByVal keyPem As String, ByVal cerBase64 As String, ByVal keyBas64 As String, ByVal keyPass As String, ByVal rfcPac As String, ByVal xml As String) As String()
            ' total is boxed into the array and serialized as an XML double, so its text form
            ' follows the serializer's invariant-culture formatting, not the machine's locale.
            Dim results() As Object = Me.Invoke("CancelarCFDI", New Object() {wsUsuario, wsContraseña, tipo, demo, rfcEmisor, rfcReceptor, uuid, total, cerPem, keyPem, cerBase64, keyBas64, keyPass, rfcPac, xml})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub CancelarCFDIAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal rfcEmisor As String, ByVal rfcReceptor As String, ByVal uuid As String, ByVal total As Double, ByVal cerPem As String, ByVal keyPem As String, ByVal cerBase64 As String, ByVal keyBas64 As String, ByVal keyPass As String, ByVal rfcPac As String, ByVal xml As String)
            Me.CancelarCFDIAsync(wsUsuario, wsContraseña, tipo, demo, rfcEmisor, rfcReceptor, uuid, total, cerPem, keyPem, cerBase64, keyBas64, keyPass, rfcPac, xml, Nothing)
        End Sub
        
        Public Overloads Sub CancelarCFDIAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal demo As Integer, ByVal rfcEmisor As String, ByVal rfcReceptor As String, ByVal uuid As String, ByVal total As Double, ByVal cerPem As String, ByVal keyPem As String, ByVal cerBase64 As String, ByVal keyBas64 As String, ByVal keyPass As String, ByVal rfcPac As String, ByVal xml As String, ByVal userState As Object)
            If (Me.CancelarCFDIOperationCompleted Is Nothing) Then
                Me.CancelarCFDIOperationCompleted = AddressOf Me.OnCancelarCFDIOperationCompleted
            End If
            ' The fifteen values appear in the same order as in the blocking CancelarCFDI, which
            ' keeps both paths producing the same request body.
            Me.InvokeAsync("CancelarCFDI", New Object() {wsUsuario, wsContraseña, tipo, demo, rfcEmisor, rfcReceptor, uuid, total, cerPem, keyPem, cerBase64, keyBas64, keyPass, rfcPac, xml}, Me.CancelarCFDIOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelarCFDIOperationCompleted(ByVal arg As Object)
            If (Not (Me.CancelarCFDICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CancelarCFDICompleted(Me, New CancelarCFDICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only login values, tipo and an rfc; there is no demo flag, unlike the stamping and
        ''' cancelling operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/Cancelacion_Pendientes", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cancelacion_Pendientes(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal rfc As String) As String()
            Dim results() As Object = Me.Invoke("Cancelacion_Pendientes", New Object() {wsUsuario, wsContraseña, tipo, rfc})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub Cancelacion_PendientesAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal rfc As String)
            Me.Cancelacion_PendientesAsync(wsUsuario, wsContraseña, tipo, rfc, Nothing)
        End Sub
        
        Public Overloads Sub Cancelacion_PendientesAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal rfc As String, ByVal userState As Object)
            If (Me.Cancelacion_PendientesOperationCompleted Is Nothing) Then
                Me.Cancelacion_PendientesOperationCompleted = AddressOf Me.OnCancelacion_PendientesOperationCompleted
            End If
            ' Same asynchronous pattern, carrying four arguments.
            Me.InvokeAsync("Cancelacion_Pendientes", New Object() {wsUsuario, wsContraseña, tipo, rfc}, Me.Cancelacion_PendientesOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelacion_PendientesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Cancelacion_PendientesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cancelacion_PendientesCompleted(Me, New Cancelacion_PendientesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' accion travels as free text; this proxy does not restrict which values it may hold.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/Cancelacion_AceptarRechazar", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Cancelacion_AceptarRechazar(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal uuid As String, ByVal rfc As String, ByVal cer As String, ByVal key As String, ByVal accion As String) As String()
            ' Eight values in signature order, with cer and key passed as strings.
            Dim results() As Object = Me.Invoke("Cancelacion_AceptarRechazar", New Object() {wsUsuario, wsContraseña, tipo, uuid, rfc, cer, key, accion})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub Cancelacion_AceptarRechazarAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal uuid As String, ByVal rfc As String, ByVal cer As String, ByVal key As String, ByVal accion As String)
            Me.Cancelacion_AceptarRechazarAsync(wsUsuario, wsContraseña, tipo, uuid, rfc, cer, key, accion, Nothing)
        End Sub
        
        Public Overloads Sub Cancelacion_AceptarRechazarAsync(ByVal wsUsuario As String, ByVal wsContraseña As String, ByVal tipo As Integer, ByVal uuid As String, ByVal rfc As String, ByVal cer As String, ByVal key As String, ByVal accion As String, ByVal userState As Object)
            If (Me.Cancelacion_AceptarRechazarOperationCompleted Is Nothing) Then
                Me.Cancelacion_AceptarRechazarOperationCompleted = AddressOf Me.OnCancelacion_AceptarRechazarOperationCompleted
            End If
            Me.InvokeAsync("Cancelacion_AceptarRechazar", New Object() {wsUsuario, wsContraseña, tipo, uuid, rfc, cer, key, accion}, Me.Cancelacion_AceptarRechazarOperationCompleted, userState)
        End Sub
        
        Private Sub OnCancelacion_AceptarRechazarOperationCompleted(ByVal arg As Object)
            If (Not (Me.Cancelacion_AceptarRechazarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Cancelacion_AceptarRechazarCompleted(Me, New Cancelacion_AceptarRechazarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The request body carries only uuid and emisor, with no wsUsuario or wsContraseña element
        ''' as the other cancellation calls have.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/DescargarAcuseCancelacion", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DescargarAcuseCancelacion(ByVal uuid As String, ByVal emisor As String) As String()
            ' Two-element array; the response is again a string array taken from slot 0.
            Dim results() As Object = Me.Invoke("DescargarAcuseCancelacion", New Object() {uuid, emisor})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub DescargarAcuseCancelacionAsync(ByVal uuid As String, ByVal emisor As String)
            Me.DescargarAcuseCancelacionAsync(uuid, emisor, Nothing)
        End Sub
        
        Public Overloads Sub DescargarAcuseCancelacionAsync(ByVal uuid As String, ByVal emisor As String, ByVal userState As Object)
            If (Me.DescargarAcuseCancelacionOperationCompleted Is Nothing) Then
                Me.DescargarAcuseCancelacionOperationCompleted = AddressOf Me.OnDescargarAcuseCancelacionOperationCompleted
            End If
            ' Same asynchronous pattern, carrying the two identifiers.
            Me.InvokeAsync("DescargarAcuseCancelacion", New Object() {uuid, emisor}, Me.DescargarAcuseCancelacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnDescargarAcuseCancelacionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DescargarAcuseCancelacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DescargarAcuseCancelacionCompleted(Me, New DescargarAcuseCancelacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the string-array operations this one returns a single Integer. timbresDisponibles
        ''' and fechaUltimaCompra are declared as String and are sent as text, not as numbers or
        ''' dates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/Syberia_Timbres_Registrar", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Syberia_Timbres_Registrar(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal rfc As String, ByVal allias As String, ByVal lugarExp As String, ByVal cp As String, ByVal timbresDisponibles As String, ByVal fechaUltimaCompra As String) As Integer
            ' Nine values in signature order; allias keeps its spelling because it becomes the
            ' element name.
            Dim results() As Object = Me.Invoke("Syberia_Timbres_Registrar", New Object() {usuario, contraseña, tipo, rfc, allias, lugarExp, cp, timbresDisponibles, fechaUltimaCompra})
            ' The boxed value in slot 0 is converted with CType to Integer.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Syberia_Timbres_RegistrarAsync(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal rfc As String, ByVal allias As String, ByVal lugarExp As String, ByVal cp As String, ByVal timbresDisponibles As String, ByVal fechaUltimaCompra As String)
            Me.Syberia_Timbres_RegistrarAsync(usuario, contraseña, tipo, rfc, allias, lugarExp, cp, timbresDisponibles, fechaUltimaCompra, Nothing)
        End Sub
        
        Public Overloads Sub Syberia_Timbres_RegistrarAsync(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal rfc As String, ByVal allias As String, ByVal lugarExp As String, ByVal cp As String, ByVal timbresDisponibles As String, ByVal fechaUltimaCompra As String, ByVal userState As Object)
            If (Me.Syberia_Timbres_RegistrarOperationCompleted Is Nothing) Then
                Me.Syberia_Timbres_RegistrarOperationCompleted = AddressOf Me.OnSyberia_Timbres_RegistrarOperationCompleted
            End If
            ' The same nine values are sent asynchronously, and the Integer result reaches the
            ' handler through the event arguments.
            Me.InvokeAsync("Syberia_Timbres_Registrar", New Object() {usuario, contraseña, tipo, rfc, allias, lugarExp, cp, timbresDisponibles, fechaUltimaCompra}, Me.Syberia_Timbres_RegistrarOperationCompleted, userState)
        End Sub
        
        Private Sub OnSyberia_Timbres_RegistrarOperationCompleted(ByVal arg As Object)
            If (Not (Me.Syberia_Timbres_RegistrarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Syberia_Timbres_RegistrarCompleted(Me, New Syberia_Timbres_RegistrarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by idSyberiaTimbres, an Integer, together with the same usuario, contraseña and
        ''' tipo login fields as Registrar.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/Syberia_Timbres_Consultar", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Syberia_Timbres_Consultar(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal idSyberiaTimbres As Integer) As Integer
            ' Four values; the result is read from slot 0 as an Integer, as in Registrar.
            Dim results() As Object = Me.Invoke("Syberia_Timbres_Consultar", New Object() {usuario, contraseña, tipo, idSyberiaTimbres})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Syberia_Timbres_ConsultarAsync(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal idSyberiaTimbres As Integer)
            Me.Syberia_Timbres_ConsultarAsync(usuario, contraseña, tipo, idSyberiaTimbres, Nothing)
        End Sub
        
        Public Overloads Sub Syberia_Timbres_ConsultarAsync(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal idSyberiaTimbres As Integer, ByVal userState As Object)
            If (Me.Syberia_Timbres_ConsultarOperationCompleted Is Nothing) Then
                Me.Syberia_Timbres_ConsultarOperationCompleted = AddressOf Me.OnSyberia_Timbres_ConsultarOperationCompleted
            End If
            ' Same asynchronous pattern as the other Integer-returning operations.
            Me.InvokeAsync("Syberia_Timbres_Consultar", New Object() {usuario, contraseña, tipo, idSyberiaTimbres}, Me.Syberia_Timbres_ConsultarOperationCompleted, userState)
        End Sub
        
        Private Sub OnSyberia_Timbres_ConsultarOperationCompleted(ByVal arg As Object)
            If (Not (Me.Syberia_Timbres_ConsultarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Syberia_Timbres_ConsultarCompleted(Me, New Syberia_Timbres_ConsultarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' timbresDescuento is the only extra argument compared with Consultar; this proxy does not
        ''' check its sign or range before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/Syberia_Timbres_Descontar", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Syberia_Timbres_Descontar(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal idSyberiaTimbres As Integer, ByVal timbresDescuento As Integer) As Integer
            ' Five values in signature order, with an Integer result from slot 0.
            Dim results() As Object = Me.Invoke("Syberia_Timbres_Descontar", New Object() {usuario, contraseña, tipo, idSyberiaTimbres, timbresDescuento})
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub Syberia_Timbres_DescontarAsync(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal idSyberiaTimbres As Integer, ByVal timbresDescuento As Integer)
            Me.Syberia_Timbres_DescontarAsync(usuario, contraseña, tipo, idSyberiaTimbres, timbresDescuento, Nothing)
        End Sub
        
        Public Overloads Sub Syberia_Timbres_DescontarAsync(ByVal usuario As String, ByVal contraseña As String, ByVal tipo As Integer, ByVal idSyberiaTimbres As Integer, ByVal timbresDescuento As Integer, ByVal userState As Object)
            If (Me.Syberia_Timbres_DescontarOperationCompleted Is Nothing) Then
                Me.Syberia_Timbres_DescontarOperationCompleted = AddressOf Me.OnSyberia_Timbres_DescontarOperationCompleted
            End If
            ' Same asynchronous pattern, carrying five arguments.
            Me.InvokeAsync("Syberia_Timbres_Descontar", New Object() {usuario, contraseña, tipo, idSyberiaTimbres, timbresDescuento}, Me.Syberia_Timbres_DescontarOperationCompleted, userState)
        End Sub
        
        Private Sub OnSyberia_Timbres_DescontarOperationCompleted(ByVal arg As Object)
            If (Not (Me.Syberia_Timbres_DescontarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Syberia_Timbres_DescontarCompleted(Me, New Syberia_Timbres_DescontarCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation whose response is a single String rather than an array or an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("ixdato/GetDate", RequestNamespace:="ixdato", ResponseNamespace:="ixdato", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDate(ByVal codigoPostal As String) As String
            ' The one-element array carries only codigoPostal, with no login values.
            Dim results() As Object = Me.Invoke("GetDate", New Object() {codigoPostal})
            ' Slot 0 is cast to String, not String(), matching this operation's single return
            ' value.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetDateAsync(ByVal codigoPostal As String)
            Me.GetDateAsync(codigoPostal, Nothing)
        End Sub
        
        Public Overloads Sub GetDateAsync(ByVal codigoPostal As String, ByVal userState As Object)
            If (Me.GetDateOperationCompleted Is Nothing) Then
                Me.GetDateOperationCompleted = AddressOf Me.OnGetDateOperationCompleted
            End If
            ' Same asynchronous pattern as the other operations, with one argument.
            Me.InvokeAsync("GetDate", New Object() {codigoPostal}, Me.GetDateOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetDateOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetDateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetDateCompleted(Me, New GetDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. The pending call started with the same userState object
        ''' completes through its private completion method with Cancelled set. Calls started with
        ''' Nothing as the state can only be matched by passing Nothing.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides the local case used by the constructor and the Url setter; it does not read or
        ''' change any field.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing address counts as not local and is never parsed.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Throws UriFormatException for a relative or malformed address, and the exception
            ' reaches whoever set Url or constructed the proxy.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
