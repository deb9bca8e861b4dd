''' <summary>
''' Loads the saved settings and the device list at start. On each clock tick it drains the two
''' serial receivers: XBee text goes straight to Form2, and TWE text is cut into whole lines that
''' TWE81 decodes. TWE81 shows each 0x81 packet, stores its values in Latest under its serial
''' number, and raises the alarm mail while flagAlarm is still false. Once the recording interval
''' has passed since OldBee, the tick writes a timestamp and every entry of Latest as one row to
''' txtSlip and TWE.txt, which Form3 plots.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Reads back what the dialogs saved to Slip.bin and TDSrs232.bin, with the same record
    ''' lengths; defaults where a file is not there yet.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If IO.File.Exists("Slip.bin") Then
            FileOpen(11, "Slip.bin", OpenMode.Random, , , Len(Data))
            FileGet(11, Data, 1)
            FileClose(11)
            ' FileGet returns the fixed-length strings padded with trailing spaces, and trimming
            ' keeps that padding out of port names, paths and mail addresses.
            Data.Header = Trim(Data.Header)
            Data.sTo = Trim(Data.sTo)
            Data.sFrom = Trim(Data.sFrom)
            Data.sPSW = Trim(Data.sPSW)
            Data.sSMTP = Trim(Data.sSMTP)
            Data.PathMeas = Trim(Data.PathMeas)
            Data.PathLog = Trim(Data.PathLog)
        Else
            ' With no Slip.bin: a 1024 KB slip, a 1000 ms tick and TWE radios.
            Data.Length = 1024
            Data.Interval = 1000
            Data.Lines = 1
            Data.R = 1
            Data.TWE = True
        End If
        ' Allocated before either branch so that the default path also has a 10 by 2 limit table,
        ' since TWE81 indexes ADC_Offset(i, 0) and an unallocated array would fail there.
        ReDim rs232.ADC_Offset(9, 1)
        If IO.File.Exists("TDSrs232.bin") Then
            FileOpen(11, "TDSrs232.bin", OpenMode.Random, , , Len(rs232))
            FileGet(11, rs232, 1)
            FileClose(11)
            rs232.sComZ = Trim(rs232.sComZ)
        Else
            rs232.iSamplingSYNC = 1
            rs232.iPacket = 1
        End If
        ReadDevices()
        ' Length is in KB, so the default 1024 allows 1,048,576 characters.
        txtSlip.MaxLength = Data.Length * 1024
        tmrClock.Interval = Data.Interval
        ' The count shown is the saved rs232.iDevice, not the iDevice that ReadDevices just
        ' counted.
        If Data.TWE = False Then
            tlbDevice.Text = "XBees:" & rs232.iDevice
        Else
            tlbDevice.Text = "TWEs:" & rs232.iDevice
        End If
    End Sub

    Private sTWE As String = ""                                             'TWE text after its last full line
    ''' <summary>
    ''' Keyed by SN, so a device's newer packet overwrites its older one and each record holds at
    ''' most one group per device.
    ''' </summary>
    Private Latest As New Dictionary(Of String, String)                     'SN -> ",SN,BAT,A1,A2,Temp" of its latest packet

    ''' <summary>
    ''' Reads both receivers, and records the latest packets once rs232.iSamplingSYNC minutes
    ''' have passed since OldBee.
    ''' </summary>
    Private Sub tmrClock_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClock.Tick
        'Under Mono, ReadExisting waits for a byte when none has come, so both ask BytesToRead first.
        If msSerialZ.IsOpen AndAlso msSerialZ.BytesToRead > 0 Then
            ' XBee data is shown raw, without line splitting or decoding.
            Form2.txtZigR.AppendText(msSerialZ.ReadExisting())
        End If
        If msSerial.IsOpen AndAlso msSerial.BytesToRead > 0 Then
            ' The leftover from the last tick goes in front, so a line split across ticks is
            ' rejoined: with "A" left over and "B" & vbLf & "C" read, the lines are "AB" and "C".
            Dim lines() As String = Split(sTWE & msSerial.ReadExisting(), vbLf)
            ' The last piece has no LF after it yet (it is empty when the text ended with LF), so
            ' it waits for the next tick instead of being parsed half-received.
            sTWE = lines(UBound(lines))
            For i = 0 To UBound(lines) - 1
                ' Trim drops the CR of CRLF line ends before TWE81's fixed-position parse.
                TWE81(lines(i).Trim())
            Next
        End If
        ' The interval is in minutes but is compared in seconds, so iSamplingSYNC = 1 records once
        ' at least 60 s have passed.
        If DateDiff(DateInterval.Second, OldBee, Now) >= rs232.iSamplingSYNC * 60 Then
            ' Each value already starts with a comma, so a row is the timestamp followed by
            ' SN,BAT,A1,A2,Temp groups, or the timestamp alone before any packet.
            Dim s As String = Format(Now, "yyyy/MM/dd HH:mm:ss") & String.Concat(Latest.Values)
            txtSlip.AppendText(s & vbCrLf)
            IO.File.AppendAllText(IO.Path.Combine(Trim(Data.PathMeas), "TWE.txt"), s & vbCrLf)
            OldBee = Now
        End If
    End Sub

    ''' <summary>
    ''' Shows a TWELITE 0x81 message, e.g. :7881150196810A2B3C001234000BB8000000354BFFFF01E1,
    ''' keeps it for the record and mails the alarm when its BAT is below the device's limit.
    ''' Other lines are passed over.
    ''' </summary>
    Private Sub TWE81(ByVal s As String)
        ' A full message is ":" plus 24 hex bytes, which is 49 characters, and characters 4-5 hold
        ' the second byte, the message type.
        If Len(s) < 49 OrElse Not s.StartsWith(":") OrElse Mid(s, 4, 2) <> "81" Then Exit Sub
        Dim b(23) As Integer
        For k = 0 To 23
            ' b(k) is byte k, read from characters 2+2k and 3+2k, and the &H prefix makes Val read
            ' the pair as hex.
            b(k) = Val("&H" & Mid(s, 2 + 2 * k, 2))
        Next
        ' SN is the hex text of bytes 5 to 8, which is 810A2B3C in the example.
        Dim SN As String = Mid(s, 12, 8)
        ' Big-endian bytes 13 and 14: 0x0B * 256 + 0xB8 = 3000.
        Dim BAT As Integer = b(13) * 256 + b(14)
        ' In the example, 0x35 * 16 + (0x01 And 3) * 4 = 852, and A2 takes bits 2-3 of byte 22
        ' instead, giving 0x4B * 16 + 0 = 1200.
        Dim A1 As Integer = b(18) * 16 + (b(22) And 3) * 4                  'low bits: 2 each, AD1's lowest
        Dim A2 As Integer = b(19) * 16 + ((b(22) >> 2) And 3) * 4
        ' In the example, (852 - 600) / 10 = 25.2.
        Dim Temp As Double = (A1 - 600) / 10                                'LM61 [C]
        If rs232.Fah Then Temp = Temp * 9 / 5 + 32
        ' The invariant culture keeps a point as the decimal mark, because a comma would add a
        ' field to the comma-separated record and shift Form3's five-field groups.
        Dim sTemp As String = Temp.ToString("0.0", Globalization.CultureInfo.InvariantCulture)
        Form2.txtTWE.AppendText(String.Format("{0,-6}{1,-9}{2,-9}{3,-9}{4,-9}{5,-9}{6}", b(4), SN, BAT, A1, A2, sTemp, Format(Now, "HH:mm:ss")) & vbCrLf)
        Latest(SN) = "," & SN & "," & BAT & "," & A1 & "," & A2 & "," & sTemp
        For i = 0 To iDevice - 1
            ' The limit is found by the SN's position in EndSNL, so an SN missing from the device
            ' file never alarms. For example, a limit of 2900 passes BAT 3000 but alarms at 0x0AF0
            ' = 2800, and no further mail follows while flagAlarm stays set.
            If EndSNL(i) = SN And BAT < rs232.ADC_Offset(i, 0) And Not flagAlarm Then
                flagAlarm = True
                tlbAlarm.ForeColor = Color.Red
                Mail("[Alarm]")
            End If
        Next
    End Sub

    Private Sub mnuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuExit.Click
        Me.Close()
    End Sub

    Private Sub MenuMeasure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMeasure.Click
        Form2.Show()
        MenuMeasure.Enabled = False
    End Sub

    Private Sub MenuWireless_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuWireless.Click
        Form7.Show()
        MenuWireless.Enabled = False
    End Sub

    Private Sub MenuBasic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuBasic.Click
        frmMath1011.Show()
    End Sub

    Private Sub MenuMail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuMail.Click
        Form5.Show()
    End Sub

    Private Sub MenuOffset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOffset.Click
        Form8.Show()
    End Sub

    Private Sub MenuDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuDelete.Click
        txtSlip.Clear()
        ' File.Delete raises no error when TWE.txt is already gone.
        IO.File.Delete(IO.Path.Combine(Trim(Data.PathMeas), "TWE.txt"))
    End Sub

    Private Sub MenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAbout.Click
        Form6.Show()
    End Sub

    Private Sub MenuManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuManual.Click
        Form9.Show()
    End Sub

    Private Sub cmdShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdShow.Click
        Form3.Show()
    End Sub

End Class
