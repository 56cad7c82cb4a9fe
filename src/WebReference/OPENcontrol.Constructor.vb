Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WebReference

    Partial Public Class OPENcontrol
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        Public Sub New()
            MyBase.New
            ' The address comes from application settings and goes through the shadowed Url setter
            ' below.
            Me.Url = Global.GalteVik.My.MySettings.Default.d_prod_WebReference_OPENcontrol
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' This must come after the line above, because that setter marks the flag true;
                ' resetting it lets a later move to a non-local Url turn default credentials off
                ' automatically.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local address the credentials choice counts as already made, so later
                ' Url changes leave it alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub

        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are cleared only when going from a local file-system address to a
                ' non-local one while nobody has set UseDefaultCredentials.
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
                ' Any assignment, true or false, stops the Url setter from changing credentials
                ' afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property

    End Class

End Namespace
