Module SiUSBXp

    ' The USBXpress driver of the USB-to-UART bridge. A return value of 0 is success.
    Declare Function SI_GetNumDevices Lib "SiUSBXp.dll" (ByRef lpdwNumDevices As Integer) As Integer
    Declare Function SI_Open Lib "SiUSBXp.dll" (ByVal dwDevice As Integer, ByRef cyHandle As Integer) As Integer
    Declare Function SI_SetFlowControl Lib "SiUSBXp.dll" (ByVal cyHandle As Integer, ByVal bCTS_MaskCode As Byte, ByVal bRTS_MaskCode As Byte, ByVal bDTR_MaskCode As Byte, ByVal bDSR_MaskCode As Byte, ByVal bDCD_MaskCode As Byte, ByVal bFlowXonXoff As Integer) As Integer
    Declare Function SI_Write Lib "SiUSBXp.dll" (ByVal cyHandle As Integer, ByRef lpBuffer As Byte, ByVal dwBytesToWrite As Integer, ByRef lpdwBytesWritten As Integer, ByVal o As Integer) As Integer
    Declare Function SI_CheckRXQueue Lib "SiUSBXp.dll" (ByVal cyHandle As Integer, ByRef lpdwNumBytesInQueue As Integer, ByRef lpdwQueueStatus As Integer) As Integer
    Declare Function SI_Read Lib "SiUSBXp.dll" (ByVal cyHandle As Integer, ByRef lpBuffer As Byte, ByVal dwBytesToRead As Integer, ByRef lpdwBytesReturned As Integer, ByVal o As Integer) As Integer

End Module
