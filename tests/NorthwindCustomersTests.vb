Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Web.Script.Serialization
Imports Xunit

' Calls the running site (start.sh) the way an AJAX client of the service does.
Public Class NorthwindCustomersTests
    Implements IDisposable

    ''' <summary>
    ''' One client serves every test, and each request blocks on .Result.
    ''' </summary>
    Private Shared ReadOnly Client As New HttpClient()
    Private Shared ReadOnly Json As New JavaScriptSerializer()
    ''' <summary>
    ''' These are the contact names of the three seeded ids. Tests compare the whole dictionary, so
    ''' GetCustomers must return exactly these ids with these names.
    ''' </summary>
    Private Shared ReadOnly Seed As New Dictionary(Of String, String) From {
        {"ALFKI", "Maria Anders"}, {"ANATR", "Ana Trujillo"}, {"ANTON", "Antonio Moreno"}}

    ''' <summary>
    ''' Returns the response without checking its status, so callers can assert on failures.
    ''' </summary>
    Private Shared Function Post(operation As String, body As Object) As HttpResponseMessage
        Dim content As New StringContent(Json.Serialize(body), Encoding.UTF8, "application/json")
        Return Client.PostAsync("http://127.0.0.1:8080/NorthwindCustomers.svc/" & operation, content).Result
    End Function

    Private Shared Function ContactNames() As Dictionary(Of String, String)
        ' New Object serializes to {}, an empty argument object.
        Dim response = Post("GetCustomers", New Object)
        response.EnsureSuccessStatusCode()
        ' The service wraps its result in a "d" envelope, for example
        ' {"d":[{"CustomerId":"ALFKI","ContactName":"Maria Anders"}]}. ToDictionary throws if an
        ' id appears twice.
        Dim answer = Json.Deserialize(Of Dictionary(Of String, List(Of Dictionary(Of String, String))))(response.Content.ReadAsStringAsync().Result)
        Return answer("d").ToDictionary(Function(c) c("CustomerId"), Function(c) c("ContactName"))
    End Function

    Private Shared Function Update(names As Dictionary(Of String, String)) As HttpStatusCode
        ' The batch goes under the key d as a list of {CustomerId, ContactName} objects.
        Return Post("UpdateCustomer", New With {.d = names.Select(Function(n) New With {.CustomerId = n.Key, .ContactName = n.Value})}).StatusCode
    End Function

    ''' <summary>
    ''' xUnit disposes each test's instance after the test, so the seed names are written back and
    ''' test order doesn't matter.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Update(Seed)
    End Sub

    <Fact>
    Public Sub GetCustomersListsTheSeededIdsWithTheirContactNames()
        Assert.Equal(Seed, ContactNames())
    End Sub

    <Fact>
    Public Sub UpdateCustomerSavesEveryNameOfTheBatch()
        Dim changed As New Dictionary(Of String, String) From {{"ALFKI", "Maria Anders-Schmidt"}, {"ANATR", "Ana Trujillo Ruiz"}}
        Assert.Equal(HttpStatusCode.OK, Update(changed))
        Dim names = ContactNames()
        Assert.Equal("Maria Anders-Schmidt", names("ALFKI"))
        Assert.Equal("Ana Trujillo Ruiz", names("ANATR"))
    End Sub

    <Fact>
    Public Sub UpdateCustomerWithAnUnknownIdFailsAndSavesNothing()
        ' One known id and one unknown id: the 500 plus ANTON keeping its seed name show that the
        ' batch is saved all or nothing.
        Dim batch As New Dictionary(Of String, String) From {{"ANTON", "Antonio Moreno Jr."}, {"NOONE", "Nobody"}}
        Assert.Equal(HttpStatusCode.InternalServerError, Update(batch))
        Assert.Equal(Seed, ContactNames())
    End Sub
End Class
