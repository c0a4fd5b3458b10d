''' <summary>
''' Exposes C1.Data.RemoteDataService unchanged, adding no members, so all behavior comes from that
''' base class.
''' </summary>
Public Class RemoteService : Inherits C1.Data.RemoteDataService
	
End Class
