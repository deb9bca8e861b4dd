''' <summary>
''' Form2 is a control panel that opens and closes two serial links held on Form1, toggling Form1's
''' clock timer along with them. One link uses the port named in Data.Header at 115200 baud, the
''' other uses rs232.sComZ. Starting either link stamps vStart and OldBee and calls RecIni1 to lock
''' Form1's file, setup, delete and display controls and Form3's draw button. Stopping a link calls
''' RecIni2 to unlock them. Each Run/Stop button picks start or stop only from its port's IsOpen
''' state. TestClass separately holds a number and two messages, with fixed defaults or values
''' passed to its constructor.
''' </summary>
Public Class TestClass

    Public Number As Integer
    Public Message As String

    Private PrivateMessage As String

    Public Sub New()
        Me.Number = 10
        Me.Message = "こんにちは。"
        Me.PrivateMessage = "はじめまして。"
    End Sub

    Public Sub New(num As Integer, msg As String, pmsg As String)
        Me.Number = num
        Me.Message = msg
        Me.PrivateMessage = pmsg
    End Sub

End Class
Public Class Form2

    Private Sub cmdHide_Click(sender As Object, e As EventArgs) Handles cmdHide.Click
        Me.Hide()
        Form1.MenuMeasure.Enabled = True
    End Sub

    Private Sub cmdRun_Click(sender As Object, e As EventArgs) Handles cmdRun.Click

        ' The same button both starts and stops, so an open port means this click is a Stop.
        If Form1.msSerial.IsOpen Then
            Form1.msSerial.Close()
            lblTWE.Text = "TWE: "
            cmdRun.BackColor = Color.LightCyan
            Form1.tmrClock.Enabled = False
            Form1.MenuMeasure.Enabled = True
            RecIni2()
        Else

            Try
                ' Surrounding spaces are trimmed from the header text, and a bad port name fails
                ' at Open and lands in the Catch below.
                Form1.msSerial.PortName = Trim(Data.Header)
                Form1.msSerial.BaudRate = 115200

                cmdRun.Text = "TWE" & vbCrLf & Form1.msSerial.PortName & vbCrLf & "Run/Stop"
                lblTWE.Text = "TWE: Clicked at " & Format(Now, "HH:mm:ss") & ". Wait for sampling time at least"

                Form1.msSerial.Open()
                cmdRun.BackColor = Color.LightCoral
            Catch ex As Exception
                MsgBox(ex.Message & Form1.msSerial.PortName)
                ' Returning here skips starting the timer and locking the menus, because no
                ' recording began.
                Exit Sub
            End Try

            Form1.tmrClock.Enabled = True

            ' vStart is the session start shown on Form1, and OldBee is set to the same instant.
            vStart = Now
            '<--170901
            Form1.lblStartTime.Text = Format(vStart, "HH:mm MMM/dd")
            OldBee = Now

            Form1.MenuMeasure.Enabled = False

            RecIni1()

        End If

    End Sub

    Private Sub cmdCOM_Click(sender As Object, e As EventArgs) Handles cmdCOM.Click

        If Form1.msSerialZ.IsOpen Then
            ' XBeeClose already stops the timer and calls RecIni2, so this branch only restores
            ' the wireless menu and captions.
            XBeeClose()
            Form1.MenuWireless.Enabled = True
            cmdCOM.Text = "XBee" & vbCrLf & "COM" & vbCrLf & "Run/Stop"
            lblXBee.Text = "XBee"
        Else


            Try
                Form1.msSerialZ.PortName = rs232.sComZ

                Form1.msSerialZ.Open()
                cmdCOM.BackColor = Color.LightCoral
            Catch ex As Exception
                MsgBox(ex.Message & Form1.msSerialZ.PortName)
                Exit Sub
            End Try

            lblXBee.Text = "XBee: Clicked at " & Format(Now, "HH:mm:ss") & ". Wait for sampling time at least"
            cmdCOM.Text = "XBee" & vbCrLf & Form1.msSerialZ.PortName & vbCrLf & "Run/Stop"

            Form1.tmrClock.Enabled = True

            vStart = Now
            '<--170901
            Form1.lblStartTime.Text = Format(vStart, "HH:mm MMM/dd")
            OldBee = Now

            Form1.MenuMeasure.Enabled = False
            ' Both menus stay locked while the XBee link runs, so neither link can be started or
            ' reconfigured in the meantime.
            Form1.MenuWireless.Enabled = False

            RecIni1()

        End If

    End Sub

    Private Sub RecIni1()
        Form1.fraShow.Enabled = False
        Form3.cmdDraw.Enabled = False

        Form1.mnuFile.Enabled = False
        Form1.MenuSetup.Enabled = False
        Form1.MenuDelete.Enabled = False

    End Sub

    Private Sub RecIni2()
        '<--170902

        Form1.fraShow.Enabled = True
        Form3.cmdDraw.Enabled = True

        Form1.mnuFile.Enabled = True
        Form1.MenuSetup.Enabled = True
        Form1.MenuDelete.Enabled = True
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        ' Closing the form shuts the XBee port first but leaves the TWE port as it is.
        If Form1.msSerialZ.IsOpen Then
            XBeeClose()
        End If
        Form1.MenuSetup.Enabled = True
        Form1.mnuFile.Enabled = True
        Form1.MenuMeasure.Enabled = True

        Me.Close()

    End Sub

    ''' <summary>
    ''' This is the shared stop path for the XBee link, used by its Run/Stop button and by the Close
    ''' button.
    ''' </summary>
    Private Sub XBeeClose()
        Form7.lstCOMz.Enabled = True

        Form1.msSerialZ.Close()
        cmdCOM.BackColor = Color.LightCyan
        Form1.tmrClock.Enabled = False
        Form1.MenuMeasure.Enabled = True
        RecIni2()
    End Sub

End Class
