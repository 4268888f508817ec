''' <summary>
''' Holds application-wide shared state as public module fields: the OLE DB connection-string parts
''' for a Jet database file in the application's base directory, plus flags, selected record IDs and
''' configuration values that any code in the program can read or set.
''' </summary>
Module Variables
    Public DbProvider As String = "Provider=Microsoft.Jet.OLEDB.4.0;"
    ''' <summary>
    ''' Built once when the module initializes by calling App_Path, so the database file is looked
    ''' for next to the running application.
    ''' </summary>
    Public DbSource As String = "Data Source=" & App_Path() & "\NovDb.mdb; " & "Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
    Public nonNumberEntered As Boolean = False
    Public ShgiatZmanIndicator As Byte
    Public NechesIdChoose As Long
    Public NechesPeulaIndikator As Byte
    Public NechesNimchak As Byte
    Public DayarimPeulaIndicator As Byte
    Public DayarIdChoose As Long
    Public TakbulimPeulaIndicator As Byte
    Public HotzaotPeulaIndicator As Byte
    ''' <summary>
    ''' Returns the AppDomain base directory by assigning to the function name, which VB uses as the
    ''' return value.
    ''' </summary>
    Public Function App_Path() As String
        App_Path = System.AppDomain.CurrentDomain.BaseDirectory
    End Function

    Public NihulModoulType As String
    Public NihulPasValid As String
    Public NihulHdSn As String
    Public NihulReshet As String
    Public NihulRegStartDate As Date
    Public NihulRegEndDate As Date
    Public NihulNechesMax As Integer
    Public SochenFullName As String
    Public SochenPel As String
    Public SochenEmail As String
    Public SochenWebSite As String
    Public Matzav As Byte
    Public YamimLeft As Integer
    Public SyumDemo As String
    Public SyumRent As String
    Public SyumYamim As String
    Public GalsaNor As String
    Public VideoNativ As String
    Public IdkunNewAvailable As String
    Public KnisaRishona As Byte
    Public HardDiskChadash As Boolean
    Public ReviewIndicator As Byte
    Public LogoImage As String
    Public AmiNihul As String
End Module
