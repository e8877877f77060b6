' Carries a customer's ID and contact name between the service and its callers, with no
' validation.
Imports Microsoft.VisualBasic

Public Class CustomerDTO
    Private _ContactName As String
    Public Property ContactName() As String
        Get
            Return _ContactName
        End Get
        Set(ByVal value As String)
            _ContactName = value
        End Set
    End Property

    ''' <summary>
    ''' Matched against Customer.CustomerID to find the entity to update.
    ''' </summary>
    Private _CustomerId As String
    Public Property CustomerId() As String
        Get
            Return _CustomerId
        End Get
        Set(ByVal value As String)
            _CustomerId = value
        End Set
    End Property
End Class
