Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.talbezo.timbradodcs
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WSCancelacionSoap", [Namespace]:="http://www.ecodex.com.mx/webservices/")>  _
    Partial Public Class WSCancelacion
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private Cancelacion_PendientesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarCFDIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Cancelacion_AceptarRechazarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DescargarAcuseCancelacionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CancelarRetencionOperationCompleted As System.Threading.SendOrPostCallback
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.jalviTo.My.MySettings.Default.jalviTo_com_talbezo_timbradodcs_WSCancelacion_ws_effectcancelation
        End Sub
        
        '''<remarks/>
        Public Event Cancelacion_PendientesCompleted As Cancelacion_PendientesCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelarCFDICompleted As CancelarCFDICompletedEventHandler
        
        '''<remarks/>
        Public Event Cancelacion_AceptarRechazarCompleted As Cancelacion_AceptarRechazarCompletedEventHandler
        
        '''<remarks/>
        Public Event DescargarAcuseCancelacionCompleted As DescargarAcuseCancelacionCompletedEventHandler
        
        '''<remarks/>
        Public Event CancelarRetencionCompleted As CancelarRetencionCompletedEventHandler
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub Cancelacion_PendientesCompletedEventHandler(ByVal sender As Object, ByVal e As Cancelacion_PendientesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub CancelarCFDICompletedEventHandler(ByVal sender As Object, ByVal e As CancelarCFDICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub Cancelacion_AceptarRechazarCompletedEventHandler(ByVal sender As Object, ByVal e As Cancelacion_AceptarRechazarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub DescargarAcuseCancelacionCompletedEventHandler(ByVal sender As Object, ByVal e As DescargarAcuseCancelacionCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub CancelarRetencionCompletedEventHandler(ByVal sender As Object, ByVal e As CancelarRetencionCompletedEventArgs)
End Namespace
