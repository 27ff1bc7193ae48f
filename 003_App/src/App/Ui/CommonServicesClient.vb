' Client proxy for the ICommonServices contract: each constructor passes its endpoint choice
' straight to ClientBase, and ServerTime forwards the call through the base class's channel and
' returns the service's SonucOfdateTime result unchanged.
Imports System.ServiceModel

Namespace App.Ui
<System.Diagnostics.DebuggerStepThrough()>
<System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
Public NotInheritable Class CommonServicesClient
    Inherits ClientBase(Of TalviNix.ValneLixMobilServis.ICommonServices)
    Implements TalviNix.ValneLixMobilServis.ICommonServices

    ''' <summary>
    ''' Takes the endpoint for this contract from the application configuration, so ClientBase fails
    ''' if the configuration does not single out one such endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Builds the channel from the given binding and address alone, without reading any endpoint
    ''' configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    Public Function ServerTime() As TalviNix.ValneLixMobilServis.SonucOfdateTime Implements TalviNix.ValneLixMobilServis.ICommonServices.ServerTime
        Return MyBase.Channel.ServerTime()
    End Function

End Class
End Namespace
