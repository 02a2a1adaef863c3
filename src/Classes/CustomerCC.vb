Namespace Classes

    Public Class CustomerCC

        Public Class Address
            Public Property AddressLine1 As String
            Public Property AddrName As String
            Public Property City As String
            Public Property CountryID As String
            Public Property PostalCode As String
            Public Property StateID As String
            ''' <summary>
            ''' The card tests expect AddCustomerCC to store no card when this key is 0.
            ''' </summary>
            Public Property Addrkey As Integer
        End Class

    End Class

End Namespace
