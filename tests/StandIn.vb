''' <summary>
''' Starts the built stand-in service under Mono for the tests and stops it after them: on net48
''' at the address of src/app.config, on net10.0 at another port, since dotnet test runs both at once.
''' </summary>
Public Class StandIn
    Implements IDisposable

    Public ReadOnly Address As String
    Private ReadOnly service As Process

    Public Sub New()
#If NETFRAMEWORK Then
        Address = New GPApiClientLibrary_v3SoapClient().Endpoint.Address.Uri.AbsoluteUri
#Else
        Address = "http://localhost:8732/GPApiClientLibrary_v3Soap"
#End If
        Dim output = New DirectoryInfo(AppContext.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar))
        Dim exe = Path.Combine(output.Parent.Parent.Parent.Parent.FullName, "stubs", "StandInService", "bin", output.Parent.Name, "net48", "StandInService.exe")
        service = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & Address) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim line = service.StandardOutput.ReadLine()
        If line Is Nothing OrElse Not line.Contains("listening") Then Throw New InvalidOperationException("the stand-in did not start: " & line)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        service.Kill()
        service.WaitForExit()
    End Sub
End Class

<CollectionDefinition("stand-in")>
Public Class StandInCollection
    Implements ICollectionFixture(Of StandIn)
End Class

''' <summary>The stand-in's seeded account, and a reader of the DataSet XML that it answers.</summary>
Public Module Seed
    Public Const Key As String = "KEY-1", User As String = "api", Password As String = "secret"

    ''' <summary>The rows of the first table in a DataSet's XML.</summary>
    Public Function Rows(xml As String) As DataRow()
        Dim data As New DataSet()
        data.ReadXml(New StringReader(xml))
        Return If(data.Tables.Count = 0, {}, data.Tables(0).Select())
    End Function

    ''' <summary>The values of one column of the rows in a DataSet's XML.</summary>
    Public Function Column(xml As String, name As String) As String()
        Return Rows(xml).Select(Function(row) row(name).ToString()).ToArray()
    End Function
End Module
