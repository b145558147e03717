' Declares, in the global br.gov.fazenda.sefazvirtual.www namespace rather than the project root,
' its own completion delegate type for the asynchronous nfeAutorizacaoLote call.
Imports NFeLib
Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Global.br.gov.fazenda.sefazvirtual.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.7.3190.0")>  _
    Public Delegate Sub nfeAutorizacaoLoteCompletedEventHandler(ByVal sender As Object, ByVal e As nfeAutorizacaoLoteCompletedEventArgs)
    
End Namespace
