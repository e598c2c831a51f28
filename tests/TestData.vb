''' <summary>Records of the NetSuite stand-in's data file (stubs/NetSuite/data.xml) that the tests use.</summary>
Public Module TestData
    Public Const BarcodeUser As String = "Alice Nguyen"
    Public Const OtherEmployee As String = "Henry Irwin"
    Public Const Location As String = "Perth"
    Public Const LocationID As String = "3"
    Public Const SubDepartment As String = "Residential : North"
    Public Const WrongLoginMessage As String = "You have entered an invalid email address or password. Please try again."
End Module
