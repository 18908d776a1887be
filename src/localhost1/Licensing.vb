Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace localhost1

    ''' <summary>
    ''' Client of the licence web service (SOAP over HTTP). Its address is the
    ''' MisaNix.localhost1.Licensing setting in the program's config file.
    ''' </summary>
    <WebServiceBinding(Name:="LicensingSoap", Namespace:="http://tempuri.org/")> _
    Public Class Licensing
        Inherits SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            ' The address is read from appSettings once, here; an instance keeps it even if the
            ' setting changes later, and a missing setting leaves Url as Nothing.
            Me.Url = Global.System.Configuration.ConfigurationManager.AppSettings("MisaNix.localhost1.Licensing")
        End Sub

        <SoapDocumentMethod("http://tempuri.org/AddCustomer")> _
        Public Function AddCustomer(ByVal FName As String, ByVal LName As String, ByVal Email As String, ByVal Password As String, ByVal Phone As String) As Integer
            ' Invoke sends the array as body elements named by the parameters, in this order:
            ' FName, LName, Email, Password, Phone. Element 0 of its result is the returned value,
            ' and Register treats a reply of 0 as a refused sign-up.
            Return CType(Me.Invoke("AddCustomer", New Object() {FName, LName, Email, Password, Phone})(0), Integer)
        End Function

        <SoapDocumentMethod("http://tempuri.org/CheckOutGetKey")> _
        Public Function CheckOutGetKey(ByVal CustomerID As Integer) As String
            Return CType(Me.Invoke("CheckOutGetKey", New Object() {CustomerID})(0), String)
        End Function

        <SoapDocumentMethod("http://tempuri.org/CheckClientID")> _
        Public Function CheckClientID(ByVal ClientID As Integer) As Boolean
            Return CType(Me.Invoke("CheckClientID", New Object() {ClientID})(0), Boolean)
        End Function

        <SoapDocumentMethod("http://tempuri.org/ValidateCDKey")> _
        Public Function ValidateCDKey(ByVal CDKey As String) As String
            ' The key arrives as the five Splash boxes joined by hyphens, e.g.
            ' ABCD-EFGH-IJKL-MNOP-QRST; a reply of "0" makes Splash ask for the key again.
            Return CType(Me.Invoke("ValidateCDKey", New Object() {CDKey})(0), String)
        End Function

    End Class

End Namespace
