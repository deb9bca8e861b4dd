''' <summary>
''' Loads mail settings and three battery offsets from the shared Data and rs232 structures into the
''' controls; OK copies them back and saves each structure as record 1 of its own binary file. Other
''' buttons send a test alarm mail, clear the alarm flag and label colour, or close the form.
''' </summary>
Public Class Form5

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        txtTo.Text = Trim(Data.sTo)
        txtFrom.Text = Trim(Data.sFrom)
        mtxPSW.Text = Trim(Data.sPSW)
        ' A blank SMTP name or a zero port keeps the control's existing text.
        If Trim(Data.sSMTP) <> "" Then txtSMTP.Text = Trim(Data.sSMTP)
        If Data.Port <> 0 Then mtxPort.Text = Data.Port
        ' Only column 0 of rows 0 to 2 is edited here; other offsets are saved as loaded.
        mtxBat1.Text = rs232.ADC_Offset(0, 0)
        mtxBat2.Text = rs232.ADC_Offset(1, 0)
        mtxBat3.Text = rs232.ADC_Offset(2, 0)
    End Sub

    'Test message button
    Private Sub cmdTransmit_Click(sender As Object, e As EventArgs) Handles cmdTransmit.Click
        Mail("[Alarm]")
    End Sub

    Private Sub cmdOK_Click(sender As Object, e As EventArgs) Handles cmdOK.Click

        'Mail settings-----------------------------------
        Data.sTo = Trim(txtTo.Text)
        Data.sFrom = Trim(txtFrom.Text)
        Data.sPSW = Trim(mtxPSW.Text)
        Data.sSMTP = Trim(txtSMTP.Text)
        ' Val yields 0 for blank or non-numeric text, which the load handler treats as no port.
        Data.Port = Val(mtxPort.Text)
        'DATA_SystemLimitBAT[mV]-------------------------
        rs232.ADC_Offset(0, 0) = Val(mtxBat1.Text)
        ' A blank field is saved as 0.
        rs232.ADC_Offset(1, 0) = Val(mtxBat2.Text)
        rs232.ADC_Offset(2, 0) = Val(mtxBat3.Text)
        '------------------------------------------------
        OK_Data()
        OK()

    End Sub

    Sub OK_Data()
        Dim fn_DATA As Integer
        fn_DATA = FreeFile()
        ' Record length equals Len(Data); the whole structure is record 1, so a reader must open
        ' it with the same length.
        FileOpen(fn_DATA, "Slip.bin", OpenMode.Random, , , Len(Data))
        FilePut(fn_DATA, Data, 1)
        FileClose(fn_DATA)
    End Sub

    Sub OK()
        ' Fixed file number 11 is used instead of FreeFile, so it must not be open elsewhere.
        FileOpen(11, "TDSrs232.bin", OpenMode.Random, , , Len(rs232))
        FilePut(11, rs232, 1)
        FileClose(11)
    End Sub

    Private Sub cmdReset_Click(sender As Object, e As EventArgs) Handles cmdReset.Click
        Form1.tlbAlarm.ForeColor = Color.Black
        flagAlarm = False
    End Sub

    Private Sub cmdClose_Click(sender As Object, e As EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
