' Runs the main form's startup and shutdown and the file helpers used around a conversion. Load
' reads settings, resets the conversion flag and, unless lblCmdID.Text is "Option 6" or "none",
' hides the form and acts on the chosen option. Closing can delete the listed media files, then
' either shows the buy dialog or enables Timer1. OpeningAudioFile puts a path in txtFile and opens
' the progress window through InputFileInfo. Flags such as isConversionProgress, isTrialVersion
' and canShowBuy carry state between these handlers.
Imports System.IO
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub DefaultSettings()
        isConversionProgress = False
    End Sub
    ''' <summary>
    ''' Listed files are deleted only if a conversion is in progress, chkDelete is checked and the
    ''' command is neither "Option 6" nor "none".
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If isConversionProgress = True Then
            If chkDelete.Checked = True Then
                If Not (lblCmdID.Text = "Option 6" Or lblCmdID.Text = "none") Then
                    DeleteConvertedFiles()
                End If
            End If
        End If
        If isTrialVersion = True Then
            InTrialVersion()
        Else
            InRegisteredVersion()
        End If

    End Sub
    Private Sub DeleteExistFile(ByVal strTEmpFileName As String)
        ' Any error from Kill, such as a missing or locked file, jumps to L0, so a failed delete
        ' is silently ignored.
        On Error GoTo L0
        Kill(strTEmpFileName)
L0:
    End Sub
    Private Sub DeleteConvertedFiles()
        Dim i As Integer
        ' Only list entries with one of the media extensions below are deleted; entries with any
        ' other extension are left alone.
        For i = 0 To lbItems.Items.Count - 1
            Select Case LCase(FilePart(lbItems.Items(i), "ExtOnly"))
                Case "mp3", "mp2", "wav", "wave", "ogg", "wma", "aac", "ac3", "mp4", "aif", "aiff", "flac", "m4a", "wmv", "asf", "cda", "au", "wv", "wvc", "m4v", "ape", "mpc", "mp+", "mod", "voc", "caf", "raw", "pcm", "gsm", "vox"
                    DeleteExistFile(lbItems.Items(i))
            End Select

        Next i
    End Sub
    Private Sub InTrialVersion()
        If IsFrmTrialisShow = True Then Exit Sub
        If canShowBuy = True Then
            frmBuyNow.ShowDialog()
        End If
    End Sub
    Private Sub InRegisteredVersion()
        Timer1.Enabled = True
    End Sub
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        setURL()
        setAppPath()
        LoadSettings()
        ' This runs after LoadSettings, so isConversionProgress always starts as False.
        DefaultSettings()
        ' The trial flag starts as True before RegisteredVersion runs.
        isTrialVersion = True
        RegisteredVersion()
        RightClickEvents()
        LoadSelectedList()
        If lblCmdID.Text = "Option 6" Or lblCmdID.Text = "none" Then
        Else
            HideForm(Me)
            CheckClickOptions()
        End If
        ' The help file is expected beside the application, in strPath.
        HelpProvider1.HelpNamespace = strPath & "\" & "help.chm"
        Dim ctrl As Control
        For Each ctrl In Me.Controls
            HelpProvider1.SetShowHelp(ctrl, True)
        Next ctrl
    End Sub
    Private Function OpeningAudioFile(ByVal strFileName As String)
        On Error GoTo L0
        ' isFinal is cleared before the early exits, so it is reset even for an empty name or a
        ' cancelled run.
        isFinal = False
        If Len(strFileName) = 0 Then Exit Function
        txtFile.Text = strFileName
        If flgCancel = True Then Exit Function
        InputFileInfo()
L0:
    End Function
    Private Sub InputFileInfo()
        On Error GoTo L0
        System.Windows.Forms.Application.DoEvents()
        frmProgress.ProgressBar1.Value = 0
        If isTrialVersion = True Then
            frmProgress.CheckTrial()
            frmProgress.cmdBuy.Visible = True
        Else
            frmProgress.cmdBuy.Visible = False
        End If
        ' The progress dialog is reset (bar at 0, empty status) and shown modeless with this form
        ' as owner.
        frmProgress.strConversionStatus = ""
        frmProgress.RunTimer()
        IsFrmTrialisShow = False
        frmProgress.Show(Me)
        ' With canShowBuy False, InTrialVersion skips the buy dialog on close.
        canShowBuy = False
        Exit Sub
L0:
    End Sub
    Private Function CheckFileExist(ByVal strFileName As String, ByVal strSourceFilename As String) As Boolean
        ' For a .cda source with chkCDACDDB checked, the result is always False, even if the
        ' target file exists.
        If LCase(FilePart(strSourceFilename, "ExtOnly")) = "cda" Then
            If Me.chkCDACDDB.Checked = True Then
                CheckFileExist = False
            Else
                If File.Exists(strFileName) Then
                    CheckFileExist = True
                Else
                    CheckFileExist = False
                End If
            End If
        Else
            If File.Exists(strFileName) Then
                CheckFileExist = True
            Else
                CheckFileExist = False
            End If
        End If
    End Function
    Private Function GetConvertedFileName(ByVal strFileName As String) As String

        Dim strConvertedName, strDirectory As String

        strDirectory = txtDirectory.Text
        If Mid(strFileName, Len(strFileName) - 4, 4) = ".CDA" Then
        ElseIf Len(strDirectory) < 4 Then
            strConvertedName = strDirectory & FilePart(strFileName, "NameOnly")
        Else
            strConvertedName = strDirectory & "\" & FilePart(strFileName, "NameOnly")
        End If
        ' An unmatched command ID adds no extension.
        Select Case lblCmdID.Text
            Case "Option 100"
                strConvertedName = strConvertedName & ".mp3"
            Case "Option 1"
                strConvertedName = strConvertedName & ".m4a"
            Case "Option 2"
                strConvertedName = strConvertedName & ".aac"
            Case "Option 11"
                strConvertedName = strConvertedName & ".wma"
            Case "Option 10"
                strConvertedName = strConvertedName & ".ogg"
            Case "Option 12"
                strConvertedName = strConvertedName & ".wav"
            Case "Option 3"
                strConvertedName = strConvertedName & ".flac"
            Case "Option 5"
                strConvertedName = strConvertedName & ".au"
            Case "Option 4"
                strConvertedName = strConvertedName & ".aiff"
        End Select

        GetConvertedFileName = strConvertedName
    End Function
End Class
