' Builds an AAC export from the settings on the main form and hands it to the form's
' ActiveSoundEditor1 control. SaveAsAAC first turns the chosen sample-rate, channel and bitrate
' list positions into numbers through nested lookup tables, then, in quality mode, replaces the
' bitrate with the quality slider value. It turns the two cut sliders, read as percentages of the
' sound's duration, into start and end points, sets up the encoder object, and only then calls
' ExportToFile with all the values gathered. Every input is read from the default frmMain instance
' at call time, so the main form's controls must hold the wanted settings before this runs.
Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form

#Region "Save as formats"

    ''' <summary>
    ''' Takes no parameters and returns nothing; all input comes from frmMain controls, and the only
    ''' result is the file ExportToFile writes under the name getOutputFilename returns.
    ''' </summary>
    Private Sub SaveAsAAC()

        ' All six locals are Long and start at 0; a Select below that matches no case leaves its
        ' variable at 0, and that 0 goes on unchanged to the encoder settings or to ExportToFile.
        Dim bitrate As Long, outputFileName As String, startPoint As Long, _
            endPoint As Long, channels As Long, rate As Long

        ' The sample-rate list position picks the rate: 0 to 7 give 48000, 44100, 32000, 24000,
        ' 22050, 16000, 11025 and 8000. An index outside 0 to 7, such as -1 when nothing is
        ' selected, leaves both rate and bitrate at 0.
        Select Case frmMain.cboAACSampleRate.SelectedIndex
            Case 0
                rate = 48000
                ' The bitrate tables are consulted only in bitrate mode; in quality mode bitrate
                ' is filled from the quality slider further down instead.
                If frmMain.rbAACBitrate.Checked = True Then
                    ' Index 0 is the one-channel case (channels becomes 1 below); any other index,
                    ' including -1, takes the Else table, while the channel mapping below accepts
                    ' only 0 and 1.
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        ' The combo's position, not its text, picks the value, so its item list
                        ' must line up with this table. The list runs from high to low: index 4
                        ' gives 128, and an index past 12 leaves bitrate at 0.
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 256
                            Case 1
                                bitrate = 224
                            Case 2
                                bitrate = 192
                            Case 3
                                bitrate = 160
                            Case 4
                                bitrate = 128
                            Case 5
                                bitrate = 112
                            Case 6
                                bitrate = 96
                            Case 7
                                bitrate = 80
                            Case 8
                                bitrate = 64
                            Case 9
                                bitrate = 48
                            Case 10
                                bitrate = 32
                            Case 11
                                bitrate = 16
                            Case 12
                                bitrate = 8
                        End Select
                    Else
                        ' The two-channel table at 48000 has only 8 entries, from 320 down to 96,
                        ' so index 8 or higher leaves bitrate at 0. The same position means a
                        ' different rate here: index 4 gives 160, against 128 in the one-channel
                        ' table.
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 320
                            Case 1
                                bitrate = 256
                            Case 2
                                bitrate = 224
                            Case 3
                                bitrate = 192
                            Case 4
                                bitrate = 160
                            Case 5
                                bitrate = 128
                            Case 6
                                bitrate = 112
                            Case 7
                                bitrate = 96
                        End Select
                    End If
                End If
            ' The 44100 tables are identical to the 48000 ones, with 13 one-channel and 8
            ' two-channel entries.
            Case 1
                rate = 44100
                If frmMain.rbAACBitrate.Checked = True Then
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 256
                            Case 1
                                bitrate = 224
                            Case 2
                                bitrate = 192
                            Case 3
                                bitrate = 160
                            Case 4
                                bitrate = 128
                            Case 5
                                bitrate = 112
                            Case 6
                                bitrate = 96
                            Case 7
                                bitrate = 80
                            Case 8
                                bitrate = 64
                            Case 9
                                bitrate = 48
                            Case 10
                                bitrate = 32
                            Case 11
                                bitrate = 16
                            Case 12
                                bitrate = 8
                        End Select
                    Else
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 320
                            Case 1
                                bitrate = 256
                            Case 2
                                bitrate = 224
                            Case 3
                                bitrate = 192
                            Case 4
                                bitrate = 160
                            Case 5
                                bitrate = 128
                            Case 6
                                bitrate = 112
                            Case 7
                                bitrate = 96
                        End Select
                    End If
                End If
            ' At 32000 the one-channel table tops out at 192 with 11 entries (indices 0 to 10).
            Case 2
                rate = 32000
                If frmMain.rbAACBitrate.Checked = True Then
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 192
                            Case 1
                                bitrate = 160
                            Case 2
                                bitrate = 128
                            Case 3
                                bitrate = 112
                            Case 4
                                bitrate = 96
                            Case 5
                                bitrate = 80
                            Case 6
                                bitrate = 64
                            Case 7
                                bitrate = 48
                            Case 8
                                bitrate = 32
                            Case 9
                                bitrate = 16
                            Case 10
                                bitrate = 8
                        End Select
                    Else
                        ' This two-channel table has 10 entries and steps from 128 straight to 96
                        ' and then 64, so it has no 112 or 80 entry; index 6 gives 96 here but 64
                        ' one-channel.
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 320
                            Case 1
                                bitrate = 256
                            Case 2
                                bitrate = 224
                            Case 3
                                bitrate = 192
                            Case 4
                                bitrate = 160
                            Case 5
                                bitrate = 128
                            Case 6
                                bitrate = 96
                            Case 7
                                bitrate = 64
                            Case 8
                                bitrate = 32
                            Case 9
                                bitrate = 16
                        End Select
                    End If
                End If
            ' At 24000 each table has 9 entries: one-channel from 128 down to 8, two-channel from
            ' 256 down to 16.
            Case 3
                rate = 24000
                If frmMain.rbAACBitrate.Checked = True Then
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 128
                            Case 1
                                bitrate = 112
                            Case 2
                                bitrate = 96
                            Case 3
                                bitrate = 80
                            Case 4
                                bitrate = 64
                            Case 5
                                bitrate = 48
                            Case 6
                                bitrate = 32
                            Case 7
                                bitrate = 16
                            Case 8
                                bitrate = 8
                        End Select
                    Else
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 256
                            Case 1
                                bitrate = 224
                            Case 2
                                bitrate = 192
                            Case 3
                                bitrate = 160
                            Case 4
                                bitrate = 128
                            Case 5
                                bitrate = 96
                            Case 6
                                bitrate = 64
                            Case 7
                                bitrate = 32
                            Case 8
                                bitrate = 16
                        End Select
                    End If
                End If
            ' The 22050 tables repeat the 24000 ones entry for entry, so a given list position
            ' yields the same bitrate at both rates.
            Case 4
                rate = 22050
                If frmMain.rbAACBitrate.Checked = True Then
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 128
                            Case 1
                                bitrate = 112
                            Case 2
                                bitrate = 96
                            Case 3
                                bitrate = 80
                            Case 4
                                bitrate = 64
                            Case 5
                                bitrate = 48
                            Case 6
                                bitrate = 32
                            Case 7
                                bitrate = 16
                            Case 8
                                bitrate = 8
                        End Select
                    Else
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 256
                            Case 1
                                bitrate = 224
                            Case 2
                                bitrate = 192
                            Case 3
                                bitrate = 160
                            Case 4
                                bitrate = 128
                            Case 5
                                bitrate = 96
                            Case 6
                                bitrate = 64
                            Case 7
                                bitrate = 32
                            Case 8
                                bitrate = 16
                        End Select
                    End If
                End If
            ' At 16000 each table has 7 entries; index 2, for example, gives 64 one-channel and
            ' 128 two-channel.
            Case 5
                rate = 16000
                If frmMain.rbAACBitrate.Checked = True Then
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 96
                            Case 1
                                bitrate = 80
                            Case 2
                                bitrate = 64
                            Case 3
                                bitrate = 48
                            Case 4
                                bitrate = 32
                            Case 5
                                bitrate = 16
                            Case 6
                                bitrate = 8
                        End Select
                    Else
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 192
                            Case 1
                                bitrate = 160
                            Case 2
                                bitrate = 128
                            Case 3
                                bitrate = 96
                            Case 4
                                bitrate = 64
                            Case 5
                                bitrate = 32
                            Case 6
                                bitrate = 16
                        End Select
                    End If
                End If
            ' At 11025 each table has only 5 entries, so any list position from 5 up leaves
            ' bitrate at 0.
            Case 6
                rate = 11025
                If frmMain.rbAACBitrate.Checked = True Then
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 64
                            Case 1
                                bitrate = 48
                            Case 2
                                bitrate = 32
                            Case 3
                                bitrate = 16
                            Case 4
                                bitrate = 8
                        End Select
                    Else
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 128
                            Case 1
                                bitrate = 96
                            Case 2
                                bitrate = 64
                            Case 3
                                bitrate = 32
                            Case 4
                                bitrate = 16
                        End Select
                    End If
                End If

            ' At 8000 each table has 4 entries, topping out at 48 one-channel and 96 two-channel.
            Case 7
                rate = 8000
                If frmMain.rbAACBitrate.Checked = True Then
                    If frmMain.cboAACChannels.SelectedIndex = 0 Then
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 48
                            Case 1
                                bitrate = 32
                            Case 2
                                bitrate = 16
                            Case 3
                                bitrate = 8
                        End Select
                    Else
                        Select Case frmMain.cboAACBitrate.SelectedIndex
                            Case 0
                                bitrate = 96
                            Case 1
                                bitrate = 64
                            Case 2
                                bitrate = 32
                            Case 3
                                bitrate = 16
                        End Select
                    End If
                End If

        End Select


        ' Only positions 0 and 1 set a channel count; any other index leaves channels at 0 for
        ' ExportToFile.
        Select Case frmMain.cboAACChannels.SelectedIndex
            Case 0
                channels = 1
            Case 1
                channels = 2
        End Select

        ' In quality mode the slider's Integer value is widened into the Long bitrate variable and
        ' is later written to the encoder's Quality property, so whatever the tables gave is
        ' discarded.
        If frmMain.rbAACQuality.Checked = True Then
            bitrate = frmMain.tbAACQuality.Value
        End If

        ' The returned name is used as-is as the export target in the final ExportToFile call.
        outputFileName = getOutputFilename()

        ' With the cut sliders at their full range (0 and 100) the export spans the whole sound:
        ' start 0, end -1.
        If (frmMain.EdCutBegin.Value = 0 And frmMain.EdCutEnd.Value = 100) Then
            startPoint = 0
            endPoint = -1
        End If
        ' An end mark at 100 always yields -1 rather than the full duration, whatever the start
        ' mark is.
        If (frmMain.EdCutEnd.Value = 100) Then endPoint = -1
        ' The start point is the start percentage applied to the duration; the division gives a
        ' Double, so no precision is lost before CLng rounds to the nearest whole value. With a
        ' duration of 200000 and a start mark of 25, startPoint is 50000. A start mark of 0 leaves
        ' it at 0.
        If (frmMain.EdCutBegin.Value > 0) Then startPoint = CLng(ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100))
        ' The end point is worked out the same way: a duration of 90000 with an end mark of 33
        ' gives 29700.
        If (frmMain.EdCutEnd.Value < 100) Then endPoint = CLng(ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100))

        ' Every encoder property must be set before ExportToFile, since that call is what encodes
        ' with them; the format is chosen first so the AAC settings below apply.
        ActiveSoundEditor1.EncodeFormats.FormatToUse = ACTIVESOUNDEDITORLib.enumEncodingFormats.ENCODING_FORMAT_AAC
        If frmMain.rbAACBitrate.Checked = True Then
            ' Bitrate mode passes its settings through a custom option string rather than separate
            ' properties.
            ActiveSoundEditor1.EncodeFormats.AAC.EncodeMode = ACTIVESOUNDEDITORLib.enumAacEncodeModes.AAC_ENCODE_CUSTOM 'Bitrate Mode
            ' The string pairs the bitrate with the sample rate; 44100 with list position 4 in the
            ' one-channel table gives "-b 128 -c 44100".
            ActiveSoundEditor1.EncodeFormats.AAC.CustomString = "-b " & bitrate.ToString & " -c " & rate.ToString
        Else
            ' Quality mode reuses the bitrate variable, which at this point holds the slider value
            ' set above.
            ActiveSoundEditor1.EncodeFormats.AAC.EncodeMode = ACTIVESOUNDEDITORLib.enumAacEncodeModes.AAC_ENCODE_VBR_QUALITY 'Set quality mode
            ActiveSoundEditor1.EncodeFormats.AAC.Quality = bitrate
        End If
        ' WrapInMP4 is set on every call, so its value here does not depend on what earlier
        ' exports left on the shared EncodeFormats object.
        ActiveSoundEditor1.EncodeFormats.AAC.WrapInMP4 = False
        ' The Long values are narrowed with CInt, which raises OverflowException if one falls
        ' outside the Integer range, as a very long duration could for the cut points. The -1 end
        ' point passes through unchanged.
        ActiveSoundEditor1.ExportToFile(CInt(rate), CInt(channels), 0, CInt(startPoint), CInt(endPoint), outputFileName)

    End Sub

#End Region

End Class
