' Keeps the audio-format option boxes consistent with each other and handles what happens after a
' conversion finishes. For WAV output, changing the codec refills the sample-rate list and sets
' defaults. Later changes to sample rate, channels or sample size go through a per-codec setter.
' Each setter turns the current combo-box indices into a fixed index in cboWAVBitrate. The OGG,
' AAC, M4A and MP3 boxes forward their changes to their own bitrate setters in the same way. Other
' handlers keep the MP3 VBR range and the cut range ordered. CheckLastAudioEvents starts Timer1,
' whose tick closes the form and ends the program.
Imports System.IO
Imports Microsoft.Win32
Imports System.Threading
Imports System.Diagnostics
Imports AxVBOLock.AxVBOLock
Imports AMP3DJLib
Imports ACTIVESOUNDEDITORLib


Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the PCM bitrate entry from three indices, in the order sample rate, then sample
    ''' size, then channels. The chosen entries range from 0 to 26, so cboWAVBitrate must hold at
    ''' least 27 items. Some combinations share an entry: at 48,000 Hz, stereo with sample size 0
    ''' and mono with sample size 1 both select 10. Worked example: rate 1, size 1, channels 1
    ''' selects 6, which is the PCM default set in cboWAVCodec_SelectedIndexChanged. An index of -1
    ''' or past the listed cases matches nothing and leaves the bitrate selection unchanged.
    ''' </summary>
    Private Sub setWAVPCM()
        ' The rate indices here refer to the nine-entry PCM list filled by
        ' cboWAVCodec_SelectedIndexChanged, which runs from 48,000 Hz at 0 down to 8,000 Hz at 8.
        Select Case cboWAVSampleRate.SelectedIndex
            Case 0
                'Sample Size = 0 / Channels = 0 (48000 Mono)
                'Sample Size = 0 / Channels = 1 (48000 Stereo)
                'Sample Size = 1 / Channels = 0 (48000 Mono)
                'Sample Size = 1 / Channels = 1 (48000 Stereo)
                'Sample Size = 2 / Channels = 0 (48000 Mono)
                'Sample Size = 2 / Channels = 1 (48000 Stereo)
                'Sample Size = 3 / Channels = 0 (48000 Mono)
                'Sample Size = 3 / Channels = 1 (48000 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        ' The two separate Ifs only react to channel indices 0 and 1, so any other
                        ' channel index leaves the bitrate untouched.
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 15
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 10
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 10
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 5
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 7
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 2
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 5
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 0
                        End If
                End Select
            Case 1
                'Sample Size = 0 / Channels = 0 (44100 Mono)
                'Sample Size = 0 / Channels = 1 (44100 Stereo)
                'Sample Size = 1 / Channels = 0 (44100 Mono)
                'Sample Size = 1 / Channels = 1 (44100 Stereo)
                'Sample Size = 2 / Channels = 0 (44100 Mono)
                'Sample Size = 2 / Channels = 1 (44100 Stereo)
                'Sample Size = 3 / Channels = 0 (44100 Mono)
                'Sample Size = 3 / Channels = 1 (44100 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 16
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 11
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 11
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 6
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 8
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 3
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 6
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 1
                        End If
                End Select
            Case 2
                'Sample Size = 0 / Channels = 0 (32000 Mono)
                'Sample Size = 0 / Channels = 1 (32000 Stereo)
                'Sample Size = 1 / Channels = 0 (32000 Mono)
                'Sample Size = 1 / Channels = 1 (32000 Stereo)
                'Sample Size = 2 / Channels = 0 (32000 Mono)
                'Sample Size = 2 / Channels = 1 (32000 Stereo)
                'Sample Size = 3 / Channels = 0 (32000 Mono)
                'Sample Size = 3 / Channels = 1 (32000 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 19
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 14
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 14
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 9
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 10
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 5
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 9
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 4
                        End If
                End Select
            Case 3
                'Sample Size = 0 / Channels = 0 (24000 Mono)
                'Sample Size = 0 / Channels = 1 (24000 Stereo)
                'Sample Size = 1 / Channels = 0 (24000 Mono)
                'Sample Size = 1 / Channels = 1 (24000 Stereo)
                'Sample Size = 2 / Channels = 0 (24000 Mono)
                'Sample Size = 2 / Channels = 1 (24000 Stereo)
                'Sample Size = 3 / Channels = 0 (24000 Mono)
                'Sample Size = 3 / Channels = 1 (24000 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 20
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 15
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 15
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 10
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 12
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 7
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 10
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 5
                        End If
                End Select
            Case 4
                'Sample Size = 0 / Channels = 0 (22050 Mono)
                'Sample Size = 0 / Channels = 1 (22050 Stereo)
                'Sample Size = 1 / Channels = 0 (22050 Mono)
                'Sample Size = 1 / Channels = 1 (22050 Stereo)
                'Sample Size = 2 / Channels = 0 (22050 Mono)
                'Sample Size = 2 / Channels = 1 (22050 Stereo)
                'Sample Size = 3 / Channels = 0 (22050 Mono)
                'Sample Size = 3 / Channels = 1 (22050 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 21
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 16
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 16
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 11
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 13
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 8
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 11
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 6
                        End If
                End Select
            Case 5
                'Sample Size = 0 / Channels = 0 (16000 Mono)
                'Sample Size = 0 / Channels = 1 (16000 Stereo)
                'Sample Size = 1 / Channels = 0 (16000 Mono)
                'Sample Size = 1 / Channels = 1 (16000 Stereo)
                'Sample Size = 2 / Channels = 0 (16000 Mono)
                'Sample Size = 2 / Channels = 1 (16000 Stereo)
                'Sample Size = 3 / Channels = 0 (16000 Mono)
                'Sample Size = 3 / Channels = 1 (16000 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 22
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 19
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 19
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 14
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 15
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 10
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 14
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 9
                        End If
                End Select
            Case 6
                'Sample Size = 0 / Channels = 0 (12000 Mono)
                'Sample Size = 0 / Channels = 1 (12000 Stereo)
                'Sample Size = 1 / Channels = 0 (12000 Mono)
                'Sample Size = 1 / Channels = 1 (12000 Stereo)
                'Sample Size = 2 / Channels = 0 (12000 Mono)
                'Sample Size = 2 / Channels = 1 (12000 Stereo)
                'Sample Size = 3 / Channels = 0 (12000 Mono)
                'Sample Size = 3 / Channels = 1 (12000 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 23
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 20
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 20
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 15
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 17
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 12
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 15
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 10
                        End If
                End Select
            Case 7
                'Sample Size = 0 / Channels = 0 (11025 Mono)
                'Sample Size = 0 / Channels = 1 (11025 Stereo)
                'Sample Size = 1 / Channels = 0 (11025 Mono)
                'Sample Size = 1 / Channels = 1 (11025 Stereo)
                'Sample Size = 2 / Channels = 0 (11025 Mono)
                'Sample Size = 2 / Channels = 1 (11025 Stereo)
                'Sample Size = 3 / Channels = 0 (11025 Mono)
                'Sample Size = 3 / Channels = 1 (11025 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 24
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 21
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 21
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 16
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 18
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 13
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 16
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 11
                        End If
                End Select
            Case 8
                'Sample Size = 0 / Channels = 0 (8000 Mono)
                'Sample Size = 0 / Channels = 1 (8000 Stereo)
                'Sample Size = 1 / Channels = 0 (8000 Mono)
                'Sample Size = 1 / Channels = 1 (8000 Stereo)
                'Sample Size = 2 / Channels = 0 (8000 Mono)
                'Sample Size = 2 / Channels = 1 (8000 Stereo)
                'Sample Size = 3 / Channels = 0 (8000 Mono)
                'Sample Size = 3 / Channels = 1 (8000 Stereo)
                Select Case cboWAVSampleSize.SelectedIndex
                    ' Mono with sample size 0 at 8,000 Hz selects 26, the highest entry this PCM
                    ' table uses.
                    Case 0
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 26
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 22
                        End If
                    Case 1
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 22
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 19
                        End If
                    Case 2
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 20
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 15
                        End If
                    Case 3
                        If cboWAVChannels.SelectedIndex = 0 Then
                            cboWAVBitrate.SelectedIndex = 19
                        End If
                        If cboWAVChannels.SelectedIndex = 1 Then
                            cboWAVBitrate.SelectedIndex = 14
                        End If
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' The rate indices here refer to the four-entry list (44,100, 22,050, 11,025 and 8,000 Hz)
    ''' that the codec handler builds for codecs 1 and 2. At every rate this picks the same entries
    ''' as setWAVPCM does at that rate with sample size index 0. For example, 22,050 Hz mono gives
    ''' 21 in both tables. The Else branch means any channel index other than 0, including -1, is
    ''' treated as stereo.
    ''' </summary>
    Private Sub setMicrosoftCCITT()
        Select Case cboWAVSampleRate.SelectedIndex
            Case 0
                'Sample Rate = 0 / Channels = 0 (Mono)
                'Sample Rate = 0 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    ' Worked example: rate 0 with channels 1 falls to the Else branch and gives
                    ' 11, which matches the default the codec handler sets for codecs 1 and 2.
                    cboWAVBitrate.SelectedIndex = 16
                Else
                    cboWAVBitrate.SelectedIndex = 11
                End If
            Case 1
                'Sample Rate = 1 / Channels = 0 (Mono)
                'Sample Rate = 1 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    cboWAVBitrate.SelectedIndex = 21
                Else
                    cboWAVBitrate.SelectedIndex = 16
                End If
            Case 2
                'Sample Rate = 2 / Channels = 0 (Mono)
                'Sample Rate = 2 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    cboWAVBitrate.SelectedIndex = 24
                Else
                    cboWAVBitrate.SelectedIndex = 21
                End If
            Case 3
                'Sample Rate = 3 / Channels = 0 (Mono)
                'Sample Rate = 3 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    cboWAVBitrate.SelectedIndex = 26
                Else
                    cboWAVBitrate.SelectedIndex = 22
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same four-entry rate list and the same mono/stereo split as setMicrosoftCCITT, but
    ''' with its own entries. At 44,100 Hz it picks 21 and 16, the same pair CCITT picks at 22,050
    ''' Hz. Its entries 27 and 29 at the two lowest rates are the highest bitrate indices chosen
    ''' anywhere in this file, so cboWAVBitrate needs at least 30 items for this codec.
    ''' </summary>
    Private Sub setMicrosoftADPCM()
        Select Case cboWAVSampleRate.SelectedIndex
            Case 0
                'Sample Rate = 0 / Channels = 0 (Mono)
                'Sample Rate = 0 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    cboWAVBitrate.SelectedIndex = 21
                Else
                    ' Rate 0 with stereo gives 16, which matches the default the codec handler
                    ' sets for codecs 3 and 5.
                    cboWAVBitrate.SelectedIndex = 16
                End If
            Case 1
                'Sample Rate = 1 / Channels = 0 (Mono)
                'Sample Rate = 1 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    cboWAVBitrate.SelectedIndex = 24
                Else
                    cboWAVBitrate.SelectedIndex = 21
                End If
            Case 2
                'Sample Rate = 2 / Channels = 0 (Mono)
                'Sample Rate = 2 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    cboWAVBitrate.SelectedIndex = 27
                Else
                    cboWAVBitrate.SelectedIndex = 24
                End If
            Case 3
                'Sample Rate = 3 / Channels = 0 (Mono)
                'Sample Rate = 3 / Channels = 1 (Stereo)
                If cboWAVChannels.SelectedIndex = 0 Then
                    cboWAVBitrate.SelectedIndex = 29
                Else
                    cboWAVBitrate.SelectedIndex = 26
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the WAV options for the newly chosen codec: sample-rate list first, then channels,
    ''' then sample size, then bitrate. Each SelectedIndex assignment can fire that box's change
    ''' handler. Those handlers already see the new codec index, so they run the matching setter.
    ''' The explicit bitrate assignment comes last, so it wins over any entry chosen by those
    ''' cascaded calls. A codec index outside 0 to 5 changes nothing.
    ''' </summary>
    Private Sub cboWAVCodec_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWAVCodec.SelectedIndexChanged
        Select Case cboWAVCodec.SelectedIndex
            Case 0
                'PCM (0123456789)
                cboWAVSampleRate.Items.Clear()
                cboWAVSampleRate.Items.Add("48,000 Hz")
                cboWAVSampleRate.Items.Add("44,100 Hz")
                cboWAVSampleRate.Items.Add("32,000 Hz")
                cboWAVSampleRate.Items.Add("24,000 Hz")
                cboWAVSampleRate.Items.Add("22,050 Hz")
                cboWAVSampleRate.Items.Add("16,000 Hz")
                cboWAVSampleRate.Items.Add("12,000 Hz")
                cboWAVSampleRate.Items.Add("11,025 Hz")
                cboWAVSampleRate.Items.Add("8,000 Hz")
                ' Choosing an item in the refilled list fires
                ' cboWAVSampleRate_SelectedIndexChanged, which runs setWAVPCM with the new codec
                ' already in place.
                cboWAVSampleRate.SelectedIndex = 1
                cboWAVChannels.Enabled = True
                cboWAVChannels.SelectedIndex = 1
                cboWAVSampleSize.Enabled = True
                cboWAVSampleSize.SelectedIndex = 1
                ' Rate 1, stereo and sample size 1 give entry 6 in setWAVPCM, so this line agrees
                ' with what the cascade produced.
                cboWAVBitrate.SelectedIndex = 6
            Case 1, 2
                'Microsoft CCITT ADPCM (AB) / ITU (2) CCITT Mu-Law (QA) / ITU (1)
                cboWAVSampleRate.Items.Clear()
                cboWAVSampleRate.Items.Add("44,100 Hz")
                cboWAVSampleRate.Items.Add("22,050 Hz")
                cboWAVSampleRate.Items.Add("11,025 Hz")
                cboWAVSampleRate.Items.Add("8,000 Hz")
                cboWAVSampleRate.SelectedIndex = 0
                cboWAVChannels.Enabled = True
                cboWAVChannels.SelectedIndex = 1
                cboWAVSampleSize.Enabled = False
                ' The sample-size box is disabled but still gets an index. A change here fires
                ' cboWAVSampleSize_SelectedIndexChanged, which runs setWAVPCM even for this codec.
                ' The bitrate line below therefore sets the final entry.
                cboWAVSampleSize.SelectedIndex = 0
                ' Entry 11 is what setMicrosoftCCITT gives for rate 0 with stereo.
                cboWAVBitrate.SelectedIndex = 11
            Case 4
                'GSM 6.10 (IP)
                cboWAVSampleRate.Items.Clear()
                cboWAVSampleRate.Items.Add("44,100 Hz")
                cboWAVSampleRate.Items.Add("22,050 Hz")
                cboWAVSampleRate.Items.Add("11,025 Hz")
                cboWAVSampleRate.Items.Add("8,000 Hz")
                cboWAVSampleRate.SelectedIndex = 0
                ' Channels are fixed at index 0 and disabled here.
                ' cboWAVChannels_SelectedIndexChanged has no case for codec 4, so a channel change
                ' never recomputes the bitrate for this codec.
                cboWAVChannels.Enabled = False
                cboWAVChannels.SelectedIndex = 0
                cboWAVSampleSize.Enabled = False
                cboWAVSampleSize.SelectedIndex = 1
                ' Entry 25 is set directly here. Later sample-rate changes for this codec go
                ' through setMicrosoftGSM.
                cboWAVBitrate.SelectedIndex = 25
            Case 3, 5
                'Microsoft ADPCM (MS)
                cboWAVSampleRate.Items.Clear()
                cboWAVSampleRate.Items.Add("44,100 Hz")
                cboWAVSampleRate.Items.Add("22,050 Hz")
                cboWAVSampleRate.Items.Add("11,025 Hz")
                cboWAVSampleRate.Items.Add("8,000 Hz")
                cboWAVSampleRate.SelectedIndex = 0
                cboWAVChannels.Enabled = True
                cboWAVChannels.SelectedIndex = 1
                cboWAVSampleSize.Enabled = False
                cboWAVSampleSize.SelectedIndex = 1
                ' Entry 16 is what setMicrosoftADPCM gives for rate 0 with stereo.
                cboWAVBitrate.SelectedIndex = 16

        End Select
    End Sub
    ''' <summary>
    ''' Sends a sample-rate change to the setter for the current codec. Codecs 1 and 2 share the
    ''' CCITT table, and codecs 3 and 5 share the ADPCM table. Any other codec index does nothing.
    ''' </summary>
    Private Sub cboWAVSampleRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWAVSampleRate.SelectedIndexChanged
        Select Case cboWAVCodec.SelectedIndex
            Case 0
                setWAVPCM()
            Case 1, 2
                setMicrosoftCCITT()
            Case 4
                setMicrosoftGSM()
            Case 3, 5
                setMicrosoftADPCM()
        End Select
    End Sub
    ''' <summary>
    ''' Uses the same routing as the sample-rate handler, except there is no case for codec 4, whose
    ''' channel box the codec handler disables.
    ''' </summary>
    Private Sub cboWAVChannels_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWAVChannels.SelectedIndexChanged
        Select Case cboWAVCodec.SelectedIndex
            Case 0
                setWAVPCM()
            Case 1, 2
                setMicrosoftCCITT()
            Case 3, 5
                setMicrosoftADPCM()
        End Select
    End Sub
    Private Sub cboWAVBitrate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWAVBitrate.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Always runs the PCM table whatever the codec. The sample-size box is enabled only for codec
    ''' 0, so users reach this only under PCM. Assignments made in cboWAVCodec_SelectedIndexChanged
    ''' still arrive here for every codec.
    ''' </summary>
    Private Sub cboWAVSampleSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboWAVSampleSize.SelectedIndexChanged
        setWAVPCM()
    End Sub

    ''' <summary>
    ''' For OGG, a change to either channels or sample rate recomputes the bitrate through
    ''' setOGGBitrate.
    ''' </summary>
    Private Sub cboOGGChannels_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOGGChannels.SelectedIndexChanged
        setOGGBitrate()
    End Sub
    Private Sub cboOGGSampleRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboOGGSampleRate.SelectedIndexChanged
        setOGGBitrate()
    End Sub

    ''' <summary>
    ''' For AAC, a change to either sample rate or channels recomputes the bitrate through
    ''' setAACBitrate.
    ''' </summary>
    Private Sub cboAACSampleRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAACSampleRate.SelectedIndexChanged
        setAACBitrate()
    End Sub
    Private Sub cboAACChannels_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboAACChannels.SelectedIndexChanged
        setAACBitrate()
    End Sub
    ''' <summary>
    ''' For M4A, a change to either sample rate or channels recomputes the bitrate through
    ''' setM4ABitrate.
    ''' </summary>
    Private Sub cboM4ASampleRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboM4ASampleRate.SelectedIndexChanged
        setM4ABitrate()
    End Sub
    Private Sub cboM4AChannels_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboM4AChannels.SelectedIndexChanged
        setM4ABitrate()
    End Sub
    ''' <summary>
    ''' For MP3, a change to either sample rate or channels recomputes the bitrate through
    ''' setMP3Bitrate.
    ''' </summary>
    Private Sub cboMP3SampleRate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMP3SampleRate.SelectedIndexChanged
        setMP3Bitrate()
    End Sub
    Private Sub cboMP3Channels_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMP3Channels.SelectedIndexChanged
        setMP3Bitrate()
    End Sub
    ''' <summary>
    ''' Runs the end-of-job actions unless flgCancel is set. When flgCancel is True nothing happens,
    ''' Timer1 stays off, and the window stays open.
    ''' </summary>
    Public Sub CheckLastAudioEvents()
        If flgCancel = True Then

        Else
            If chkOpenFolder.Checked = True Then
                ' The folder is created first if it is missing, so Process.Start always gets an
                ' existing directory, which the shell opens in a folder window.
                If Directory.Exists(txtDirectory.Text) Then
                Else
                    Directory.CreateDirectory(txtDirectory.Text)
                End If
                Process.Start(txtDirectory.Text)
            End If
            If chkSound.Checked = True Then
                ' The notification sound is read from notify.wav under strPath and played with the
                ' SND_SYNC flag before the timer is enabled.
                PlaySound(strPath & "\notify.wav", 0, SND_SYNC)
            End If
            ' Enabling Timer1 starts the shutdown: its tick closes the form and ends the program.
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the VBR range ordered so the minimum's index is strictly greater than the maximum's
    ''' index. Worked example: min index 3 with max index 5 fails, so both are reset.
    ''' </summary>
    Private Sub cboMP3VBRMin_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMP3VBRMin.SelectedIndexChanged
        If cboMP3VBRMin.SelectedIndex = cboMP3VBRMax.SelectedIndex Or cboMP3VBRMin.SelectedIndex < cboMP3VBRMax.SelectedIndex Then
            ' Resetting puts min on the last item and max on the first. These assignments re-enter
            ' both handlers. With at least two items the new pair passes the check, so the
            ' re-entry stops there.
            cboMP3VBRMin.SelectedIndex = cboMP3VBRMin.Items.Count - 1
            cboMP3VBRMax.SelectedIndex = 0
        End If
    End Sub
    ''' <summary>
    ''' Enforces the same ordering rule when the maximum changes, using the same reset.
    ''' </summary>
    Private Sub cboMP3VBRMax_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMP3VBRMax.SelectedIndexChanged
        If cboMP3VBRMin.SelectedIndex = cboMP3VBRMax.SelectedIndex Or cboMP3VBRMin.SelectedIndex < cboMP3VBRMax.SelectedIndex Then
            cboMP3VBRMin.SelectedIndex = cboMP3VBRMin.Items.Count - 1
            cboMP3VBRMax.SelectedIndex = 0
        End If
    End Sub

    Private Sub frmMain_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

    End Sub

    ''' <summary>
    ''' Close lets the form run its closing logic first. End then stops the whole process, including
    ''' any other open forms.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Close()
        End
    End Sub

    Private Sub pGeneral_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pGeneral.Paint

    End Sub

    ''' <summary>
    ''' Lets the user pick the output folder. An empty result, such as when the dialog is cancelled,
    ''' falls back to the fixed default folder.
    ''' </summary>
    Private Sub cmdBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBrowse.Click
        ' Clearing the path first means a cancelled dialog returns an empty string instead of the
        ' previous folder.
        fbDirectory.SelectedPath = ""
        fbDirectory.ShowDialog()
        Dim saving_path As String = fbDirectory.SelectedPath
        ' The dialog's return value is not checked, so an empty path is the only signal used for
        ' the fallback.
        If Len(saving_path) = 0 Then
            txtDirectory.Text = "C:\Converted Audio"
        Else
            txtDirectory.Text = saving_path
        End If
    End Sub

    ''' <summary>
    ''' The cut start must stay strictly below the cut end. If it does not, the start snaps back to
    ''' 0. Worked example: begin 60 with end 50 resets begin to 0.
    ''' </summary>
    Private Sub EdCutBegin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdCutBegin.Scroll
        If EdCutBegin.Value = EdCutEnd.Value Or EdCutBegin.Value > EdCutEnd.Value Then
            EdCutBegin.Value = 0
            lblBegin.Text = "0" & "%"
        End If
        ' This line always runs, so the label shows the value after any reset.
        lblBegin.Text = EdCutBegin.Value & "%"
    End Sub

    ''' <summary>
    ''' The cut end must stay strictly above the cut start. If it does not, the end snaps to 100.
    ''' Worked example: end 30 with begin 40 resets end to 100.
    ''' </summary>
    Private Sub EdCutEnd_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EdCutEnd.Scroll
        If EdCutEnd.Value = EdCutBegin.Value Or EdCutEnd.Value < EdCutBegin.Value Then
            EdCutEnd.Value = 100
            lblEnd.Text = "100" & "%"
        End If
        lblEnd.Text = EdCutEnd.Value & "%"
    End Sub

    ''' <summary>
    ''' Copies the checkbox state into the isOverwrite flag so other code can read it without
    ''' touching the control.
    ''' </summary>
    Private Sub chkOverwrite_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkOverwrite.CheckedChanged
        If Me.chkOverwrite.Checked = True Then
            isOverwrite = True
        Else
            isOverwrite = False
        End If
    End Sub

    ''' <summary>
    ''' Opens the strWebsite address through the shell, the same way the about window's link does.
    ''' </summary>
    Private Sub lblWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblWebsite.Click
        Process.Start(strWebsite)
    End Sub

    ''' <summary>
    ''' The four CDA naming options can be used only while chkCDACDDB is checked. They are disabled
    ''' again when it is cleared.
    ''' </summary>
    Private Sub chkCDACDDB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCDACDDB.CheckedChanged
        If chkCDACDDB.Checked = True Then
            chkCDAArtistFolder.Enabled = True
            chkCDAArtistFilename.Enabled = True
            chkCDAAlbumFilename.Enabled = True
            chkCDATrackNoFilename.Enabled = True
        Else
            chkCDAArtistFolder.Enabled = False
            chkCDAArtistFilename.Enabled = False
            chkCDAAlbumFilename.Enabled = False
            chkCDATrackNoFilename.Enabled = False
        End If
    End Sub

End Class
