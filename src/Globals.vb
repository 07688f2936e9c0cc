Imports System.Net.Sockets

''' <summary>
''' The program's shared state: the other part of Module1. Sensors are numbered 1 to 20
''' (CB_SenNum), holding registers 0 to 104 and input registers 0 to 31.
''' </summary>
Partial Module Module1

    ' Display units (psiunits as CB_Product_UnitType names them)
    Public units As Integer
    Public displayunits As String
    Public psiunits() As String = {"PSI", "BAR", "kPA", "Custom", "mBAR", "InHg", "InH2O", "mmHg", "kgcm2", "MPA", "ftH2O", "cmHg", "FSW", "InWc", "LBF", "KN", "LBS", "KG", "Newton", "Tons", "Mtons"}

    ' Communication settings (CB_BaudRate, CB_Parity, CB_Stopbit, CB_Commport indexes)
    Public BDRate As Integer = 1
    Public parity As Integer
    Public stopbit As Integer
    Public commport As Integer
    ' 0 the USB HID bridge, 1 to 8 the serial port, 3 also the network client
    Public USB As Integer = 1
    Public SerielH As Boolean
    Public SerData As Byte
    Public myDeviceDetected As Boolean
    Public UsbM As New USB_code
    Public myclient(20) As TcpClient
    Public ProductCurrentIndex As Integer

    ' Modbus frames: the request (mods), the received ring (CommData) and the reply (modre)
    Public mods(255) As Byte
    Public modre(255) As Byte
    Public CommData(255) As Byte
    Public SendByte(0 To 5) As Byte
    Public CommPoint As Integer
    Public CommNoRec As Integer
    Public TxRXNum As Integer
    Public commgood, commbad, commloop, commgbad As Integer
    Public USBbad As Integer
    Public usbThrow As Integer

    ' Polling
    Public delay As Integer
    Public delayLoop As Integer = 600
    Public delayT2R As Integer = 200
    Public time1, time2, timemain As Integer
    Public mainstarted As Integer
    Public sentype As Integer
    Public sennum As Integer = 1
    Public sennumInput As Integer = 1
    Public numofsensors As Integer = 1
    Public sennumid(20) As Integer
    Public sendecription() As String = Enumerable.Repeat("", 21).ToArray()
    Public SenGood(20) As Integer
    Public RecAllOnBad(20) As Integer
    Public mnuversion(20) As Integer
    Public sensorinfo(4) As Integer
    Public InputRegHeader(8) As Integer
    Public InputRegValues(20, 31) As Integer
    Public HoldRegValues(20, 104) As Integer
    Public Holdinfo(104, 11) As Integer
    Public C_Datetime As String
    Public TestMode As String = ""
    Public triptest, triptest2 As Integer
    Public AutoTest As Integer

    ' Saving the holding registers (SendAll) and reading them back
    Public savedone As Integer
    Public savetime As Integer
    Public recAsend As Integer

    ' Power cycling through the relay
    Public PowerON As Integer = 10000
    Public PowerOFF As Integer = 20000
    Public OnOff As Integer
    Public ONdelay, OFFdelay As Integer
    Public onofftime As Integer
    Public StartTime As Integer
    Public sencount As Integer = -1

    ' Probe runner
    Public prunner(5000) As Integer
    Public prunnercount As Integer
    Public pseconds As Integer

    ' Logging and charts
    Public log_line_count As Integer
    Public log_color() As Color = {Color.Blue, Color.Red, Color.Green, Color.Orange, Color.Purple, Color.Brown, Color.Magenta, Color.Teal, Color.Olive, Color.Navy, Color.Maroon, Color.DarkCyan, Color.Gold, Color.Gray, Color.Lime, Color.Crimson, Color.SteelBlue, Color.Chocolate, Color.DarkViolet, Color.Black, Color.DeepPink}

End Module
