' Starts DataLibrary: prints the schema, then publishes RemoteService as its remoting host does.
Imports System.Runtime.Remoting
Imports System.Runtime.Remoting.Channels

Public Module Program
	Sub Main()
		Console.WriteLine(New DataLibrary.DataClass().SchemaDef1.SerializedSchemaXML)
		Publish(8080)
		Console.WriteLine("http://localhost:8080/RemoteService.soap")
		Console.ReadLine()
	End Sub

	Public Sub Publish(ByVal port As Integer)
		ChannelServices.RegisterChannel(New Http.HttpChannel(port), False)
		RemotingConfiguration.RegisterWellKnownServiceType(GetType(DataLibrary.RemoteService), "RemoteService.soap", WellKnownObjectMode.SingleCall)
	End Sub
End Module
