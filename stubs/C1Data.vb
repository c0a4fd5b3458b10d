' Stand-in for C1.Data, which no registry serves: only the members DataLibrary uses.
Namespace Global.C1.Data
	Public Class C1SchemaDef
		Inherits System.ComponentModel.Component
		Implements System.ComponentModel.ISupportInitialize

		Public Property DummyImage As System.Drawing.Bitmap
		Public Property SerializedSchemaXML As String

		Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
		End Sub

		Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
		End Sub

		Public Function GetSchemaFromResources(ByVal resources As System.Resources.ResourceManager, ByVal name As String, ByVal owner As Object) As String
			Return resources.GetString(name)
		End Function
	End Class

	' Plain stand-in for the remote data framework: nothing calls its members.
	Public Class RemoteDataService
		Inherits System.MarshalByRefObject
	End Class
End Namespace
