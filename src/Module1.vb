Module Module1

    ' The frame that Manual_Scroll builds and sends: 128 to 185 the settings, 186 and 187 the
    ' checksum, 188 the end byte; 198 to 204 are the program's own copies and are never sent.
    Public write(204) As Byte
    Public readBuffer() As Byte
    Public servoSettings(57) As Byte
    Public sbuf(3) As String
    Public bytesInQueue, queueStatus, bytesRead As Integer
    Public gHandle, gNumDevices As Integer
    Public nextAddress, settingsDone, a4, autoMove, isConnected, c, shortReads, f, SA, RC, RCC, EPAC, EPAP, EPAW, currentCount As Integer
    Public currentSample, currentSum As Double
    Public sp As String = Application.StartupPath

End Module
