Imports DorreRia.com.netsuite.webservices

Module globals
    ''' <summary>
    ''' These fields are shared by the whole program and created once.
    ''' </summary>
    Public n_Service As New NetSuiteService
    Public role As New RecordRef
    Public MyAccount As String
    Public myEmail As String
    ''' <summary>
    ''' frmRegister overwrites this with the C: volume serial whenever it saves a registration.
    ''' </summary>
    Public MyPassword As String
    Public Status As Status
    Public reasoncode As String
    Public intAppMinutes As Integer
    Public FrequencyNumber As Integer
    Public FireEvents As Boolean = False
    Public CheckForDuplicates As Boolean = False
End Module
