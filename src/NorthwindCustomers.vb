' Exposes a WCF service that lists every customer's ID and contact name as DTOs and writes back
' edited contact names. A batch of updates shares one entity context and is committed by one
' SaveChanges after all are applied.
Imports System.ServiceModel
Imports System.ServiceModel.Activation

<ServiceContract(Namespace:="sample.example/extjs/wcf")> _
<AspNetCompatibilityRequirements(RequirementsMode:=AspNetCompatibilityRequirementsMode.Allowed)> _
Public Class NorthwindCustomers
    <OperationContract()> _
    Public Sub UpdateCustomer(ByVal d As CustomerDTO())
        Using nw As New northwndEntities
            For Each c In d
                UpdateACustomer(nw, c)
            Next
            nw.SaveChanges()
        End Using
    End Sub

    Private Sub UpdateACustomer(ByVal nw As northwndEntities, ByVal cDTO As CustomerDTO)
        Dim c As Customer
        ' First throws when no customer has the ID, abandoning the whole batch unsaved.
        c = (From cust In nw.Customers
            Where cust.CustomerID = cDTO.CustomerId
            Select cust).First

        c.ContactName = cDTO.ContactName

    End Sub

    <OperationContract()> _
    Public Function GetCustomers() As List(Of CustomerDTO)
        Using nw As New northwndEntities
            Dim c = From cust In nw.Customers
                    Select New CustomerDTO With {.ContactName = cust.ContactName, .CustomerId = cust.CustomerID}
            ' ToList runs the query while the context is still open.
            Return c.ToList
        End Using
    End Function
End Class
