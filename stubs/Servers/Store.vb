' Stand-in for the data of the mobile service and the web-site service, which can't be had here: what the
' clients send is kept in memory. Firms, concrete firms and laboratories are seeded by whoever starts the
' server (its command line, or a test).

''' <summary>A firm's login to the mobile service.</summary>
Public Class Firm
    Public Id As Long
    Public UserName As String
    Public Password As String
End Class

''' <summary>One stored entity and the firm it belongs to.</summary>
Public Class Record
    Public FirmId As Long
    Public Entity As BaseEntity
End Class

''' <summary>The in-memory store behind the stand-in services. Lock it while reading or changing it.</summary>
Public Class Store
    Private lastId As Long
    Public ReadOnly Firms As New List(Of Firm)
    Public ReadOnly Records As New List(Of Record)
    Public ReadOnly ConcreteFirms As New List(Of Mobil.BetonFirma)
    Public ReadOnly Laboratories As New List(Of Mobil.Laboratuvar)
    Public ReadOnly WebSites As New List(Of SantiyeBilgileri)

    Public Function NewId() As Long
        lastId += 1
        Return lastId
    End Function

    Public Function AddFirm(userName As String, password As String) As Long
        SyncLock Me
            Firms.Add(New Firm With {.Id = NewId(), .UserName = userName, .Password = password})
            Return lastId
        End SyncLock
    End Function

    Public Sub AddConcreteFirm(name As String, cityId As Long)
        SyncLock Me
            ConcreteFirms.Add(New Mobil.BetonFirma With {.Id = NewId(), .Name = name, .CityId = cityId})
        End SyncLock
    End Sub

    Public Sub AddLaboratory(name As String, cityId As Long)
        SyncLock Me
            Laboratories.Add(New Mobil.Laboratuvar With {.Id = NewId(), .Name = name, .CityId = cityId})
        End SyncLock
    End Sub

    ''' <summary>The firm with this user name and password, or Nothing.</summary>
    Public Function FindFirm(userName As String, password As String) As Firm
        Return Firms.FirstOrDefault(Function(f) f.UserName = userName AndAlso f.Password = password)
    End Function

    ''' <summary>The firm's record of this type and id, or Nothing.</summary>
    Public Function Find(firmId As Long, type As Type, id As Long) As Record
        Return Records.FirstOrDefault(Function(r) r.FirmId = firmId AndAlso r.Entity.GetType() Is type AndAlso r.Entity.Id = id)
    End Function

    Public Function All(Of T As BaseEntity)(firmId As Long) As IEnumerable(Of T)
        Return Records.Where(Function(r) r.FirmId = firmId).Select(Function(r) r.Entity).OfType(Of T)().ToList()
    End Function
End Class
