''' <summary>
''' Plots TWE.txt by splitting every record into five-field device groups and collecting each
''' device's temperatures as points at their record numbers. All lines share one scale, so the
''' lowest reading sits at the bottom edge and the highest at the top.
''' </summary>
Public Class Form3

    Private ReadOnly Colors() As Color = {Color.Red, Color.Blue, Color.Green, Color.Orange, Color.Purple, Color.Brown, Color.Magenta, Color.Teal, Color.Olive, Color.Navy}

    ''' <summary>
    ''' Draws each device's Temp across the records of TWE.txt ("date,SN,BAT,A1,A2,Temp,SN,..."),
    ''' one colour a device, scaled to picGraph.
    ''' </summary>
    Private Sub cmdDraw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDraw.Click
        Dim fn As String = IO.Path.Combine(Trim(Data.PathMeas), "TWE.txt")
        If Not IO.File.Exists(fn) Then Exit Sub
        Dim recs() As String = IO.File.ReadAllLines(fn)
        Dim temps As New Dictionary(Of String, List(Of PointF))        'SN -> (record, Temp)
        For r = 0 To UBound(recs)
            Dim f() As String = Split(recs(r), ",")
            ' k runs 1, 6, 11, ... with k + 4 still inside the row, so a trailing partial group is
            ' skipped.
            For k = 1 To UBound(f) - 4 Step 5
                If Not temps.ContainsKey(f(k)) Then temps(f(k)) = New List(Of PointF)
                temps(f(k)).Add(New PointF(r, Val(f(k + 4))))
            Next
        Next
        ' DefaultIfEmpty makes Min and Max return 0 instead of throwing when no group was found.
        Dim all = temps.Values.SelectMany(Function(p) p).Select(Function(p) p.Y).DefaultIfEmpty()
        Dim min As Single = all.Min()
        ' Max(..., 1) avoids dividing by zero with a single record, as it does in sy for a flat
        ' temperature range.
        Dim sx As Single = (picGraph.Width - 1) / Math.Max(UBound(recs), 1)
        Dim sy As Single = (picGraph.Height - 1) / Math.Max(all.Max() - min, 1)
        Dim bmp As New Bitmap(picGraph.Width, picGraph.Height)
        Using g As Graphics = Graphics.FromImage(bmp)
            g.Clear(Color.White)
            Dim c As Integer = 0
            For Each p As List(Of PointF) In temps.Values
                ' DrawLines needs at least two points, so a device seen in only one record gets no
                ' line but still uses up a colour.
                If p.Count > 1 Then
                    g.DrawLines(New Pen(Colors(c Mod Colors.Length), 2), p.Select(Function(q) New PointF(q.X * sx, picGraph.Height - 1 - (q.Y - min) * sy)).ToArray())
                End If
                c += 1
            Next
        End Using
        picGraph.Image = bmp
    End Sub

End Class
