''' <summary>
''' Edits measurement settings kept in Data (folder, length, interval) and the Fahrenheit flag kept
''' in rs232, loading them into the controls on open. Save checks for zero values, applies the flag,
''' sizes Form1's slip box from Length, then writes Data to Slip.bin and rs232 to TDSrs232.bin, each
''' as one random-access record.
''' </summary>
Public Class frmMath1011

    Private Sub MathRadio(ByVal sender As System.Object, ByVal e As System.EventArgs)
        '------ dummy ----------
    End Sub
    Private Sub frmMath1011_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPathDat.Text = Trim(Data.PathMeas)
        txtLength.Text = Data.Length
        txtInterval.Text = Data.Interval
        ckFah.Checked = rs232.Fah
    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Data.PathMeas = Trim(txtPathDat.Text)               '[17.06,26/0.4o]
        Data.PathLog = Trim(txtPathDat.Text)
        Data.Length = Val(txtLength.Text)                     'el1*1024 [bytes] max2k * 0.5k = 1Meg
        Data.Interval = Val(txtInterval.Text)
        ' Lines and R are not edited here, so a zero already in Data also blocks the save; Val
        ' returns 0 for blank or non-numeric text, so such entries are refused too.
        If Data.Length = 0 Or Data.Lines = 0 Or Data.Interval = 0 Or Data.R = 0 Then
            MsgBox("Illegal Zero", MsgBoxStyle.Critical)
            Exit Sub
        End If
        If ckFah.Checked = False Then
            rs232.Fah = False
        Else
            rs232.Fah = True
        End If
        ' Length counts kilobytes: a Length of 2 gives a MaxLength of 2048 characters.
        Form1.txtSlip.MaxLength = Data.Length * 1024         'Use [0-2MB]
        '---Save Slip.bin---
        Dim FileNo As Integer
        FileNo = FreeFile()
        ' The record length is Len(Data), so the whole structure fits in record 1.
        FileOpen(FileNo, "Slip.bin", OpenMode.Random, , , Len(Data))    'Not Mass
        FilePut(FileNo, Data, 1)
        FileClose(FileNo)
        Me.Close()
        '----Save Model ------
        FileNo = FreeFile()
        FileOpen(FileNo, "TDSrs232.bin", OpenMode.Random, , , Len(rs232))
        FilePut(FileNo, rs232, 1)
        FileClose(FileNo)
        Me.Close()
    End Sub
    Private Sub cmdRefHtm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefHtm.Click
        Dim fileDialog As New FolderBrowserDialog()
        fileDialog.Description = "Assign or create a folder."
        fileDialog.RootFolder = Environment.SpecialFolder.Desktop
        fileDialog.SelectedPath = "C:\Windows"
        fileDialog.ShowNewFolderButton = True
        ' The path box changes only on OK; cancelling leaves it unchanged.
        If (fileDialog.ShowDialog(Me) = DialogResult.OK) Then
            Console.WriteLine(fileDialog.SelectedPath)
            txtPathDat.Text = fileDialog.SelectedPath
        End If
    End Sub
    Private Sub ckBoth_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
