Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.talbezo.timbradodcs
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WSTimbreSoap", [Namespace]:="http://www.ecodex.com.mx/webservices/")>  _
    Partial Public Class WSTimbre
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private GetDateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Syberia_Timbres_RegistrarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Syberia_Timbres_DescontarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private Syberia_Timbres_ConsultarOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TimbrarCFDIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TimbrarRetencionOperationCompleted As System.Threading.SendOrPostCallback
        '''<remarks/>
        Public Sub New()
            MyBase.New
            Me.Url = Global.jalviTo.My.MySettings.Default.jalviTo_com_talbezo_timbradodcs_WSTimbre_ws_generatemd
        End Sub
        
        '''<remarks/>
        Public Event GetDateCompleted As GetDateCompletedEventHandler
        
        '''<remarks/>
        Public Event Syberia_Timbres_RegistrarCompleted As Syberia_Timbres_RegistrarCompletedEventHandler
        
        '''<remarks/>
        Public Event Syberia_Timbres_DescontarCompleted As Syberia_Timbres_DescontarCompletedEventHandler
        
        '''<remarks/>
        Public Event Syberia_Timbres_ConsultarCompleted As Syberia_Timbres_ConsultarCompletedEventHandler
        
        '''<remarks/>
        Public Event TimbrarCFDICompleted As TimbrarCFDICompletedEventHandler
        
        '''<remarks/>
        Public Event TimbrarRetencionCompleted As TimbrarRetencionCompletedEventHandler
        
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub GetDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetDateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub Syberia_Timbres_RegistrarCompletedEventHandler(ByVal sender As Object, ByVal e As Syberia_Timbres_RegistrarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub Syberia_Timbres_DescontarCompletedEventHandler(ByVal sender As Object, ByVal e As Syberia_Timbres_DescontarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub Syberia_Timbres_ConsultarCompletedEventHandler(ByVal sender As Object, ByVal e As Syberia_Timbres_ConsultarCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub TimbrarCFDICompletedEventHandler(ByVal sender As Object, ByVal e As TimbrarCFDICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.9136")>  _
    Public Delegate Sub TimbrarRetencionCompletedEventHandler(ByVal sender As Object, ByVal e As TimbrarRetencionCompletedEventArgs)
    
End Namespace
