Public Class Form8
    ''' <summary>
    ''' One row a device: its serial number and offsets. Filling the grid raises CellValueChanged
    ''' (under Mono), so its message box is detached until the rows are in.
    ''' </summary>
    Private Sub Form8_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RemoveHandler DataGridView1.CellValueChanged, AddressOf dataGridView1_CellValueChanged
        DataGridView1.Columns.Add("SN", "SN")
        DataGridView1.Columns.Add("Ch0", "Ch0")
        DataGridView1.Columns.Add("Ch1", "Ch1")
        For i = 0 To rs232.iDevice - 1
            DataGridView1.Rows.Add(EndSNL(i), rs232.ADC_Offset(i, 0), rs232.ADC_Offset(i, 1))
        Next
        AddHandler DataGridView1.CellValueChanged, AddressOf dataGridView1_CellValueChanged
    End Sub
    Private Sub dataGridView1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellValueChanged
        Dim message As String = String.Format("Cell at row {0}, column {1} value changed", e.RowIndex, e.ColumnIndex)
        MessageBox.Show(message, "Cell Value Changed")
    End Sub
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Dim i As Integer                            'Device Lage
        Dim j As Integer                            'I2C Channel        
        For i = 0 To rs232.iDevice - 1
            For j = 0 To 1
                rs232.ADC_Offset(i, j) = DataGridView1.Rows(i).Cells(j + 1).Value
            Next j
        Next i
        'Save to File
        Dim FileNo As Integer
        FileNo = 11
        FileOpen(FileNo, "TDSrs232.bin", OpenMode.Random, , , Len(rs232))
        FilePut(FileNo, rs232, 1)
        FileClose(FileNo)
    End Sub    
    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Me.Close()
    End Sub
End Class
