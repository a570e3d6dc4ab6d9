' Points the SOAP client at the endpoint from application settings and keeps credential use in
' step with it. A local file-system address gets the current Windows credentials, and moving to a
' non-local address drops them unless the caller set them. A flag shared by the constructor and
' both properties records that choice.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class ServiceNVRetaguarda
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    Public Sub New()
        MyBase.New
        Me.Url = Global.ObraTo.webLordaNorRetaguarda.My.MySettings.Default.ObraTo_webLordaNorRetaguarda_ServiceNVRetaguarda
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' Setting the property above also marks it explicit, so this resets the flag to mark
            ' the choice as automatic.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' Credentials are cleared only on a move from a local address to a non-local one with
            ' no explicit setting.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Records the caller's choice so later Url changes leave it alone.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
End Class
