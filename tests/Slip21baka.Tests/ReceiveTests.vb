''' <summary>
''' Receiving through the stand-ins that stubs/standins.sh starts: the receivers' ports
''' /dev/ttyUSB0 (TWE) and /dev/ttyUSB1 (XBee), written at their other ends, and the SMTP server,
''' whose messages go to /tmp/slip21-smtp.log.
''' </summary>
Public Class ReceiveTests
    Inherits FormTest

    Private Const Example As String = ":7881150196810A2B3C001234000BB8000000354BFFFF01E1"

    ''' <summary>Starts Form1 and TWE Run in Form2 with the clock at 50 ms.</summary>
    Private Function RunTWE() As Form2
        StartForm1()
        Module1.Data.Header = "/dev/ttyUSB0"
        MyProject.Forms.Form1.MenuMeasure.PerformClick()
        MyProject.Forms.Form2.cmdRun.PerformClick()
        MyProject.Forms.Form1.tmrClock.Interval = 50
        Return MyProject.Forms.Form2
    End Function

    ''' <summary>Writes the lines to the TWE receiver and waits for the rows they add.</summary>
    Private Sub Receive(ByVal rows As Integer, ByVal ParamArray lines() As String)
        IO.File.WriteAllText("/tmp/slip21-twe", String.Join(vbCrLf, lines) & vbCrLf)
        PumpUntil(Function() MyProject.Forms.Form2.txtTWE.Lines.Count(Function(l) l <> "") >= rows)
    End Sub

    ''' <summary>Starts Form1 and opens Setup > Mail filled with the addresses and the stand-in server.</summary>
    Private Function OpenMailToTheServer() As Form5
        StartForm1()
        MyProject.Forms.Form1.MenuMail.PerformClick()
        Dim m = MyProject.Forms.Form5
        m.txtTo.Text = "to@example.com"
        m.txtFrom.Text = "from@example.com"
        m.txtSMTP.Text = "127.0.0.1"
        m.mtxPort.Text = "2525"
        Return m
    End Function

    Private Function Mails() As String()
        Return Split(IO.File.ReadAllText("/tmp/slip21-smtp.log"), "MESSAGE FOLLOWS")
    End Function

    <Fact>
    Public Sub TWERunShowsAndRecordsThePacket()
        Dim f2 = RunTWE()
        Assert.StartsWith("TWE: Clicked at ", f2.lblTWE.Text)
        Receive(1, Example)
        Assert.Matches("^150 +810A2B3C +3000 +852 +1200 +25\.2 +\d\d:\d\d:\d\d$", f2.txtTWE.Lines(0))
        Assert.False(IO.File.Exists("TWE.txt"))
        OldBee = Now.AddMinutes(-1)
        PumpUntil(Function() IO.File.Exists("TWE.txt"))
        Assert.Matches("^\d{4}/\d\d/\d\d \d\d:\d\d:\d\d,810A2B3C,3000,852,1200,25\.2$", IO.File.ReadAllLines("TWE.txt").Single())
        Assert.Equal(IO.File.ReadAllText("TWE.txt"), MyProject.Forms.Form1.txtSlip.Text)
        f2.cmdRun.PerformClick()
        Assert.False(MyProject.Forms.Form1.msSerial.IsOpen)
        Assert.True(MyProject.Forms.Form1.fraShow.Enabled And MyProject.Forms.Form1.MenuMeasure.Enabled)
    End Sub

    ''' <summary>Other lines are passed over; the low bits of AD1 (2) and AD2 (3); Fahrenheit.</summary>
    <Fact>
    Public Sub OnlyThe81MessageIsReadWithItsLowBits()
        Dim f2 = RunTWE()
        Module1.rs232.Fah = True
        Receive(1, "hello", ":7882150196810A2B3C001234000BB8000000354BFFFF01E1", ":78811501", Example.Replace("354BFFFF01", "354BFFFF0E"))
        Assert.Matches("^150 +810A2B3C +3000 +856 +1212 +78\.1 ", f2.txtTWE.Text)
        Assert.Single(f2.txtTWE.Lines, Function(l) l <> "")
    End Sub

    ''' <summary>
    ''' The alarm only below the device's limit and only once, and its mail, to the server that
    ''' Setup > Mail saved before the program started again.
    ''' </summary>
    <Fact>
    Public Sub ALowBatteryMailsOneAlarm()
        IO.File.WriteAllText(Module1.DeviceFile, "810A2B3D" & vbLf & "810A2B3C" & vbLf)
        Dim mail = OpenMailToTheServer()
        mail.mtxBat2.Text = "2900"
        mail.cmdOK.PerformClick()
        mail.cmdClose.PerformClick()
        Dim f2 = RunTWE()
        Dim before As Integer = Mails().Length
        Receive(1, Example)
        Assert.False(Module1.flagAlarm)
        Receive(2, Example.Replace("0BB8", "0AF0"))
        Assert.True(Module1.flagAlarm)
        Assert.Equal(Color.Red, MyProject.Forms.Form1.tlbAlarm.ForeColor)
        Receive(3, Example.Replace("0BB8", "0AF0"))
        Dim m() As String = Mails()
        Assert.Equal(before + 1, m.Length)
        Assert.Contains("Subject: [Alarm]", m.Last())
        Assert.Contains("810A2B3C 2800", m.Last())
    End Sub

    <Fact>
    Public Sub TryTransmitMailsTheServerInForm5()
        Dim m = OpenMailToTheServer()
        m.cmdOK.PerformClick()
        Dim before As Integer = Mails().Length
        MyProject.Forms.Form5.cmdTransmit.PerformClick()
        Assert.Equal(before + 1, Mails().Length)
    End Sub

    <Fact>
    Public Sub XBeeRunShowsWhatItReceives()
        StartForm1()
        Module1.rs232.sComZ = "/dev/ttyUSB1"
        MyProject.Forms.Form1.MenuMeasure.PerformClick()
        Dim f2 = MyProject.Forms.Form2
        f2.cmdCOM.PerformClick()
        IO.File.WriteAllText("/tmp/slip21-xbee", "7E 00 12 XBee")
        PumpUntil(Function() f2.txtZigR.Text <> "")
        Assert.Equal("7E 00 12 XBee", f2.txtZigR.Text)
        f2.cmdCOM.PerformClick()
        Assert.True(MyProject.Forms.Form1.fraShow.Enabled)
    End Sub

End Class
