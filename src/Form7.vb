''' <summary>
''' Edits serial and wireless settings: on load it lists the available COM ports, sampling
''' intervals, packet counts and end devices, preselecting the saved values from rs232 and Data. OK
''' writes the choices back as record 1 of TDSrs232.bin and Slip.bin, updates Form1's device label
''' and closes. OK and Cancel both close the form and re-enable Form1's wireless menu.
''' </summary>
Public Class Form7

    ''' <summary>
    ''' Lists the ports, intervals, packets and end devices, each list on its saved value.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lstCOMt.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        lstCOMz.Items.AddRange(IO.Ports.SerialPort.GetPortNames())
        lstSampling.Items.AddRange(New Object() {1, 5, 10, 30, 60})
        lstPacket.Items.AddRange(New Object() {1, 2, 4, 8})
        ' IndexOf gives -1 when the saved value is not in the list, which leaves that list with no
        ' selection.
        lstCOMt.SelectedIndex = lstCOMt.Items.IndexOf(Trim(Data.Header))
        lstCOMz.SelectedIndex = lstCOMz.Items.IndexOf(Trim(rs232.sComZ))
        lstSampling.SelectedIndex = lstSampling.Items.IndexOf(rs232.iSamplingSYNC)
        lstPacket.SelectedIndex = lstPacket.Items.IndexOf(rs232.iPacket)
        ReadDevices()
        If IO.File.Exists(DeviceFile) Then txtDevice.Text = IO.File.ReadAllText(DeviceFile)
        For i = 0 To iDevice - 1
            lstEndSNL.Items.Add(EndSNL(i))
        Next
    End Sub


    'Slip.binにCOM,XBee設定値を更新する


    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click


        ' Both lists need different ports; on a clash nothing is written and the form stays open.
        If lstCOMz.SelectedItem = lstCOMt.SelectedItem Then
            MsgBox("Conflict COM port")
            Exit Sub
        Else

            'TDSrs232.bin書き込みオープン
            FileOpen(11, "TDSrs232.bin", OpenMode.Random, , , Len(rs232))


            rs232.iSamplingSYNC = lstSampling.SelectedItem
            rs232.sComZ = lstCOMz.SelectedItem
            rs232.iPacket = lstPacket.SelectedItem
            rs232.iDevice = iDevice


            ' The prefix follows Data.TWE, so with TWE True and 3 devices the label reads
            ' "TWEs:3".
            If Data.TWE = False Then
                Form1.tlbDevice.Text = "XBees:" & rs232.iDevice
            Else
                Form1.tlbDevice.Text = "TWEs:" & rs232.iDevice
            End If

            ' Finally closes both file numbers even if a write fails.
            Try
                'Slip.bin書き込みオープン + レコードサイズ定義(Data構造体のサイズ)
                FileOpen(12, "Slip.bin", OpenMode.Random, , , Len(Data))

                'Slip.binへ代入

                Data.Header = lstCOMt.SelectedItem

                'TDSrs232.bin, Slip.bin書き込み
                FilePut(11, rs232, 1)
                ' Writing to record 1 overwrites the single stored record each time.
                FilePut(12, Data, 1)
            Finally
                'TDSrs232.bin, Slip.binクローズ
                FileClose(11)
                FileClose(12)
            End Try


        End If

        Me.Close()
        ' This is reached only after saving, so a port clash leaves the menu as it was.
        Form1.MenuWireless.Enabled = True

    End Sub


    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
        Form1.MenuWireless.Enabled = True


    End Sub


End Class
