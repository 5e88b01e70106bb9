Public Class Form1


    Private Sub lnkClick_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

        System.Diagnostics.Process.Start("IExplore.exe", "http://www.galmebex.example/")


    End Sub

    
    Private Sub lblExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.Click
        ' Closing the main form ends the application.
        Me.Close()
    End Sub

    Private Sub lblGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGuide.Click
        ' The PDF path is relative, so it resolves against the working directory, which need not
        ' be the menu's folder.
        System.Diagnostics.Process.Start("AcroRd32.exe", "Wireless network adapter Quick Installation Guide.pdf")
    End Sub

    Private Sub lblDriver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDriver.Click
        ' Also a relative name, found through the working directory or the shell's search.
        System.Diagnostics.Process.Start("Setup.exe")
    End Sub

    Private Sub lblManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblManual.Click
        System.Diagnostics.Process.Start("AcroRd32.exe", "Wireless network adapter -UM.pdf")
    End Sub
End Class
