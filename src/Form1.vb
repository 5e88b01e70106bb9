''' <summary>
''' Each menu label or link starts an external process: a web page in a browser, the driver
''' installer, or one of two PDF documents, all located through OnCD.
''' </summary>
Public Class Form1


    Private Sub lnkClick_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkClick.LinkClicked

        ' Process.Start throws if this browser executable cannot be found, and the click handler
        ' does not catch it.
        System.Diagnostics.Process.Start("IExplore.exe", "http://www.galmebex.example/")


    End Sub

    
    Private Sub lblExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblExit.Click
        ' Closing the main form ends the application.
        Me.Close()
    End Sub

    Private Sub lblGuide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblGuide.Click
        ' Quotes wrap the path so its spaces reach the reader as one argument.
        System.Diagnostics.Process.Start("AcroRd32.exe", """" & OnCD("Wireless network adapter Quick Installation Guide.pdf") & """")
    End Sub

    Private Sub lblDriver_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblDriver.Click
        System.Diagnostics.Process.Start(OnCD("Setup.exe"))
    End Sub

    Private Sub lblManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblManual.Click
        ' The same quoting as the guide is needed, since this file name also contains spaces.
        System.Diagnostics.Process.Start("AcroRd32.exe", """" & OnCD("Wireless network adapter -UM.pdf") & """")
    End Sub

    ' The documents and Setup.exe sit on the CD beside the menu, whatever the working directory.
    Private Function OnCD(ByVal name As String) As String
        ' For example, a base directory of D:\ and the name Setup.exe combine to D:\Setup.exe.
        Return System.IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, name)
    End Function
End Class
