' Shows the about window, where clicking the link picture hands the address in strWebsite to the
' shell to open.
Imports System
Imports System.Windows.Forms
Public Class frmAbout

    Private Sub picLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picLink.Click
        Process.Start(strWebsite)
    End Sub

    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
