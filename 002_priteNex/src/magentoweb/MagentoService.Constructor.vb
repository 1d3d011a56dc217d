' Builds a SOAP client whose endpoint comes from application settings and keeps default
' credentials in step with that endpoint. The constructor and both setters share a flag that
' records whether the caller chose the credentials. A later Url change from a local-file endpoint
' to any other endpoint turns default credentials off only if the caller never set them.
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace magentoweb

    Partial Public Class MagentoService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New()
            Me.Url = Global.priteNex.My.MySettings.Default.priteNex_magentoweb_MagentoService
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The assignment above goes through the shadowing setter, which sets the flag to
                ' true, so it is reset here to mark the choice as automatic.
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
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to the base property directly, so the flag stays false.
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

End Namespace
