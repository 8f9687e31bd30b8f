''' <summary>
''' Purchase prompt that hides the main form while it is open and sends the user to the buy address,
''' strBuyURL, from the order button, the secure picture or the special label. The website label
''' opens strWebsite, and choosing later ends the whole program.
''' </summary>
Public Class frmBuyNow
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub lblEvaluation_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEvaluation.Click

    End Sub

    Private Sub lblWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWebsite.Click
        ' The shell opens the address with its default handler, normally the browser.
        System.Diagnostics.Process.Start(strWebsite)
    End Sub

    Private Sub frmBuyNow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The main form is hidden, not closed, while this window is up.
        frmMain.Visible = False
    End Sub

    Private Sub lblSpecial6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSpecial6.Click
        System.Diagnostics.Process.Start(strBuyURL)
    End Sub

    Private Sub cmdOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOrder.Click
        System.Diagnostics.Process.Start(strBuyURL)
    End Sub

    Private Sub picSecure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picSecure.Click
        System.Diagnostics.Process.Start(strBuyURL)
    End Sub

    Private Sub cmdLater_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdLater.Click
        ' End follows Close to stop the program at once rather than return to the hidden main
        ' form.
        Me.Close()
        End
    End Sub
End Class
