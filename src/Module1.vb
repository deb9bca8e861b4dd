Module Module1

    ''' <summary>
    ''' Basic settings, saved as record 1 of Slip.bin. The strings are fixed-length so that
    ''' Len(Data) is the same for every writer and reader.
    ''' </summary>
    Structure SlipData
        <VBFixedString(32)> Public Header As String         'TWE receiver's port name
        <VBFixedString(64)> Public sTo As String
        <VBFixedString(64)> Public sFrom As String
        <VBFixedString(32)> Public sPSW As String
        Public TWE As Boolean                               'True: TWE radios, False: XBee
        <VBFixedString(260)> Public PathMeas As String      'folder of TWE.txt
        <VBFixedString(260)> Public PathLog As String
        Public Length As Integer                            'slip size [KB]
        Public Interval As Integer                          'tmrClock interval [ms]
        Public Lines As Integer
        Public R As Integer
        <VBFixedString(64)> Public sSMTP As String          'mail server
        Public Port As Integer                              'mail server's port
    End Structure

    ''' <summary>
    ''' Receiver settings, saved as record 1 of TDSrs232.bin.
    ''' </summary>
    Structure RS232Data
        <VBFixedArray(9, 1)> Public ADC_Offset(,) As Integer   'device 0-9, channel 0-1; (i, 0) is the BAT limit [mV]
        <VBFixedString(32)> Public sComZ As String           'XBee receiver's port name
        Public iSamplingSYNC As Integer                     'recording interval [min]
        Public iPacket As Integer
        Public iDevice As Integer
        Public Fah As Boolean
    End Structure

    Public Data As SlipData
    Public rs232 As RS232Data

    Public Const DeviceFile As String = "Slip21-Device.txt"
    Public iDevice As Integer                               'end devices in Slip21-Device.txt
    Public EndSNL(9) As String                              'their serial numbers
    Public vStart As Date
    Public OldBee As Date                                   'time of the last record
    Public flagAlarm As Boolean

    ''' <summary>
    ''' Reads Slip21-Device.txt, one serial number a line, into EndSNL and iDevice.
    ''' </summary>
    Sub ReadDevices()
        ReDim EndSNL(9)
        iDevice = 0
        If Not IO.File.Exists(DeviceFile) Then Exit Sub
        For Each s As String In IO.File.ReadAllLines(DeviceFile)
            If s.Trim() <> "" And iDevice <= 9 Then
                EndSNL(iDevice) = s.Trim()
                iDevice += 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mails the subject with the time and the latest row of Form2.txtTWE, through the server in Data.
    ''' </summary>
    Sub Mail(ByVal subject As String)
        Try
            Dim smtp As New Net.Mail.SmtpClient(Trim(Data.sSMTP), Data.Port)
            smtp.Credentials = New Net.NetworkCredential(Trim(Data.sFrom), Trim(Data.sPSW))
            Dim body As String = Format(Now, "yyyy/MM/dd HH:mm:ss") & vbCrLf & Form2.txtTWE.Text.TrimEnd().Split(CChar(vbLf)).Last()
            smtp.Send(Trim(Data.sFrom), Trim(Data.sTo), subject, body)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Module
