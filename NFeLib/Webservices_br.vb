Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Handler for the completed event of the nfeAutorizacaoLoteZip call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0")>  _
Public Delegate Sub nfeAutorizacaoLoteZipCompletedEventHandler(ByVal sender As Object, ByVal e As nfeAutorizacaoLoteZipCompletedEventArgs)

''' <summary>
''' Result of the completed nfeAutorizacaoLoteZip call (the authority's reply node).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.6.79.0"),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code")>
Public Class nfeAutorizacaoLoteZipCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the values returned by the call; only the first element is read, as the reply node.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend, so only code in this assembly can build it; the base class keeps the error, cancel
    ''' flag and user state.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As System.Xml.XmlNode
        Get
            ' Throws if the call failed or was cancelled, so reading Result never yields data from
            ' an unsuccessful call.
            Me.RaiseExceptionIfNecessary()
            ' A first element of Nothing comes back as Nothing.
            Return CType(Me.results(0), System.Xml.XmlNode)
        End Get
    End Property
End Class
