''' <summary>
''' A dialog that asks whether an existing file should be overwritten. Each button writes its answer
''' ("Yes", "Yes All", "Skip" or "Skip All") to this form's field and to frmMain's, then closes the
''' form. The caller must set strOldFilename before showing it, because Load builds the message from
''' it. It must also set strFilter before Save As is used. isOpen is set on Load and cleared on
''' closing.
''' </summary>
Public Class frmOverwrite
    ''' <summary>
    ''' If the dialog is closed without using a button, neither response field is changed and each
    ''' keeps its earlier value.
    ''' </summary>
    Public strOverwriteRespond, strFilter, strNewFileName, strOldFilename As String
    Public isOpen As Boolean

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub cmdYes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYes.Click
        strOverwriteRespond = "Yes"
        frmMain.strOverwriteRespond = "Yes"
        Me.Close()
    End Sub

    Private Sub frmOverwrite_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' isOpen is true only while the dialog is open.
        isOpen = False
    End Sub

    Private Sub frmOverwrite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        isOpen = True
        lblMsg.Text = "File: " + strOldFilename + " already exists !" + vbNewLine + "Do you like to overwrite this file?"
    End Sub

    ''' <summary>
    ''' This runs whenever the box is checked or unchecked. Either way it answers "Yes All", clears
    ''' frmMain.isOverwrite and stores chkOverwrite as False in the ini "General" section.
    ''' </summary>
    Private Sub chkOverwrite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOverwrite.CheckedChanged
        strOverwriteRespond = "Yes All"
        frmMain.strOverwriteRespond = "Yes All"
        frmMain.isOverwrite = False
        SaveIni("General", "chkOverwrite", "False")
        Me.Close()
    End Sub

    Private Sub cmdSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkip.Click
        strOverwriteRespond = "Skip"
        frmMain.strOverwriteRespond = "Skip"
        ' Skip also clears frmMain.canShowBuy and hides frmMain, while the Yes answers leave both
        ' alone.
        frmMain.canShowBuy = False
        frmMain.Visible = False
        Me.Close()
    End Sub

    Private Sub cmdSkipAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSkipAll.Click
        strOverwriteRespond = "Skip All"
        frmMain.strOverwriteRespond = "Skip All"
        frmMain.canShowBuy = False
        frmMain.Visible = False
        Me.Close()
    End Sub

    Private Sub cmdYesAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdYesAll.Click
        strOverwriteRespond = "Yes All"
        frmMain.strOverwriteRespond = "Yes All"
        Me.Close()
    End Sub

    Private Sub cmdSaveAs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSaveAs.Click
        CommonDialog.Filter = strFilter
        ' Cancelling the file dialog leaves this form open with nothing set, so another button can
        ' still be chosen.
        If CommonDialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Exit Sub
        strNewFileName = CommonDialog.FileName
        ' The new path goes to frmMain together with a "Yes" answer.
        frmMain.strNewFileName = strNewFileName
        strOverwriteRespond = "Yes"
        frmMain.strOverwriteRespond = "Yes"
        Me.Close()
    End Sub


End Class
