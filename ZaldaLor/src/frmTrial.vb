''' <summary>
''' Tells a trial user that this is the last free conversion (strTrial "one") or that none is left
''' ("zero"). Closing it ends CheckTrial's wait; with none left it also ends the program.
''' </summary>
Public Class frmTrial
    Public strTrial As String

    Private Sub frmTrial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If strTrial = "zero" Then
            lblMsg.Text = "You have no free conversions left." + vbNewLine + "Buy Zaldalor to go on converting."
        Else
            lblMsg.Text = "This is your last free conversion." + vbNewLine + "Buy Zaldalor to go on converting."
        End If
    End Sub

    Private Sub cmdBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuy.Click
        System.Diagnostics.Process.Start(strBuyURL)
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Me.Close()
    End Sub

    Private Sub frmTrial_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        strFrmTrialFormLoad = False
        ' With no conversion left, frmDummy's Timer2 closes the forms and ends the program.
        If strTrial = "zero" Then
            IsFrmTrialisShow = True
            frmDummy.Timer2.Enabled = True
        End If
    End Sub
End Class
