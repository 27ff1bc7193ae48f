' Stand-in for the mobile service and the web-site service, which can't be had here: Mono's ServiceHost
' with BasicHttpBinding on 127.0.0.1, serving the project's own contracts from an in-memory Store.
'   Servers.exe PORT [--firm user:password] [--concrete cityId:name] [--lab cityId:name] ...

''' <summary>The mobile service's clock (ValneLixMobilServis.ICommonServices).</summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class CommonService
    Implements Mobil.ICommonServices

    Public Function ServerTime() As Mobil.SonucOfdateTime Implements Mobil.ICommonServices.ServerTime
        Return New Mobil.SonucOfdateTime With {.Basarili = True, .Deger = Date.Now}
    End Function
End Class

''' <summary>The web-site service (WebSayfasi.ValneLix_servis): registers the sites it is sent.</summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single)>
Public Class WebSiteService
    Implements ValneLix_servis

    Private ReadOnly db As Store

    Public Sub New(store As Store)
        db = store
    End Sub

    ''' <summary>Keeps the site; Kod is its registration number. A building permit number (YibfNo) registers once.</summary>
    Public Function SantiyeKaydet(site As SantiyeBilgileri) As SantiyeSonuc Implements ValneLix_servis.SantiyeKaydet
        SyncLock db
            If db.WebSites.Any(Function(w) w.YibfNo = site.YibfNo) Then
                Return New SantiyeSonuc With {.Basarili = False, .Mesaj = "Site already registered: " & site.YibfNo}
            End If
            db.WebSites.Add(site)
            Return New SantiyeSonuc With {.Basarili = True, .Kod = db.WebSites.Count}
        End SyncLock
    End Function
End Class

''' <summary>Opens the stand-in services on http://127.0.0.1:port/ and closes them on Dispose.</summary>
Public Class StandInServers
    Implements IDisposable

    ''' <summary>Paths of the services under the base address.</summary>
    Public Const ServerService As String = "ServerService", ServerService1015 As String = "ServerService1015",
        CommonServices As String = "CommonServices", WebSite As String = "ValneLix_servis"
    Public ReadOnly Store As New Store
    Public ReadOnly BaseAddress As String
    Private ReadOnly hosts As New List(Of ServiceHost)

    Public Sub New(port As Integer)
        BaseAddress = "http://127.0.0.1:" & port & "/"
        Dim mobile As New MobileService(Store)
        Open(mobile, GetType(IServerService), ServerService1015)
        Open(New EarlierMobileService(mobile), GetType(Mobil.IServerService), ServerService)
        Open(New CommonService(), GetType(Mobil.ICommonServices), CommonServices)
        Open(New WebSiteService(Store), GetType(ValneLix_servis), WebSite)
    End Sub

    Public Function Address(path As String) As EndpointAddress
        Return New EndpointAddress(BaseAddress & path)
    End Function

    ''' <summary>basicHttp with room for photos.</summary>
    Public Shared Function Binding() As BasicHttpBinding
        Return New BasicHttpBinding With {.MaxReceivedMessageSize = Integer.MaxValue, .ReaderQuotas = Xml.XmlDictionaryReaderQuotas.Max}
    End Function

    Private Sub Open(service As Object, contract As Type, path As String)
        Dim host As New ServiceHost(service)
        host.AddServiceEndpoint(contract, Binding(), BaseAddress & path)
        host.Open()
        hosts.Add(host)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each host In hosts
            host.Close()
        Next
    End Sub
End Class

Module ServerMain
    ''' <summary>Starts the servers on the port given, seeds the store from the other arguments and runs until killed.</summary>
    Sub Main(args As String())
        Dim servers As New StandInServers(CInt(args(0)))
        For i = 1 To args.Length - 2 Step 2
            Dim v = args(i + 1).Split(New Char() {":"c}, 2)
            Select Case args(i)
                Case "--firm" : servers.Store.AddFirm(v(0), v(1))
                Case "--concrete" : servers.Store.AddConcreteFirm(v(1), CLng(v(0)))
                Case "--lab" : servers.Store.AddLaboratory(v(1), CLng(v(0)))
            End Select
        Next
        Console.WriteLine("Stand-in servers at " & servers.BaseAddress & ": " & String.Join(", ", StandInServers.ServerService,
            StandInServers.ServerService1015, StandInServers.CommonServices, StandInServers.WebSite))
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub
End Module
