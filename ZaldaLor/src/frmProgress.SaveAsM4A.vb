' SaveAsM4A exports the sound loaded in ActiveSoundEditor1 as AAC wrapped in MP4, using the M4A
' settings on frmMain. It turns the combo box indexes into a sample rate and a bitrate, or takes a
' quality value from the trackbar, and turns the cut sliders into positions scaled by the sound's
' duration. The strAudioInfo tag fields are cleared, or escaped and truncated, in place. Then the
' encoder option string is built from them. The tags must be prepared before the option string is
' built, because it reads the fields as they are at that moment.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic

Partial Public Class frmProgress
	Inherits System.Windows.Forms.Form

#Region "M4A"

	''' <summary>
	''' Everything is read from frmMain at call time. Any combo index outside the cases below leaves
	''' the related Long at its default of 0, and that 0 is passed on unchanged.
	''' </summary>
	Private Sub SaveAsM4A()
		Dim lCutBegin As Long
		Dim Bitrate As Long
		Dim lCutEnd As Long
		Dim Channels As Long
		Dim samplerate As Long
		Dim OutputFilename As String

		' Sample rate indexes 0 to 7 map to 48000, 44100, 32000, 24000, 22050, 16000, 11025 and
		' 8000. A bitrate is picked only in bitrate mode, from a list that depends on both the
		' rate and the channel choice. For example, rate index 2 (32000), stereo, bitrate index 5
		' gives 128.
		Select Case frmMain.cboM4ASampleRate.SelectedIndex
			Case Is = 0
				samplerate = 48000
				If frmMain.rbM4ABitrate.Checked = True Then
					' Channel index 0 selects the mono list, and every other index selects the
					' stereo list. This matches the later rule that index 0 means one channel.
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 256
							Case Is = 1
								Bitrate = 224
							Case Is = 2
								Bitrate = 192
							Case Is = 3
								Bitrate = 160
							Case Is = 4
								Bitrate = 128
							Case Is = 5
								Bitrate = 112
							Case Is = 6
								Bitrate = 96
							Case Is = 7
								Bitrate = 80
							Case Is = 8
								Bitrate = 64
							Case Is = 9
								Bitrate = 48
							Case Is = 10
								Bitrate = 32
							Case Is = 11
								Bitrate = 16
							Case Is = 12
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 320
							Case Is = 1
								Bitrate = 256
							Case Is = 2
								Bitrate = 224
							Case Is = 3
								Bitrate = 192
							Case Is = 4
								Bitrate = 160
							Case Is = 5
								Bitrate = 128
							Case Is = 6
								Bitrate = 112
							Case Is = 7
								Bitrate = 96
						End Select
					End If
				End If
			' The lists for 44100 are the same as those for 48000, so the same bitrate index gives
			' the same value at either rate.
			Case Is = 1
				samplerate = 44100
				If frmMain.rbM4ABitrate.Checked = True Then
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 256
							Case Is = 1
								Bitrate = 224
							Case Is = 2
								Bitrate = 192
							Case Is = 3
								Bitrate = 160
							Case Is = 4
								Bitrate = 128
							Case Is = 5
								Bitrate = 112
							Case Is = 6
								Bitrate = 96
							Case Is = 7
								Bitrate = 80
							Case Is = 8
								Bitrate = 64
							Case Is = 9
								Bitrate = 48
							Case Is = 10
								Bitrate = 32
							Case Is = 11
								Bitrate = 16
							Case Is = 12
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 320
							Case Is = 1
								Bitrate = 256
							Case Is = 2
								Bitrate = 224
							Case Is = 3
								Bitrate = 192
							Case Is = 4
								Bitrate = 160
							Case Is = 5
								Bitrate = 128
							Case Is = 6
								Bitrate = 112
							Case Is = 7
								Bitrate = 96
						End Select
					End If
				End If
			' The 32000 stereo list is not the 48000 one. After 128 it drops to 96, 64, 32 and 16,
			' so an index of 6 or more gives a different bitrate here.
			Case Is = 2
				samplerate = 32000
				If frmMain.rbM4ABitrate.Checked = True Then
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 192
							Case Is = 1
								Bitrate = 160
							Case Is = 2
								Bitrate = 128
							Case Is = 3
								Bitrate = 112
							Case Is = 4
								Bitrate = 96
							Case Is = 5
								Bitrate = 80
							Case Is = 6
								Bitrate = 64
							Case Is = 7
								Bitrate = 48
							Case Is = 8
								Bitrate = 32
							Case Is = 9
								Bitrate = 16
							Case Is = 10
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 320
							Case Is = 1
								Bitrate = 256
							Case Is = 2
								Bitrate = 224
							Case Is = 3
								Bitrate = 192
							Case Is = 4
								Bitrate = 160
							Case Is = 5
								Bitrate = 128
							Case Is = 6
								Bitrate = 96
							Case Is = 7
								Bitrate = 64
							Case Is = 8
								Bitrate = 32
							Case Is = 9
								Bitrate = 16
						End Select
					End If
				End If
			' The lists for 24000 and 22050 are identical. Their mono list starts at 128 and their
			' stereo list at 256.
			Case Is = 3
				samplerate = 24000
				If frmMain.rbM4ABitrate.Checked = True Then
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 128
							Case Is = 1
								Bitrate = 112
							Case Is = 2
								Bitrate = 96
							Case Is = 3
								Bitrate = 80
							Case Is = 4
								Bitrate = 64
							Case Is = 5
								Bitrate = 48
							Case Is = 6
								Bitrate = 32
							Case Is = 7
								Bitrate = 16
							Case Is = 8
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 256
							Case Is = 1
								Bitrate = 224
							Case Is = 2
								Bitrate = 192
							Case Is = 3
								Bitrate = 160
							Case Is = 4
								Bitrate = 128
							Case Is = 5
								Bitrate = 96
							Case Is = 6
								Bitrate = 64
							Case Is = 7
								Bitrate = 32
							Case Is = 8
								Bitrate = 16
						End Select
					End If
				End If
			Case Is = 4
				samplerate = 22050
				If frmMain.rbM4ABitrate.Checked = True Then
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 128
							Case Is = 1
								Bitrate = 112
							Case Is = 2
								Bitrate = 96
							Case Is = 3
								Bitrate = 80
							Case Is = 4
								Bitrate = 64
							Case Is = 5
								Bitrate = 48
							Case Is = 6
								Bitrate = 32
							Case Is = 7
								Bitrate = 16
							Case Is = 8
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 256
							Case Is = 1
								Bitrate = 224
							Case Is = 2
								Bitrate = 192
							Case Is = 3
								Bitrate = 160
							Case Is = 4
								Bitrate = 128
							Case Is = 5
								Bitrate = 96
							Case Is = 6
								Bitrate = 64
							Case Is = 7
								Bitrate = 32
							Case Is = 8
								Bitrate = 16
						End Select
					End If
				End If
			Case Is = 5
				samplerate = 16000
				If frmMain.rbM4ABitrate.Checked = True Then
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 96
							Case Is = 1
								Bitrate = 80
							Case Is = 2
								Bitrate = 64
							Case Is = 3
								Bitrate = 48
							Case Is = 4
								Bitrate = 32
							Case Is = 5
								Bitrate = 16
							Case Is = 6
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 192
							Case Is = 1
								Bitrate = 160
							Case Is = 2
								Bitrate = 128
							Case Is = 3
								Bitrate = 96
							Case Is = 4
								Bitrate = 64
							Case Is = 5
								Bitrate = 32
							Case Is = 6
								Bitrate = 16
						End Select
					End If
				End If
			' Lower rates offer fewer entries. At 11025, only indexes 0 to 4 are valid, and a
			' higher bitrate index leaves Bitrate at 0.
			Case Is = 6
				samplerate = 11025
				If frmMain.rbM4ABitrate.Checked = True Then
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 64
							Case Is = 1
								Bitrate = 48
							Case Is = 2
								Bitrate = 32
							Case Is = 3
								Bitrate = 16
							Case Is = 4
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 128
							Case Is = 1
								Bitrate = 96
							Case Is = 2
								Bitrate = 64
							Case Is = 3
								Bitrate = 32
							Case Is = 4
								Bitrate = 16
						End Select
					End If
				End If
			Case Is = 7
				samplerate = 8000
				If frmMain.rbM4ABitrate.Checked = True Then
					If frmMain.cboM4AChannels.SelectedIndex = 0 Then
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 48
							Case Is = 1
								Bitrate = 32
							Case Is = 2
								Bitrate = 16
							Case Is = 3
								Bitrate = 8
						End Select
					Else 'Stereo
						Select Case frmMain.cboM4ABitrate.SelectedIndex
							Case Is = 0
								Bitrate = 96
							Case Is = 1
								Bitrate = 64
							Case Is = 2
								Bitrate = 32
							Case Is = 3
								Bitrate = 16
						End Select
					End If
				End If
		End Select


		' Channels is passed to ExportToFile, while the encoder string itself carries no channel
		' option.
		Select Case frmMain.cboM4AChannels.SelectedIndex
			Case Is = 0
				Channels = 1
			Case Is = 1
				Channels = 2
		End Select
		' In quality mode the trackbar value replaces whatever Bitrate held. It is later written
		' after -q instead of -b, so here the variable holds a quality value, not kbps.
		If frmMain.rbM4AQuality.Checked = True Then
			Bitrate = frmMain.tbM4AQuality.Value
		End If
		OutputFilename = getOutputFilename()
		' The untouched 0 to 100 range exports the whole sound with lCutBegin 0 and lCutEnd -1.
		If frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100 Then
			lCutBegin = 0
			lCutEnd = -1
		End If
		' A 100% end always means "to the end" (-1), whatever the begin slider says.
		If frmMain.EdCutEnd.Value = 100 Then lCutEnd = -1
		' A begin of 0 leaves lCutBegin at its default of 0. Otherwise the slider percentage
		' scales the duration. For example, a duration of 200000 at 25 gives 50000. The Double
		' result is converted to Long by rounding half to even, so 1001 at 50 gives 500.
		If frmMain.EdCutBegin.Value > 0 Then
			lCutBegin = ActiveSoundEditor1.GetSoundDuration() * (frmMain.EdCutBegin.Value / 100)
		End If
		' An end below 100 scales the same way. For example, a duration of 200000 at 80 gives
		' 160000.
		If frmMain.EdCutEnd.Value < 100 Then
			lCutEnd = ActiveSoundEditor1.GetSoundDuration() * (frmMain.EdCutEnd.Value / 100)
		End If
		' The strAudioInfo fields are not local to this method, so clearing them here lasts beyond
		' this call.
		If Not frmMain.chkM4ATag.Checked Then
			strAudioInfoYear = ""
			strAudioInfoAlbum = ""
			strAudioInfoArtist = ""
			strAudioInfoTrack = ""
			strAudioInfoGenre = ""
			strAudioInfoTitle = ""
			strAudioInfoComment = ""
		Else
			' These values sit between double quotes in the encoder option string, so they pass
			' through ReplaceQuoteString first. Genre, track and year do not.
			strAudioInfoAlbum = ReplaceQuoteString(strAudioInfoAlbum)
			strAudioInfoArtist = ReplaceQuoteString(strAudioInfoArtist)
			strAudioInfoTitle = ReplaceQuoteString(strAudioInfoTitle)
			strAudioInfoComment = ReplaceQuoteString(strAudioInfoComment)
			' Truncation runs after ReplaceQuoteString, so the character limits (artist 34, title
			' 95, album 70, comment 29) count the replaced text. Mid with a start of 1 keeps the
			' leading characters.
			If strAudioInfoArtist.Length > 34 Then
				strAudioInfoArtist = Mid(strAudioInfoArtist, 1, 34)
			End If
			If strAudioInfoTitle.Length > 95 Then
				strAudioInfoTitle = Mid(strAudioInfoTitle, 1, 95)
			End If
			If strAudioInfoAlbum.Length > 70 Then
				strAudioInfoAlbum = Mid(strAudioInfoAlbum, 1, 70)
			End If
			If strAudioInfoComment.Length > 29 Then
				strAudioInfoComment = Mid(strAudioInfoComment, 1, 29)
			End If
		End If
		' The AAC format with WrapInMP4 set is what makes the output an M4A-style MP4 container
		' rather than raw AAC.
		ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_AAC
		ActiveSoundEditor1.EncodeFormats.AAC.WrapInMP4 = True
		' Both branches use the custom encode mode. The only difference between them is whether
		' the leading option is -b (bitrate) or -q (quality).
		If frmMain.rbM4ABitrate.Checked = True Then
			ActiveSoundEditor1.EncodeFormats.AAC.EncodeMode = ACTIVESOUNDEDITORLib.enumAacEncodeModes.AAC_ENCODE_CUSTOM
			' For example, bitrate mode at 32000 with a bitrate of 128 produces a string starting
			' with -b 128 -c 32000 --artist, followed by each tag in double quotes. Empty tags
			' still appear as an empty pair of quotes.
			ActiveSoundEditor1.EncodeFormats.AAC.CustomString = "-b " & Bitrate.ToString & " -c " & samplerate.ToString & " --artist """ & strAudioInfoArtist & """ --title """ & strAudioInfoTitle & """ --album """ & strAudioInfoAlbum & """ --genre """ & strAudioInfoGenre & """ --track """ & strAudioInfoTrack & """ --comment """ & strAudioInfoComment & """ --year """ & strAudioInfoYear & """"
		Else
			ActiveSoundEditor1.EncodeFormats.AAC.EncodeMode = ACTIVESOUNDEDITORLib.enumAacEncodeModes.AAC_ENCODE_CUSTOM
			' Here Bitrate is the trackbar value from above, so the string starts with -q and that
			' number.
			ActiveSoundEditor1.EncodeFormats.AAC.CustomString = "-q " & Bitrate.ToString & " -c " & samplerate.ToString & " --artist """ & strAudioInfoArtist & """ --title """ & strAudioInfoTitle & """ --album """ & strAudioInfoAlbum & """ --genre """ & strAudioInfoGenre & """ --track """ & strAudioInfoTrack & """ --comment """ & strAudioInfoComment & """ --year """ & strAudioInfoYear & """"
		End If
		' The sample rate and channel count passed here repeat the values given to the encoder.
		' lCutBegin and lCutEnd are in the same units as GetSoundDuration.
		ActiveSoundEditor1.ExportToFile(samplerate, Channels, 0, lCutBegin, lCutEnd, OutputFilename)
	End Sub
#End Region
End Class
