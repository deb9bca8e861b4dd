''' <summary>
''' Fills an about window's labels from the running assembly's metadata when the form loads and lets
''' the user close it again; the form keeps no state between openings.
''' </summary>
Public Class Form6

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblFile.Text = My.Application.Info.AssemblyName
        lblDescription.Text = My.Application.Info.Description
        ' Assembly versions have four parts, so this shows text such as 1.0.0.0.
        lblVer.Text = My.Application.Info.Version.ToString()
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub lblLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub lblLinkBlog_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Starting a URL passes it to the shell, which opens the default browser.
        System.Diagnostics.Process.Start("http://blog.example/")
    End Sub

    ''' <summary>
    ''' Closes only this window; the about box saves no settings.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

End Class
