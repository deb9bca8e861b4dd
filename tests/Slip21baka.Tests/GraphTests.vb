''' <summary>
''' Checks that Draw leaves picGraph empty while TWE.txt is missing, and that two devices over three
''' records are drawn in the first two colours of Form3's list.
''' </summary>
Public Class GraphTests
    Inherits FormTest

    <Fact>
    Public Sub DrawShowsEachDeviceInItsColour()
        StartForm1()
        MyProject.Forms.Form1.cmdShow.PerformClick()
        Dim f3 = MyProject.Forms.Form3
        f3.cmdDraw.PerformClick()
        ' With no TWE.txt, Draw returned before setting an image.
        Assert.Null(f3.picGraph.Image)
        IO.File.WriteAllLines("TWE.txt", {
            "2026/12/14 10:00:00,810A2B3C,3000,852,1200,25.2,810A2B3D,3000,900,1200,30.0",
            "2026/12/14 10:01:00,810A2B3C,3000,862,1200,26.2,810A2B3D,3000,880,1200,28.0",
            "2026/12/14 10:02:00,810A2B3C,3000,872,1200,27.2,810A2B3D,3000,860,1200,26.0"})
        f3.cmdDraw.PerformClick()
        Dim bmp As Bitmap = f3.picGraph.Image
        Dim seen As New HashSet(Of Integer)
        For x = 0 To bmp.Width - 1
            For y = 0 To bmp.Height - 1
                seen.Add(bmp.GetPixel(x, y).ToArgb())
            Next
        Next
        ' Red and blue belong to the first and the second SN.
        Assert.Contains(Color.Red.ToArgb(), seen)
        Assert.Contains(Color.Blue.ToArgb(), seen)
    End Sub

End Class
