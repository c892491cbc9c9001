' Calls a remote SOAP web method named CheckVersion on a fixed endpoint, passing a version string
' and returning the reply as an untyped Object. The class can call it synchronously, or
' asynchronously by calling BeginCheckVersion and later passing the returned IAsyncResult to
' EndCheckVersion.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CheckVersion

    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Web.Services.WebServiceBindingAttribute(Name:="Service1Soap", [Namespace]:="http://www.musicservice.example/")> _
    Public Class Service1
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            ' Url can be reassigned after construction to target another server, because each call
            ' reads it at call time.
            Me.Url = "http://www.musicservice.example/Service1.asmx"
        End Sub

        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://www.musicservice.example/CheckVersion", RequestNamespace:="http://www.musicservice.example/", ResponseNamespace:="http://www.musicservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)> _
        Public Function CheckVersion(ByVal Version As String) As Object
            ' Invoke returns the response parts as an array, and element 0 holds the method's
            ' return value.
            Dim results() As Object = Me.Invoke("CheckVersion", New Object() {Version})
            Return results(0)
        End Function

        Public Function BeginCheckVersion(ByVal Version As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("CheckVersion", New Object() {Version}, callback, asyncState)
        End Function

        ''' <summary>
        ''' EndInvoke waits until the reply arrives, and it throws any fault that the server
        ''' returned.
        ''' </summary>
        Public Function EndCheckVersion(ByVal asyncResult As System.IAsyncResult) As Object
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return results(0)
        End Function
    End Class
End Namespace
