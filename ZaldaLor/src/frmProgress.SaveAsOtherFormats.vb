' Exports the sound loaded in ActiveSoundEditor1 to OGG Vorbis, AU, WAV, AIFF, WMA or FLAC, with
' one routine per format. Each routine reads its options from frmMain controls and maps combo or
' list indexes to a sample rate, a channel count and an encoder mode. It turns the EdCutBegin and
' EdCutEnd percentages into a start and end time, takes the target path from getOutputFilename,
' sets EncodeFormats.FormatToUse and ends with one ExportToFile call. The encoder properties are
' set before that call because ExportToFile is the step that writes the file. The OGG routine also
' rewrites the shared strAudioInfo tag strings.
Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds an OggVorbis export from the OGG settings on frmMain. The sample-rate combo picks the
    ''' rate, the mode radios pick between a kbps value taken from a table and the quality trackbar
    ''' value, and the channel combo picks mono with downmix or stereo. All of these, plus the tag
    ''' strings, are folded into the encoder's CustomString before the export.
    ''' </summary>
    Private Sub SaveAsOGG()
        Dim ll_starttime As Long
        Dim ll_bitrate As Long
        Dim ll_endtime As Long
        Dim ll_channels As Long
        Dim ll_samplerate As Long
        Dim str_downmix As String
        ' The sample-rate index chooses both ll_samplerate and which bitrate table applies. Each
        ' rate offers a different number of choices: index 0 (48,000 Hz) has eight and index 8
        ' (8,000 Hz) has two. The same cboOGGBitrate index therefore means a different kbps at
        ' each rate. A bitrate index with no matching Case leaves ll_bitrate at 0.
        Select Case frmMain.cboOGGSampleRate.SelectedIndex
            Case Is = 0         '48,000 Hz
                ll_samplerate = 48000
                ' The tables are consulted only in constant-bitrate mode. In quality mode
                ' ll_bitrate stays 0 here and is set from the trackbar further down.
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 160
                            Case Is = 1
                                ll_bitrate = 128
                            Case Is = 2
                                ll_bitrate = 112
                            Case Is = 3
                                ll_bitrate = 96
                            Case Is = 4
                                ll_bitrate = 80
                            Case Is = 5
                                ll_bitrate = 64
                            Case Is = 6
                                ll_bitrate = 56
                            Case Is = 7
                                ll_bitrate = 48
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 320
                            Case Is = 1
                                ll_bitrate = 256
                            Case Is = 2
                                ll_bitrate = 224
                            Case Is = 3
                                ll_bitrate = 192
                            Case Is = 4
                                ll_bitrate = 160
                            Case Is = 5
                                ll_bitrate = 128
                            Case Is = 6
                                ll_bitrate = 112
                            Case Is = 7
                                ll_bitrate = 96
                        End Select
                    End If
                End If
            Case Is = 1         '44,100 Hz
                ll_samplerate = 44100
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 128
                            Case Is = 1
                                ll_bitrate = 112
                            Case Is = 2
                                ll_bitrate = 96
                            Case Is = 3
                                ll_bitrate = 80
                            Case Is = 4
                                ll_bitrate = 64
                            Case Is = 5
                                ll_bitrate = 56
                            Case Is = 6
                                ll_bitrate = 48
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 256
                            Case Is = 1
                                ll_bitrate = 224
                            Case Is = 2
                                ll_bitrate = 192
                            Case Is = 3
                                ll_bitrate = 160
                            Case Is = 4
                                ll_bitrate = 128
                            Case Is = 5
                                ll_bitrate = 112
                            Case Is = 6
                                ll_bitrate = 96
                        End Select
                    End If
                End If
            Case Is = 2         '32,000 Hz
                ll_samplerate = 32000
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 112
                            Case Is = 1
                                ll_bitrate = 96
                            Case Is = 2
                                ll_bitrate = 80
                            Case Is = 3
                                ll_bitrate = 64
                            Case Is = 4
                                ll_bitrate = 56
                            Case Is = 5
                                ll_bitrate = 48
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 224
                            Case Is = 1
                                ll_bitrate = 192
                            Case Is = 2
                                ll_bitrate = 160
                            Case Is = 3
                                ll_bitrate = 128
                            Case Is = 4
                                ll_bitrate = 112
                            Case Is = 5
                                ll_bitrate = 96
                        End Select
                    End If
                End If
            ' At 24,000 Hz the mono list runs 80, 56, 48, 40 and has no 64, so index 1 here is 56
            ' kbps, not 64.
            Case Is = 3         '24,000 Hz
                ll_samplerate = 24000
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 80
                            Case Is = 1
                                ll_bitrate = 56
                            Case Is = 2
                                ll_bitrate = 48
                            Case Is = 3
                                ll_bitrate = 40
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 160
                            Case Is = 1
                                ll_bitrate = 112
                            Case Is = 2
                                ll_bitrate = 96
                            Case Is = 3
                                ll_bitrate = 80
                        End Select
                    End If
                End If
            Case Is = 4         '22,050 Hz
                ll_samplerate = 22050
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 80
                            Case Is = 1
                                ll_bitrate = 64
                            Case Is = 2
                                ll_bitrate = 56
                            Case Is = 3
                                ll_bitrate = 48
                            Case Is = 4
                                ll_bitrate = 40
                            Case Is = 5
                                ll_bitrate = 32
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 160
                            Case Is = 1
                                ll_bitrate = 128
                            Case Is = 2
                                ll_bitrate = 112
                            Case Is = 3
                                ll_bitrate = 96
                            Case Is = 4
                                ll_bitrate = 80
                            Case Is = 5
                                ll_bitrate = 64
                        End Select
                    End If
                End If
            Case Is = 5         '16,000 Hz
                ll_samplerate = 16000
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 80
                            Case Is = 1
                                ll_bitrate = 64
                            Case Is = 2
                                ll_bitrate = 56
                            Case Is = 3
                                ll_bitrate = 48
                            Case Is = 4
                                ll_bitrate = 40
                            Case Is = 5
                                ll_bitrate = 32
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 160
                            Case Is = 1
                                ll_bitrate = 128
                            Case Is = 2
                                ll_bitrate = 112
                            Case Is = 3
                                ll_bitrate = 96
                            Case Is = 4
                                ll_bitrate = 80
                            Case Is = 5
                                ll_bitrate = 64
                        End Select
                    End If
                End If
            Case Is = 6         '12,000 Hz
                ll_samplerate = 12000
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 40
                            Case Is = 1
                                ll_bitrate = 32
                            Case Is = 2
                                ll_bitrate = 24
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 80
                            Case Is = 1
                                ll_bitrate = 64
                            Case Is = 2
                                ll_bitrate = 48
                        End Select
                    End If
                End If
            Case Is = 7         '11,025 Hz
                ll_samplerate = 11025
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 40
                            Case Is = 1
                                ll_bitrate = 32
                            Case Is = 2
                                ll_bitrate = 24
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 80
                            Case Is = 1
                                ll_bitrate = 64
                            Case Is = 2
                                ll_bitrate = 48
                        End Select
                    End If
                End If
            ' The 8,000 Hz block offers only two bitrates per channel mode: 16 or 8 mono, and 32
            ' or 16 stereo.
            Case Is = 8         '8,000 Hz
                ll_samplerate = 8000
                If frmMain.rbOGGBitrate.Checked = True Then
                    ' constant rate bitrate
                    If frmMain.cboOGGChannels.SelectedIndex = 0 Then
                        ' mono
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 16
                            Case Is = 1
                                ll_bitrate = 8
                        End Select
                    Else
                        ' stereo
                        Select Case frmMain.cboOGGBitrate.SelectedIndex
                            Case Is = 0
                                ll_bitrate = 32
                            Case Is = 1
                                ll_bitrate = 16
                        End Select
                    End If
                End If
        End Select
        ' Index 0 gives one channel and adds the --downmix switch to the encoder string. Index 1
        ' gives two channels and an empty switch. ll_channels is also passed straight to
        ' ExportToFile.
        Select Case frmMain.cboOGGChannels.SelectedIndex
            Case Is = 0
                ll_channels = 1
                str_downmix = "--downmix"
            Case Is = 1
                ll_channels = 2
                str_downmix = ""
        End Select
        ' Quality mode reuses ll_bitrate to carry the trackbar value, which is then written after
        ' --quality instead of --bitrate. Any table value chosen above is overwritten here.
        If frmMain.rbOGGQuality.Checked = True Then
            ll_bitrate = frmMain.tbOGGQuality.Value
        End If
        Dim str_filename As String = getOutputFilename()
        ' The cut sliders are percentages of the sound's length. At 0 and 100 the whole sound is
        ' requested with a start of 0 and an end of -1.
        If frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100 Then
            ll_starttime = 0
            ll_endtime = -1
        End If
        ' An end slider at 100 always passes -1 rather than the full duration, whatever the begin
        ' slider says.
        If frmMain.EdCutEnd.Value = 100 Then ll_endtime = -1
        ' The begin percentage scales GetSoundDuration and is stored in a Long. For example, with
        ' a duration of 1000 and a begin slider at 25, ll_starttime is 1000 * 0.25 = 250. The end
        ' time below is worked out the same way.
        If frmMain.EdCutBegin.Value > 0 Then
            ll_starttime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100)
        End If
        If frmMain.EdCutEnd.Value < 100 Then
            ll_endtime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100)
        End If
        ' The format is selected before the OGG-specific properties, which are set further down.
        ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_OGG  ' OggVorbis format
        ' The strAudioInfo strings are not locals, so blanking them here changes them for any
        ' later code that reads them. Only this routine clears them.
        If frmMain.chkOGGTag.Checked = False Then
            strAudioInfoYear = ""
            strAudioInfoAlbum = ""
            strAudioInfoArtist = ""
            strAudioInfoTrack = ""
            strAudioInfoGenre = ""
            strAudioInfoTitle = ""
            strAudioInfoComment = ""
        Else
            ' Album, artist, title and comment go through ReplaceQuoteString before being placed
            ' between quotes in CustomString. Year, track and genre are used exactly as stored.
            strAudioInfoAlbum = ReplaceQuoteString(strAudioInfoAlbum)
            strAudioInfoArtist = ReplaceQuoteString(strAudioInfoArtist)
            strAudioInfoTitle = ReplaceQuoteString(strAudioInfoTitle)
            strAudioInfoComment = ReplaceQuoteString(strAudioInfoComment)
            ' Truncation runs after ReplaceQuoteString, so each limit applies to the replaced
            ' text. Mid(s, 1, n) keeps the first n characters; for example, a 100-character title
            ' keeps 95.
            If (strAudioInfoArtist.Length > 60) Then strAudioInfoArtist = Mid(strAudioInfoArtist, 1, 60)
            If (strAudioInfoTitle.Length > 95) Then strAudioInfoTitle = Mid(strAudioInfoTitle, 1, 95)
            If (strAudioInfoAlbum.Length > 70) Then strAudioInfoAlbum = Mid(strAudioInfoAlbum, 1, 70)
            If (strAudioInfoComment.Length > 29) Then strAudioInfoComment = Mid(strAudioInfoComment, 1, 29)
        End If
        ' Both branches set EncodeMode 2 and give Quality the sample rate. They differ only in the
        ' switch written before ll_bitrate: --bitrate for the kbps tables, --quality for the
        ' trackbar value.
        If frmMain.rbOGGBitrate.Checked Then
            ActiveSoundEditor1.EncodeFormats.OGG.EncodeMode = 2
            ActiveSoundEditor1.EncodeFormats.OGG.Quality = ll_samplerate
            ' The string joins the rate switch, the downmix switch and the title, album, artist,
            ' track number, genre and date tags, each quoted. The comment tag is cleaned and
            ' truncated above but is not part of this string.
            ActiveSoundEditor1.EncodeFormats.OGG.CustomString = "--bitrate " + ll_bitrate.ToString + """" + _
                str_downmix + """ --title """ + strAudioInfoTitle + """ --album """ + strAudioInfoAlbum + _
                """ --artist """ + strAudioInfoArtist + """ --tracknum """ + strAudioInfoTrack + """ --genre """ + _
                strAudioInfoGenre + """ --date """ + strAudioInfoYear + """"
        Else
            ActiveSoundEditor1.EncodeFormats.OGG.EncodeMode = 2
            ActiveSoundEditor1.EncodeFormats.OGG.Quality = ll_samplerate
            ActiveSoundEditor1.EncodeFormats.OGG.CustomString = "--quality " + ll_bitrate.ToString + """" + _
                str_downmix + """ --title """ + strAudioInfoTitle + """ --album """ + strAudioInfoAlbum + _
                """ --artist """ + strAudioInfoArtist + """ --tracknum """ + strAudioInfoTrack + """ --genre """ + _
                strAudioInfoGenre + """ --date """ + strAudioInfoYear + """"
        End If
        ' ll_samplerate and ll_channels go to the export along with the range computed from the
        ' cut sliders.
        ActiveSoundEditor1.ExportToFile(ll_samplerate, ll_channels, 0, _
            ll_starttime, ll_endtime, str_filename)
    End Sub

    ''' <summary>
    ''' Exports the chosen range as AU with fixed settings and no user options for this format:
    ''' 44,100 Hz, two channels and signed 16-bit PCM.
    ''' </summary>
    Private Sub SaveAsAU()
        Dim ll_starttime As Long
        Dim ll_endtime As Long
        Dim ll_samplerate As Long = 44100
        Dim ll_channels As Long = 2
        Dim str_filename As String = getOutputFilename()
        ' Same percentage-to-time conversion as the other routines. For example, an end slider at
        ' 50 on a duration of 600 gives an end time of 300.
        If frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100 Then
            ll_starttime = 0
            ll_endtime = -1
        End If
        If frmMain.EdCutEnd.Value = 100 Then ll_endtime = -1
        If frmMain.EdCutBegin.Value > 0 Then
            ll_starttime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100)
        End If
        If frmMain.EdCutEnd.Value < 100 Then
            ll_endtime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100)
        End If

        ' The format is chosen before its encode mode, and both are set before ExportToFile runs.
        ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_AU    ' AU audio format
        ActiveSoundEditor1.EncodeFormats.AU.EncodeMode = ACTIVESOUNDEDITORLib.enumAUEncodeModes.AU_ENCODE_PCM_S16
        ActiveSoundEditor1.ExportToFile(ll_samplerate, ll_channels, 0, _
            ll_starttime, ll_endtime, str_filename)
    End Sub

    ''' <summary>
    ''' Exports the chosen range as WAV. The codec combo decides the encode mode and also how the
    ''' sample-rate combo index is read, then the channel combo and the cut sliders complete the
    ''' ExportToFile arguments.
    ''' </summary>
    Private Sub SaveAsWAV()
        Dim ll_starttime As Long
        Dim ll_endtime As Long
        Dim ll_channels As Long
        Dim ll_samplerate As Long
        ' FormatToUse is set first here, unlike the other routines, because the WAV encode mode is
        ' set inside the codec Select below.
        ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_WAV ' Microsoft WAV format
        ' The codec index maps to an encode mode: uncompressed uses 0 to 3 by sample size, GSM
        ' 6.10 uses 6, A-law 5, U-law 7, IMA ADPCM 9 and Microsoft ADPCM 8.
        Select Case frmMain.cboWAVCodec.SelectedIndex
            Case Is = 0 ' Audio Uncompressed
                ' Sample-size indexes 0 to 3 map directly to encode modes 0 to 3 (8, 16, 24 and 32
                ' bits). Any other index leaves the mode as it was.
                If frmMain.cboWAVSampleSize.SelectedIndex = 0 Then
                    '8 bits
                    ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 0
                End If
                If frmMain.cboWAVSampleSize.SelectedIndex = 1 Then
                    '16 bits
                    ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 1
                End If
                If frmMain.cboWAVSampleSize.SelectedIndex = 2 Then
                    '24 bits
                    ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 2
                End If
                If frmMain.cboWAVSampleSize.SelectedIndex = 3 Then
                    '32 bits
                    ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 3
                End If
                ' Uncompressed audio offers nine rates from 48,000 Hz down to 8,000 Hz. Index 1
                ' here is 44,100 Hz.
                Select Case frmMain.cboWAVSampleRate.SelectedIndex
                    Case Is = 0
                        ll_samplerate = 48000
                    Case Is = 1
                        ll_samplerate = 44100
                    Case Is = 2
                        ll_samplerate = 32000
                    Case Is = 3
                        ll_samplerate = 24000
                    Case Is = 4
                        ll_samplerate = 22050
                    Case Is = 5
                        ll_samplerate = 16000
                    Case Is = 6
                        ll_samplerate = 12000
                    Case Is = 7
                        ll_samplerate = 11025
                    Case Is = 8
                        ll_samplerate = 8000
                End Select
            Case Is = 1 ' Audio Compressed (GSM 6.10)
                ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 6
                ' Each compressed codec offers only four rates, so the same combo index means
                ' something else than for uncompressed audio. Index 1 is 22,050 Hz here but 44,100
                ' Hz above. A rate index with no matching Case leaves ll_samplerate at 0.
                Select Case frmMain.cboWAVSampleRate.SelectedIndex
                    Case Is = 0
                        ll_samplerate = 44100
                    Case Is = 1
                        ll_samplerate = 22050
                    Case Is = 2
                        ll_samplerate = 11025
                    Case Is = 3
                        ll_samplerate = 8000
                End Select
            Case Is = 2 ' Audio Compressed (CCITT A Law)
                ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 5
                Select Case frmMain.cboWAVSampleRate.SelectedIndex
                    Case Is = 0
                        ll_samplerate = 44100
                    Case Is = 1
                        ll_samplerate = 22050
                    Case Is = 2
                        ll_samplerate = 11025
                    Case Is = 3
                        ll_samplerate = 8000
                End Select
            Case Is = 3 ' Audio Compressed (CCITT U Law)
                ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 7
                Select Case frmMain.cboWAVSampleRate.SelectedIndex
                    Case Is = 0
                        ll_samplerate = 44100
                    Case Is = 1
                        ll_samplerate = 22050
                    Case Is = 2
                        ll_samplerate = 11025
                    Case Is = 3
                        ll_samplerate = 8000
                End Select
            Case Is = 4 ' Audio Compressed (IMA ADPCM)
                ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 9
                Select Case frmMain.cboWAVSampleRate.SelectedIndex
                    Case Is = 0
                        ll_samplerate = 44100
                    Case Is = 1
                        ll_samplerate = 22050
                    Case Is = 2
                        ll_samplerate = 11025
                    Case Is = 3
                        ll_samplerate = 8000
                End Select
            Case Is = 5 ' Audio Compressed (Microsoft ADPCM)
                ActiveSoundEditor1.EncodeFormats.WAV.EncodeMode = 8
                Select Case frmMain.cboWAVSampleRate.SelectedIndex
                    Case Is = 0
                        ll_samplerate = 44100
                    Case Is = 1
                        ll_samplerate = 22050
                    Case Is = 2
                        ll_samplerate = 11025
                    Case Is = 3
                        ll_samplerate = 8000
                End Select
        End Select
        ' Index 0 gives mono and index 1 gives stereo. Any other index leaves ll_channels at 0.
        Select Case frmMain.cboWAVChannels.SelectedIndex
            Case Is = 0 ' mono
                ll_channels = 1
            Case Is = 1 ' stereo
                ll_channels = 2
        End Select
        Dim str_filename As String = getOutputFilename()
        If frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100 Then
            ll_starttime = 0
            ll_endtime = -1
        End If
        If frmMain.EdCutEnd.Value = 100 Then ll_endtime = -1
        If frmMain.EdCutBegin.Value > 0 Then
            ll_starttime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100)
        End If
        If frmMain.EdCutEnd.Value < 100 Then
            ll_endtime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100)
        End If
        ' The codec-dependent rate and the channel count chosen above go to the export together
        ' with the cut range.
        ActiveSoundEditor1.ExportToFile(ll_samplerate, ll_channels, 0, _
            ll_starttime, ll_endtime, str_filename)
    End Sub


    ''' <summary>
    ''' Exports the chosen range as AIFF with the same fixed settings as AU: 44,100 Hz, stereo and
    ''' signed 16-bit PCM.
    ''' </summary>
    Private Sub SaveAsAIFF()
        Dim ll_starttime As Long
        Dim ll_endtime As Long
        Dim ll_samplerate As Long = 44100
        Dim ll_channels As Long = 2
        Dim str_filename As String = getOutputFilename()
        If frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100 Then
            ll_starttime = 0
            ll_endtime = -1
        End If
        If frmMain.EdCutEnd.Value = 100 Then ll_endtime = -1
        If frmMain.EdCutBegin.Value > 0 Then
            ll_starttime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100)
        End If
        If frmMain.EdCutEnd.Value < 100 Then
            ll_endtime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100)
        End If
        ' Format first, then its encode mode, and only then the export.
        ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_AIFF    ' AIFF audio format
        ActiveSoundEditor1.EncodeFormats.AIFF.EncodeMode = ACTIVESOUNDEDITORLib.enumAIFFEncodeModes.AIFF_ENCODE_PCM_S16
        ActiveSoundEditor1.ExportToFile(ll_samplerate, ll_channels, 0, _
            ll_starttime, ll_endtime, str_filename)
    End Sub

    ''' <summary>
    ''' Exports the chosen range as WMA with the profile of the lstWMA entry. lstWMA lists the
    ''' standard profiles of lstWMAStandard first, then the Pro profiles of lstWMAPro, so an index
    ''' past the standard ones picks a Pro profile.
    ''' </summary>
    Private Sub SaveAsWMA()
        Dim ll_starttime As Long
        Dim ll_endtime As Long
        Dim ll_samplerate As Integer
        Dim ll_channels As Short
        Dim ll_bits As Short
        Dim ll_info As Integer
        Dim nEncodeMode As ACTIVESOUNDEDITORLib.enumWmaEncodeModes
        ' nProfile starts as the position in the combined lstWMA list and is reduced to a position
        ' within the Pro list when it points past the standard entries.
        Dim nProfile As Short = frmMain.lstWMA.SelectedIndex
        ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_WMA    ' WMA format
        ' ll_samplerate and ll_channels are passed to the profile-info call here and then on to
        ' ExportToFile, so the export uses whatever this call leaves in them. The Pro call also
        ' takes ll_bits.
        If nProfile < lstWMAStandard.Items.Count Then
            ActiveSoundEditor1.EncodeFormats.WMA.GetEncodingProfileInfo(nProfile, ll_samplerate, ll_channels, ll_info, nEncodeMode)
            ActiveSoundEditor1.EncodeFormats.WMA.EncodeMode = ACTIVESOUNDEDITORLib.enumWmaEncodeModes.WMA_ENCODE_PROFILE_STD
        Else
            ' Rebases the index into the Pro list. For example, with 10 standard profiles, lstWMA
            ' entry 12 becomes Pro profile 2.
            nProfile = nProfile - lstWMAStandard.Items.Count
            ActiveSoundEditor1.EncodeFormats.WMA.GetEncodingProfileProInfo(nProfile, ll_samplerate, ll_channels, ll_bits, ll_info, nEncodeMode)
            ActiveSoundEditor1.EncodeFormats.WMA.EncodeMode = ACTIVESOUNDEDITORLib.enumWmaEncodeModes.WMA_ENCODE_PROFILE_PRO
        End If
        ' ProfileIndex receives the index within the list that EncodeMode selected: the raw index
        ' for a standard profile, the rebased one for Pro.
        ActiveSoundEditor1.EncodeFormats.WMA.ProfileIndex = nProfile
        Dim str_filename As String = getOutputFilename()
        If frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100 Then
            ll_starttime = 0
            ll_endtime = -1
        End If
        If frmMain.EdCutEnd.Value = 100 Then ll_endtime = -1
        If frmMain.EdCutBegin.Value > 0 Then
            ll_starttime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100)
        End If
        If frmMain.EdCutEnd.Value < 100 Then
            ll_endtime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100)
        End If
        ' The rate and channels reported for the profile go to the export with the cut range.
        ActiveSoundEditor1.ExportToFile(ll_samplerate, ll_channels, 0, _
            ll_starttime, ll_endtime, str_filename)
    End Sub

    ''' <summary>
    ''' Exports the chosen range as FLAC with the sample size, rate and channels of the lstFLAC
    ''' entry. lstFLAC runs through 8-, 16- and 24-bit, each over the nine rates from 48,000 Hz
    ''' down to 8,000 Hz, stereo before mono.
    ''' </summary>
    Private Sub SaveAsFLAC()
        Dim ll_starttime As Long
        Dim ll_endtime As Long
        ' The nine rates are in the same order as the lstFLAC entries within each bit-depth group.
        ' An entry picks its rate by position through (nEntry Mod 18) \ 2.
        Dim ll_samplerate() As Long = {48000, 44100, 32000, 24000, 22050, 16000, 12000, 11025, 8000}
        Dim ll_channels As Long = 2
        Dim nEntry As Integer = frmMain.lstFLAC.SelectedIndex
        ' Each rate has a stereo entry followed by a mono entry, so odd indexes are mono and even
        ' ones stay stereo.
        If nEntry Mod 2 = 1 Then ll_channels = 1
        ' Each bit depth covers 18 entries (9 rates times 2 channel modes), so integer division by
        ' 18 gives the FLAC encode mode on the next line.
        ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_FLAC    ' FLAC format
        ' 0 is 8-bit, 1 is 16-bit and 2 is 24-bit.
        ActiveSoundEditor1.EncodeFormats.FLAC.EncodeMode = nEntry \ 18
        Dim str_filename As String = getOutputFilename()
        If frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100 Then
            ll_starttime = 0
            ll_endtime = -1
        End If
        If frmMain.EdCutEnd.Value = 100 Then ll_endtime = -1
        If frmMain.EdCutBegin.Value > 0 Then
            ll_starttime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100)
        End If
        If frmMain.EdCutEnd.Value < 100 Then
            ll_endtime = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100)
        End If
        ' Traced for lstFLAC entry 23: 23 \ 18 = 1 (16-bit), 23 Mod 18 = 5, 5 \ 2 = 2 (32,000 Hz),
        ' and 23 is odd, so the export is mono.
        ActiveSoundEditor1.ExportToFile(ll_samplerate((nEntry Mod 18) \ 2), ll_channels, 0, _
            ll_starttime, ll_endtime, str_filename)
    End Sub

End Class
