' Stand-in for the maker's licence service, which checks a registration password for a product.
' It can't be had here, so it always refuses.
Namespace WakoLicence7
    Public Module LicenceService
        Public Function Check_Password(strProductID1 As String, strProductID2 As String, intPassHoushiki As Integer, strPassword As String) As Boolean
            Return False
        End Function
    End Module
End Namespace
