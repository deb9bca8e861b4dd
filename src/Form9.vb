''' <summary>
''' Marks the manual link as visited and opens its web page with the system's default handler when
''' clicked; the close button only closes the form.
''' </summary>
Public Class Form9
    Private Sub lnklblManual_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklblManual.LinkClicked
        lnklblManual.LinkVisited = True
        System.Diagnostics.Process.Start("https://manual-site.example/index.html")
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub
End Class
