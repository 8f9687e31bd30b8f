' Converts the single file named in frmMain's controls to the chosen output format and shows its
' progress, reading every setting from frmMain's controls. RunTimer fills the labels and arms a
' one-shot timer whose tick runs ConvertNOW; that may first read tag or CD data through Amp3dj1,
' then loads the input into ActiveSoundEditor1 and pumps DoEvents until strConversionStatus is
' "done". The editor's events carry the work forward: a successful load starts the export, and a
' failed load, a failed export or a finished export sets "done" to end the wait. Loading
' percentages fill the bar up to 100, and export percentages are shifted above 100. Cancelling
' sets frmMain.flgCancel, which also silences the failure message boxes.
Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form

#Region "Forms & Methods"

    ''' <summary>
    ''' Lists the sound editor's WMA profiles, standard and Pro, in the order SaveAsWMA reads them.
    ''' </summary>
    Private Sub frmProgress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each profile call is given these variables, but their values are never read here; only
        ' the returned description is added to the list. If a count is zero, its loop does not run
        ' and that list stays empty.
        Dim nFrequency As Integer
        Dim nChannels As Short
        Dim nBitsPerSample As Short
        Dim nInfo As Integer
        Dim nEncodeMode As ACTIVESOUNDEDITORLib.enumWmaEncodeModes
        Dim i As Short
        lstWMAStandard.Items.Clear()
        For i = 0 To ActiveSoundEditor1.EncodeFormats.WMA.GetEncodingProfileCount() - 1
            lstWMAStandard.Items.Add(ActiveSoundEditor1.EncodeFormats.WMA.GetEncodingProfileInfo(i, nFrequency, nChannels, nInfo, nEncodeMode))
        Next i
        lstWMAPro.Items.Clear()
        For i = 0 To ActiveSoundEditor1.EncodeFormats.WMA.GetEncodingProfileProCount() - 1
            lstWMAPro.Items.Add(ActiveSoundEditor1.EncodeFormats.WMA.GetEncodingProfileProInfo(i, nFrequency, nChannels, nBitsPerSample, nInfo, nEncodeMode))
        Next i
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Both "done" and an empty status mean no load or export is running, so there is nothing
        ' to cancel.
        If strConversionStatus = "done" Then Exit Sub
        If strConversionStatus = "" Then Exit Sub
        ' Disarming the timer first stops ConvertNOW from starting if Cancel is pressed before the
        ' timer's first tick.
        TimerRun1.Enabled = False
        frmMain.flgCancel = True
        ' The cancel call is chosen by the current phase; "Saving" is set by SoundExportStarted
        ' once the export has begun.
        Select Case strConversionStatus
            Case "Loading"
                ActiveSoundEditor1.LoadSoundCancel()
            Case "Saving"
                ActiveSoundEditor1.ExportSoundCancel()
        End Select
        ' Unless the trial form is showing, the main window is hidden as well and frmDummy's timer
        ' is started.
        If IsFrmTrialisShow = False Then
            frmMain.canShowBuy = False
            frmMain.Visible = False
            frmDummy.Timer1.Enabled = True
        End If
    End Sub

    Private Sub lblWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWebsite.Click
        Process.Start(strWebsite)
    End Sub

    Private Sub cmdBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuy.Click
        Process.Start(strBuyURL)
    End Sub

    ''' <summary>
    ''' This only prepares the labels and arms the timer, so ConvertNOW runs later from the message
    ''' loop, after RunTimer has returned to its caller.
    ''' </summary>
    Public Function RunTimer()
        frmMain.Visible = False
        ' With no new file name, the destination is the chosen folder; otherwise it is the folder
        ' part of that name.
        If frmMain.strNewFileName = "" Then
            lblFolder.Text = "Destination: " & frmMain.txtDirectory.Text
        Else
            lblFolder.Text = "Destination: " & frmMain.FilePart(frmMain.strNewFileName, "PathOnly")
        End If
        lblSource.Text = "Source: " & frmMain.txtFile.Text
        TimerRun1.Enabled = True
    End Function

    Private Sub TimerRun1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRun1.Tick
        frmMain.isConversionProgress = True
        ' The timer is turned off before ConvertNOW so it fires once per RunTimer; ConvertNOW
        ' pumps DoEvents, which could otherwise deliver another tick and start it again.
        TimerRun1.Enabled = False
        ConvertNOW()
    End Sub

    Private Function getOutputExtension() As String
        ' The label is cleared first, so an unrecognised command ID leaves it empty and the
        ' function returns Nothing. ConvertNOW calls this only for the label and ignores the
        ' extension.
        lblSettings.Text = ""
        ' The command ID picks both the settings text and the extension; for example "Option 11"
        ' shows the selected WMA profile and returns ".wma".
        Select Case frmMain.lblCmdID.Text
            Case "Option 100"
                setMP3Attributes()
                Return ".mp3"
            Case "Option 1"
                setM4AAttributes()
                Return ".m4a"
            Case "Option 2"
                setAACAttributes()
                Return ".aac"
            Case "Option 11"
                setWMAAttributes()
                Return ".wma"
            Case "Option 10"
                setOGGAttributes()
                Return ".ogg"
            Case "Option 12"
                setWAVAttributes()
                Return ".wav"
            Case "Option 3"
                setFLACAttributes()
                Return ".flac"
            Case "Option 5"
                setAUAttributes()
                Return ".au"
            Case "Option 4"
                setAIFFAttributes()
                Return ".aiff"
        End Select
    End Function

    Private Sub setMP3Attributes()
        ' The two checks are independent; if neither radio button is checked, the label keeps the
        ' empty text set in getOutputExtension.
        If frmMain.rbMP3CBR.Checked = True Then
            lblSettings.Text = "MP3; 16-bit; " & frmMain.cboMP3SampleRate.Text & "; " &
             frmMain.cboMP3Channels.Text & "; CBR: " & frmMain.cboMP3CBR.Text
        End If
        ' For VBR, the quality setting is followed by the minimum and maximum bitrates in
        ' brackets.
        If frmMain.rbMP3VBR.Checked = True Then
            lblSettings.Text = "MP3; 16-bit; " & frmMain.cboMP3SampleRate.Text & "; " &
             frmMain.cboMP3Channels.Text & "; VBR Quality: " & frmMain.cboMP3VBRQuality.Text &
             " ( " & frmMain.cboMP3VBRMin.Text & " - " & frmMain.cboMP3VBRMax.Text & " ) "
        End If
    End Sub

    Private Sub setWMAAttributes()
        lblSettings.Text = frmMain.lstWMA.Text
    End Sub

    Private Sub setAIFFAttributes()
        lblSettings.Text = "AIFF PCM; 16-bit; 44,100 Hz; Stereo"
    End Sub

    Private Sub setAACAttributes()
        If frmMain.rbAACBitrate.Checked = True Then
            lblSettings.Text = "AAC; 16-bit; " & frmMain.cboAACSampleRate.Text & "; " &
             frmMain.cboAACChannels.Text & "; ABR: " & frmMain.cboAACBitrate.Text
        End If
        If frmMain.rbAACQuality.Checked = True Then
            ' In quality mode the trackbar's numeric value is shown instead of a bitrate from a
            ' combo box.
            lblSettings.Text = "AAC; 16-bit; " & frmMain.cboAACSampleRate.Text & "; " &
             frmMain.cboAACChannels.Text & "; VBR Quality: " & frmMain.tbAACQuality.Value
        End If
    End Sub

    Private Sub setM4AAttributes()
        If frmMain.rbM4ABitrate.Checked = True Then
            lblSettings.Text = "M4A; 16-bit; " & frmMain.cboM4ASampleRate.Text & "; " &
             frmMain.cboM4AChannels.Text & "; ABR: " & frmMain.cboM4ABitrate.Text
        End If
        If frmMain.rbM4AQuality.Checked = True Then
            lblSettings.Text = "M4A; 16-bit; " & frmMain.cboM4ASampleRate.Text & "; " &
             frmMain.cboM4AChannels.Text & "; VBR Quality: " & frmMain.tbM4AQuality.Value
        End If
    End Sub

    Private Sub setAUAttributes()
        lblSettings.Text = "AU PCM; 16-bit; 44,100 Hz; Stereo"
    End Sub

    Private Sub setOGGAttributes()
        If frmMain.rbOGGBitrate.Checked = True Then
            lblSettings.Text = "OGG; 16-bit; " & frmMain.cboOGGSampleRate.Text & "; " &
             frmMain.cboOGGChannels.Text & "; CBR: " & frmMain.cboOGGBitrate.Text
        End If
        If frmMain.rbOGGQuality.Checked = True Then
            lblSettings.Text = "OGG; 16-bit; " & frmMain.cboOGGSampleRate.Text & "; " &
             frmMain.cboOGGChannels.Text & "; VBR Quality: " & frmMain.tbOGGQuality.Value
        End If
    End Sub

    Private Sub setWAVAttributes()
        ' Every part of the WAV line comes from the user's combo boxes, unlike AIFF and AU, whose
        ' text is fixed.
        lblSettings.Text = "WAV " & frmMain.cboWAVCodec.Text & "; " & frmMain.cboWAVSampleRate.Text & "; " &
         frmMain.cboWAVSampleSize.Text & "; " & frmMain.cboWAVChannels.Text & "; " & frmMain.cboWAVBitrate.Text
    End Sub

    Private Sub setFLACAttributes()
        lblSettings.Text = frmMain.lstFLAC.Text
    End Sub

    Private Sub ReadAudioCDInfo(ByVal InpFile As String)
        ' The shared status and tag fields are reset first, so nothing left over from the previous
        ' file is reused, and no earlier "done" ends the waits below.
        indriveindex = 0
        strConversionStatus = ""
        strCDDBStatus = ""
        strAudioInfoTitle = ""
        strAudioInfoYear = ""
        strAudioInfoAlbum = ""
        strAudioInfoArtist = ""
        strAudioInfoTrack = ""
        strAudioInfoComment = ""
        strAudioInfoGenre = ""
        strAudioFormatString = ""
        strLoadingStatus = ""
        m_currTrackIndex = 0
        iTrackIndex = 0
        m_bCddbInfoAvailable = False
        ' Amp3dj1 is set up against this form's window handle before any drive or CDDB call.
        Amp3dj1.InitDJSystem(1, Handle, 0, 0, 0, 0)
        Amp3dj1.EnableCdMonitor(AMP3DJLib.enumBoolean.BOOL_TRUE)
        Dim nErr As AMP3DJLib.enumErrorCodes
        Dim icount As Integer
        Dim nDrives As Integer = Amp3dj1.GetCdDrivesCount
        If nDrives = 0 Then
            strLoadingStatus = "done"
            Exit Sub
        End If
        For icount = 0 To nDrives - icount
            ' The drive is matched by comparing the input path's first letter with each drive
            ' letter, ignoring case.
            If UCase(Mid(InpFile, 1, 1)) = UCase(Amp3dj1.GetCdDriveLetter(icount)) Then
                indriveindex = icount
            End If
        Next icount
        Amp3dj1.EnableCdMonitor(AMP3DJLib.enumBoolean.BOOL_TRUE)
        Dim slabel As String = frmMain.FilePart(InpFile, "NameOnly")
        ' The track number comes after the fifth character of the name, with one leading zero
        ' removed; for example "Track05" gives "05" and then "5". A name under five characters
        ' throws, and ConvertNOW's handler at L0 then ends the run.
        slabel = slabel.Substring(5)
        If Mid(slabel, 1, 1) = "0" Then slabel = slabel.Substring(1)
        iTrackIndex = slabel
        nErr = Amp3dj1.CddbRequestServersList()
        ' A negative result marks the lookup as failed, so the wait below exits at once, closes
        ' the sound and returns without an album request.
        If nErr < 0 Then
            strCDDBStatus = "zero"
            m_bCddbInfoAvailable = False
        End If
        ' This method only ever sets "zero", so the loop ends early only when the request failed;
        ' otherwise it relies on the status changing while DoEvents processes messages.
        While True
            If strCDDBStatus = "done" Then Exit While
            If strCDDBStatus = "zero" Then
                strLoadingStatus = "done"
                Amp3dj1.StopSound(0)
                Amp3dj1.CloseSound(0)
                Exit Sub
            End If
            Application.DoEvents()
        End While
        ' The status is cleared before the album request so the "done" from the server-list step
        ' cannot end the second wait early.
        strCDDBStatus = ""
        Amp3dj1.CddbRequestAlbumInfo(indriveindex, 0)
        While True
            If strCDDBStatus = "done" Then Exit While
            If strCDDBStatus = "zero" Then
                strLoadingStatus = "done"
                Amp3dj1.StopSound(0)
                Amp3dj1.CloseSound(0)
                Exit Sub
            End If
            Application.DoEvents()
        End While
        Amp3dj1.SetSmoothingTimeLength(0, 0, 0)
        ' The file is loaded into player slot 0; the sound in that slot is stopped and closed at
        ' the end.
        If Amp3dj1.LoadSound(0, InpFile) Then
            strLoadingStatus = "done"
        Else
            strLoadingStatus = "done"
        End If
        While True
            If strLoadingStatus = "done" Then Exit While
            Application.DoEvents()
        End While
        Delay(2)
        Amp3dj1.StopSound(0)
        Amp3dj1.CloseSound(0)
    End Sub

    Private Sub ReadAudioInfo(ByVal InpFile As String)
        ' Clearing the tag fields keeps values from the previous file from being reused when this
        ' file gives none.
        strConversionStatus = ""
        strAudioInfoTitle = ""
        strAudioInfoYear = ""
        strAudioInfoAlbum = ""
        strAudioInfoArtist = ""
        strAudioInfoTrack = ""
        strAudioInfoComment = ""
        strAudioInfoGenre = ""
        strAudioFormatString = ""
        strLoadingStatus = ""
        Amp3dj1.InitDJSystem(1, Handle, 0, 0, 0, 0)
        Amp3dj1.SetSmoothingTimeLength(0, 0, 0)
        If Amp3dj1.LoadSound(0, InpFile) Then
            strLoadingStatus = "done"
        Else
            strLoadingStatus = "done"
        End If
        While True
            If strLoadingStatus = "done" Then Exit While
            Application.DoEvents()
        End While
        Delay(2)
        Amp3dj1.StopSound(0)
        Amp3dj1.CloseSound(0)
    End Sub

    Private Sub ConvertNOW()
        ' Any run-time error, including one raised inside ReadAudioCDInfo or ReadAudioInfo, jumps
        ' to L0, so the run still ends with the status "done" and the form hidden.
        On Error GoTo L0

        frmMain.isConversionProgress = True
        Dim strInputFile As String = frmMain.txtFile.Text
        ProgressBar1.Value = 0
        getOutputExtension() ' set attributes too

        ' CD tracks (.cda) get the CDDB lookup; other inputs have their tags read only when the
        ' target is MP3, M4A or OGG and that format's tag box is checked.
        If LCase(frmMain.FilePart(strInputFile, "ExtOnly")) = "cda" Then
            If frmMain.chkCDACDDB.Checked = True Then
                ReadAudioCDInfo(strInputFile)
            End If
        Else
            Select Case frmMain.lblCmdID.Text
                Case "Option 100"
                    If frmMain.chkMP3Tag.Checked = True Then
                        ReadAudioInfo(strInputFile)
                    End If
                Case "Option 1"
                    If frmMain.chkM4ATag.Checked = True Then
                        ReadAudioInfo(strInputFile)
                    End If
                Case "Option 10" ' ogg
                    If frmMain.chkOGGTag.Checked = True Then
                        ReadAudioInfo(strInputFile)
                    End If
            End Select
        End If
        ' The output folder is created if it does not exist yet.
        If IO.Directory.Exists(frmMain.txtDirectory.Text) Then
        Else
            IO.Directory.CreateDirectory(frmMain.txtDirectory.Text)
        End If

        ' The flags are cleared before loading, so a cancel from an earlier run does not hide this
        ' run's error messages.
        frmMain.flgCancel = False : IsFrmTrialisShow = False : frmMain.canShowBuy = False
        ActiveSoundEditor1.InitEditor(Handle)
        ' Any sound still held by the editor is closed before the new file is loaded.
        ActiveSoundEditor1.CloseSound()
        ActiveSoundEditor1.SetLoadingMode(0)
        Dim nErr As ACTIVESOUNDEDITORLib.enumErrorCodes
        nErr = ActiveSoundEditor1.LoadSound(strInputFile)
        ' A non-zero code means the load never started, so no editor event will set the status and
        ' the wait is skipped.
        If nErr Then
            If frmMain.flgCancel = False Then
                MsgBox("Cannot load file " & strInputFile & " due to error!")
            End If
        Else
            ' The status becomes "done" only from SoundLoadingDone on failure or from
            ' SoundExportDone; DoEvents lets those events run.
            While True
                If strConversionStatus = "done" Then Exit While
                Application.DoEvents()
            End While
        End If
L0:
        ' Errors are ignored from here on so the window is always put away. It is hidden, not
        ' closed: ConvertToAudio reads this same form's status next, and shows it for the next file.
        On Error Resume Next
        strConversionStatus = "done"
        ProgressBar1.Value = 0
        Hide()
    End Sub

    Private Sub ActiveSoundEditor1_SoundExportDone(ByVal sender As Object, ByVal e As AxACTIVESOUNDEDITORLib._DActiveSoundEditorEvents_SoundExportDoneEvent) Handles ActiveSoundEditor1.SoundExportDone
        ' A non-zero result is a failure; both branches set "done", which ends ConvertNOW's wait.
        If e.nResult Then
            If frmMain.flgCancel = False Then
                MsgBox("Conversion failed!")
            End If
            ActiveSoundEditor1.CloseSound()
            ProgressBar1.Value = 0
            strConversionStatus = "done"
        Else
            strConversionStatus = "done"
            ProgressBar1.Value = ProgressBar1.Maximum
        End If
    End Sub

    Private Sub ActiveSoundEditor1_SoundExportPerc(ByVal sender As Object, ByVal e As AxACTIVESOUNDEDITORLib._DActiveSoundEditorEvents_SoundExportPercEvent) Handles ActiveSoundEditor1.SoundExportPerc
        ' Loading has already filled the bar to 100, so export is offset by 100; for example 40%
        ' export sets the bar to 140.
        ProgressBar1.Value = e.nPercentage + 100
    End Sub

    Private Sub ActiveSoundEditor1_SoundExportStarted(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActiveSoundEditor1.SoundExportStarted
        strConversionStatus = "Saving"
    End Sub

    Private Sub ActiveSoundEditor1_SoundLoadingDone(ByVal sender As Object, ByVal e As AxACTIVESOUNDEDITORLib._DActiveSoundEditorEvents_SoundLoadingDoneEvent) Handles ActiveSoundEditor1.SoundLoadingDone
        ' On failure, the sound is closed and the status set to "done"; on success, the export
        ' starts, and its events later end the run.
        If e.bResult = ACTIVESOUNDEDITORLib.enumBoolean.BOOL_FALSE Then
            If frmMain.flgCancel = False Then
                MsgBox("File not supported!")
            End If
            strConversionStatus = "done"
            ActiveSoundEditor1.CloseSound()
            ProgressBar1.Value = 0
        Else
            ProgressBar1.Value = 100
            ExportAudioAs()
        End If
    End Sub
    Private Sub ActiveSoundEditor1_SoundLoadingPerc(ByVal sender As Object, ByVal e As AxACTIVESOUNDEDITORLib._DActiveSoundEditorEvents_SoundLoadingPercEvent) Handles ActiveSoundEditor1.SoundLoadingPerc
        ' When the bar reads 100, any later loading percentage is ignored, so it cannot pull the
        ' bar back.
        If ProgressBar1.Value = 100 Then Exit Sub
        ProgressBar1.Value = e.nPercentage
    End Sub

#End Region '"Forms & Methods"

End Class
