' SOAP client proxy that reads its endpoint URL from application settings and decides whether to
' send default credentials. The constructor and both shadowing properties share one flag recording
' whether credentials were chosen explicitly, so leaving a local file-system service for a remote
' one turns default credentials off only when nobody set them.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class DataAccess
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    Public Sub New()
        MyBase.New
        Me.Url = My.MySettings.Default.FWSet_FWAPI_DataAccess
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            ' Assigning through the shadowing property sets the flag to true, so the next line
            ' must reset it afterwards.
            Me.UseDefaultCredentials = true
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
            ' For example, a local current URL, an unset flag and a remote new value turn
            ' credentials off. Going through MyBase leaves the flag unchanged.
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
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
End Class
