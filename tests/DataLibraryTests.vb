Imports Xunit

''' <summary>
''' Checks that DataClass loads SchemaDef1 from its resources and registers itself in the given
''' container, then publishes RemoteService over HTTP and reaches it through a remoting proxy.
''' </summary>
Public Class DataLibraryTests
	<Fact>
	Public Sub DataClassLoadsSchemaDef1FromItsResources()
		Dim container As New System.ComponentModel.Container()
		Dim data As New DataLibrary.DataClass(container)
		Assert.Equal("<schema><element name=""Customers""/></schema>", data.SchemaDef1.SerializedSchemaXML)
		Assert.Equal(1, data.SchemaDef1.DummyImage.Width)
		Assert.Same(data, container.Components(0))
		' A Nothing container is expected to throw NullReferenceException.
		Assert.Throws(Of NullReferenceException)(Function() New DataLibrary.DataClass(Nothing))
	End Sub

	<Fact>
	Public Sub RemoteServiceAnswersThroughItsHost()
		' Port 8081 keeps this channel apart from the 8080 one that Main publishes on.
		Example.Program.Publish(8081)
		Dim service = Activator.GetObject(GetType(DataLibrary.RemoteService), "http://localhost:8081/RemoteService.soap")
		Assert.True(System.Runtime.Remoting.RemotingServices.IsTransparentProxy(service))
		Assert.Equal("DataLibrary.RemoteService", service.ToString())
	End Sub
End Class
