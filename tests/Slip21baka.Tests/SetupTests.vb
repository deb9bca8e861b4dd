''' <summary>
''' Drives Form1's menus and the setup dialogs, then restarts Form1 through StartForm1 so that
''' Form1_Load reads back what the dialogs saved to Slip.bin, TDSrs232.bin and Slip21-Device.txt.
''' </summary>
Public Class SetupTests
    Inherits FormTest

    <Fact>
    Public Sub EachMenuItemOpensItsForm()
        StartForm1()
        Dim f = MyProject.Forms
        f.Form1.MenuMeasure.PerformClick()
        Assert.True(f.Form2.Visible)
        ' The click disables its own menu item while Form2 is open.
        Assert.False(f.Form1.MenuMeasure.Enabled)
        f.Form1.MenuWireless.PerformClick()
        Assert.True(f.Form7.Visible)
        Assert.False(f.Form1.MenuWireless.Enabled)
        f.Form1.MenuBasic.PerformClick()
        Assert.True(f.frmMath1011.Visible)
        f.Form1.MenuMail.PerformClick()
        Assert.True(f.Form5.Visible)
        f.Form1.MenuOffset.PerformClick()
        Assert.True(f.Form8.Visible)
        f.Form1.MenuAbout.PerformClick()
        ' About is checked by the program name it shows rather than by visibility.
        Assert.Equal("Slip21baka", f.Form6.lblFile.Text)
        f.Form1.MenuManual.PerformClick()
        Assert.True(f.Form9.Visible)
        f.Form1.cmdShow.PerformClick()
        Assert.True(f.Form3.Visible)
        f.Form2.cmdHide.PerformClick()
        f.Form7.cmdCancel.PerformClick()
        ' Hide on Form2 and Cancel on Form7 must enable both menus again.
        Assert.True(f.Form1.MenuMeasure.Enabled And f.Form1.MenuWireless.Enabled)
    End Sub

    <Fact>
    Public Sub DeleteClearsTheSlipAndTWEtxt()
        ' TWE.txt exists before start, so Delete has both the slip text and the file to clear.
        IO.File.WriteAllText("TWE.txt", "2026/12/14 10:00:00,810A2B3C,3000,852,1200,25.2" & vbCrLf)
        StartForm1()
        MyProject.Forms.Form1.txtSlip.AppendText("2026/12/14 10:00:00,810A2B3C,3000,852,1200,25.2")
        MyProject.Forms.Form1.MenuDelete.PerformClick()
        Assert.Equal("", MyProject.Forms.Form1.txtSlip.Text)
        Assert.False(IO.File.Exists("TWE.txt"))
    End Sub

    ''' <summary>Basic's Save writes the folder, length and Fahrenheit, which the next start reads back.</summary>
    <Fact>
    Public Sub SettingsSavedByBasicAreReadBackOnLoad()
        StartForm1()
        MyProject.Forms.Form1.MenuBasic.PerformClick()
        Dim b = MyProject.Forms.frmMath1011
        ' 1000 is Form1_Load's default interval, since the fresh directory has no Slip.bin.
        Assert.Equal("1000", b.txtInterval.Text)
        b.txtPathDat.Text = Dir
        b.txtLength.Text = "64"
        b.ckFah.Checked = True
        b.cmdSave.PerformClick()
        ' Save closes and disposes the form.
        Assert.True(b.IsDisposed)
        ' Resets the module state and loads again, so the values below can only come from the
        ' saved files.
        StartForm1()
        Assert.Equal(Dir, Module1.Data.PathMeas)
        ' Length is in KB, so 64 becomes 65,536 characters.
        Assert.Equal(64 * 1024, MyProject.Forms.Form1.txtSlip.MaxLength)
        ' The interval was left unchanged, so the default 1000 ms comes back from the file.
        Assert.Equal(1000, MyProject.Forms.Form1.tmrClock.Interval)
        Assert.True(Module1.rs232.Fah)
        MyProject.Forms.Form1.MenuBasic.PerformClick()
        Assert.Equal(Dir, MyProject.Forms.frmMath1011.txtPathDat.Text)
        Assert.True(MyProject.Forms.frmMath1011.ckFah.Checked)
    End Sub

    <Fact>
    Public Sub WirelessOkSavesTwoPortsAndTheDevices()
        ' Two serial numbers, so the device count reads back as 2.
        IO.File.WriteAllText(Module1.DeviceFile, "810A2B3C" & vbLf & "810A2B3D" & vbLf)
        StartForm1()
        MyProject.Forms.Form1.MenuWireless.PerformClick()
        Dim w = MyProject.Forms.Form7
        Assert.Equal(New Object() {"810A2B3C", "810A2B3D"}, w.lstEndSNL.Items.Cast(Of Object)().ToArray())
        w.lstCOMt.SelectedItem = "/dev/ttyUSB0"
        w.lstCOMz.SelectedItem = "/dev/ttyUSB1"
        w.lstSampling.SelectedItem = 5
        w.lstPacket.SelectedItem = 4
        w.cmdOK.PerformClick()
        Assert.True(w.IsDisposed)
        StartForm1()
        Assert.Equal("/dev/ttyUSB0", Module1.Data.Header)
        Assert.Equal("/dev/ttyUSB1", Module1.rs232.sComZ)
        ' TWE is still the default True, which gives the TWEs prefix with the 2 devices saved by
        ' OK.
        Assert.Equal("TWEs:2", MyProject.Forms.Form1.tlbDevice.Text)
        MyProject.Forms.Form1.MenuWireless.PerformClick()
        w = MyProject.Forms.Form7
        ' All four selections are shown again from the saved settings.
        Assert.Equal(New Object() {"/dev/ttyUSB0", "/dev/ttyUSB1", 5, 4}, {w.lstCOMt.SelectedItem, w.lstCOMz.SelectedItem, w.lstSampling.SelectedItem, w.lstPacket.SelectedItem})
    End Sub

    <Fact>
    Public Sub OffsetSaveWritesTheEditedOffsets()
        IO.File.WriteAllText(Module1.DeviceFile, "810A2B3C" & vbLf)
        StartForm1()
        Module1.rs232.iDevice = 1
        ' Channel 1 is set before the grid opens, so the grid shows it and the test can check that
        ' Save keeps it.
        Module1.rs232.ADC_Offset(0, 1) = 7
        MyProject.Forms.Form1.MenuOffset.PerformClick()
        Dim grid = MyProject.Forms.Form8.DataGridView1
        ' Row 0 holds the SN, then channels 0 and 1 of device 0.
        Assert.Equal(New Object() {"810A2B3C", 0, 7}, grid.Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value).ToArray())
        MyProject.Forms.Form8.DataGridView1 = Nothing           'detaches the grid's message box while the test edits it
        grid.Rows(0).Cells(1).Value = "2500"
        MyProject.Forms.Form8.DataGridView1 = grid
        ' Only channel 0 was edited, so after the restart it reads 2500 while channel 1 keeps 7.
        MyProject.Forms.Form8.cmdSave.PerformClick()
        StartForm1()
        Assert.Equal(2500, Module1.rs232.ADC_Offset(0, 0))
        Assert.Equal(7, Module1.rs232.ADC_Offset(0, 1))
    End Sub

    ''' <summary>Save keeps the mail fields it was not asked to change, and saves a blank limit as 0.</summary>
    <Fact>
    Public Sub MailSaveKeepsTheFieldsItWasNotAskedToChange()
        StartForm1()
        ' Set in memory rather than in the dialog, so the test checks that OK saves the values it
        ' found there.
        Module1.Data.sTo = "to@example.com"
        Module1.Data.sFrom = "from@example.com"
        Module1.rs232.ADC_Offset(0, 0) = 2300
        MyProject.Forms.Form1.MenuMail.PerformClick()
        Dim m = MyProject.Forms.Form5
        Assert.Equal("to@example.com", m.txtTo.Text)
        ' mtxBat1 holds device 0's limit and mtxBat2 holds device 1's, as the assertions below
        ' show.
        m.mtxBat1.Text = ""
        m.mtxBat2.Text = "2500"
        m.cmdOK.PerformClick()
        StartForm1()
        Assert.Equal("to@example.com", Module1.Data.sTo)
        Assert.Equal("from@example.com", Module1.Data.sFrom)
        Assert.Equal(0, Module1.rs232.ADC_Offset(0, 0))
        Assert.Equal(2500, Module1.rs232.ADC_Offset(1, 0))
    End Sub

End Class
