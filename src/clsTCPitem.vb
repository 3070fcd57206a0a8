''' <summary>
''' One TCP item: a TCP register address of the gateway mapped onto a register of a device on
''' one of its RS485 ports. Addresses are stored zero-based.
''' </summary>
Public Class clsTCPitem
    Public nome As String = ""
    Public tcp_reg_addr As Integer
    ' RS485 port index: 0 port 1, 1 port 2
    Public rs485 As Integer
    ' Modbus address of the device on the port
    Public rs485_addr As Integer = 1
    Public rs485_reg_addr As Integer
    ' 0 coils, 1 discrete inputs, 2 holding registers, 3 input registers
    Public rs485_req_type As Integer = 2
    Public rs485_data_type As Integer
    ' Device of the library (0 custom) and its resource
    Public rs485_device_id As Integer
    Public rs485_resource_id As Integer
End Class

''' <summary>
''' A TCP item with its value read on the test page; tcpStat True means the read failed.
''' </summary>
Public Class clsTCPstatusItem
    Inherits clsTCPitem
    Public tcpVal As String = ""
    Public tcpStat As Boolean
End Class

''' <summary>
''' A resource of a device of the library: its register, one-based as the manual gives it, and
''' its data type.
''' </summary>
Public Class clsModuloDratefen
    Public rs485_device_id_name As String
    Public rs485_resource_id_name As String
    Public rs485_reg_addr As Integer
    Public rs485_data_type As Integer
End Class
