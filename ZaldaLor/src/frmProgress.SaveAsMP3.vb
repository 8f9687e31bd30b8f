Imports ACTIVESOUNDEDITORLib

Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the encoder switch string from the MP3 options on frmMain, works out the trim points,
    ''' and exports the loaded sound to the file named by getOutputFilename. Every combo box is read
    ''' by position, so each table below is tied to the order of the items in that list.
    ''' </summary>
    Private Sub SaveAsMP3()

        ' lBitrateOrQuality carries the value after -b in CBR mode (kbps) and the value after -V in
        ' VBR mode (0-9). lVBRMinBitrate and lVBRMaxBitrate carry the kbps values written after -b
        ' and -B in the VBR switches. All three start at 0, and 0 is what reaches the switch string
        ' when no Case matches.
        Dim lCutBegin As Long
        ' lCutEnd is written only by the trim steps near the end: -1 when EdCutEnd is 100 and a
        ' scaled position when EdCutEnd is below 100. An EdCutEnd above 100 meets neither test and
        ' leaves it at 0.
        Dim lCutEnd As Long
        ' In VBR mode this variable is filled twice. First it gets a kbps value from the CBR table
        ' for the chosen rate and channels, and then the VBR quality index replaces it when that
        ' index is 0 to 9.
        Dim lBitrateOrQuality As Long
        ' Only the two VBR switch strings read lVBRMinBitrate and lVBRMaxBitrate. The CBR strings
        ' send lBitrateOrQuality after -b instead.
        Dim lVBRMinBitrate As Long
        ' Filled from cboMP3VBRMax in the same index order as the minimum list for each rate and
        ' channel choice, so equal indexes in both combos give equal numbers after -b and -B.
        Dim lVBRMaxBitrate As Long
        ' Set only after the sample-rate block, from the same cboMP3Channels index that picked the
        ' mono or stereo tables there. It is passed to ExportToFile as the second argument.
        Dim lChannels As Long
        ' The one-letter channel mode written after -m. The CBR strings append it bare, and the
        ' VBR strings wrap it in double quotes.
        Dim strChannelMode As String
        ' lSampleRate is used twice: as the number after -s in every switch string and as the
        ' first argument of ExportToFile. Since both read the same variable, the encoder switch
        ' and the export call always agree on the rate.
        Dim lSampleRate As Long

        ' Each sample-rate index picks its own bitrate lists, so one combo index means different
        ' bitrates under different rates. Index 0 is 320 kbps at 44100 stereo but 80 kbps at 22050
        ' mono. An index outside 0-8 leaves lSampleRate at 0, and that 0 goes into both the -s
        ' switch and ExportToFile.
        Select Case frmMain.cboMP3SampleRate.SelectedIndex
            ' 48000, 44100 and 32000 are MPEG-1 rates, whose Layer III bitrates reach 320 kbps.
            ' The lower rates in this Select stop at 160 kbps stereo, in line with the MPEG-2
            ' Layer III bitrate set.
            Case 0 '48000

                ' The rate is assigned before the mode test below, so 48000 reaches -s and
                ' ExportToFile even when neither the CBR nor the VBR option is checked.
                lSampleRate = 48000

                ' The tables are read in both modes: CBR takes lBitrateOrQuality, VBR takes lVBRMinBitrate and
                ' lVBRMaxBitrate, and the VBR block further down sets lBitrateOrQuality from cboMP3VBRQuality.
                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    ' Index 0 of cboMP3Channels is mono, and every other index takes the stereo
                    ' lists. The same combo also decides lChannels and strChannelMode below, so
                    ' the item order has to match in both places.
                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' Mono lists start at half the stereo top rate: 160 here against 320 in
                        ' the stereo branch. Index 5 gives 64 kbps.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            ' Indexes above 5 match no Case in this list. A CBR export at 48000
                            ' mono with index 6 selected therefore sends -b 0.
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                        End Select

                        ' Uses the same index-to-kbps order as the CBR list above. lVBRMinBitrate
                        ' becomes the number after -b in the VBR switches.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            ' An index above 5 leaves lVBRMinBitrate at 0, which then appears in
                            ' the VBR string as -b0.
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                        End Select

                        ' lVBRMaxBitrate becomes the number after -B in the VBR switches. Nothing here
                        ' checks that it is at least lVBRMinBitrate, so a maximum picked below the
                        ' minimum reaches the encoder as given.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            ' With index 2 picked for both minimum and maximum, the VBR string
                            ' carries -b112 -B112.
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                        End Select

                    Else 'stereo 

                        ' The stereo CBR list at 48000 has seven entries, from 320 down to 112.
                        ' The 44100 list adds 96 at index 7, and the 32000 list adds 80 at index
                        ' 8.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            ' Index 7 is valid at 44100, where it gives 96 kbps, but it matches
                            ' nothing here. Switching the rate from 44100 to 48000 while index 7
                            ' stays selected turns the CBR rate into 0.
                            Case 0
                                lBitrateOrQuality = 320
                            Case 1
                                lBitrateOrQuality = 256
                            Case 2
                                lBitrateOrQuality = 224
                            Case 3
                                lBitrateOrQuality = 192
                            Case 4
                                lBitrateOrQuality = 160
                            Case 5
                                lBitrateOrQuality = 128
                            Case 6
                                ' Case 6, 112 kbps, is the last stereo CBR entry at 48000.
                                lBitrateOrQuality = 112
                        End Select

                        ' The stereo minimum list at 48000 holds the same seven values as the CBR
                        ' list, with 112 at index 6 as its lowest.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '320
                                lVBRMinBitrate = 320
                            Case 1 '256
                                lVBRMinBitrate = 256
                            Case 2 '224
                                lVBRMinBitrate = 224
                            Case 3 '192
                                lVBRMinBitrate = 192
                            Case 4 '160
                                lVBRMinBitrate = 160
                            Case 5 '128
                                lVBRMinBitrate = 128
                            Case 6 '112
                                lVBRMinBitrate = 112
                        End Select

                        ' A minimum index of 0 and a maximum index of 6 give -b320 -B112, so the
                        ' maximum ends up below the minimum in the string.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '320
                                lVBRMaxBitrate = 320
                            Case 1 '256
                                lVBRMaxBitrate = 256
                            Case 2 '224
                                lVBRMaxBitrate = 224
                            Case 3 '192
                                lVBRMaxBitrate = 192
                            Case 4 '160
                                lVBRMaxBitrate = 160
                            Case 5 '128
                                lVBRMaxBitrate = 128
                            Case 6 '112
                                lVBRMaxBitrate = 112
                        End Select


                    End If

                End If

            ' The 44100 lists match those at 48000, except that stereo runs one step lower, to 96
            ' kbps at index 7.
            Case 1 '44100

                ' Index 1 of cboMP3SampleRate maps to 44100. Its tables are filled in the same
                ' three steps as at 48000: the CBR value, then the VBR minimum, then the VBR
                ' maximum.
                lSampleRate = 44100

                ' Every rate repeats this test, and only the three bitrate tables sit inside it.
                ' With neither radio button checked, all three values stay 0 while the rate is
                ' still set.
                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    ' An unselected channel combo (index -1) fails this test and takes the stereo
                    ' lists. For the same index, the channel block further down leaves lChannels
                    ' at 0 and strChannelMode at Nothing.
                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' The 44100 mono CBR list matches the 48000 one entry for entry: six
                        ' values from 160 down to 64.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                        End Select

                        ' Six entries from 160 down to 64, matching the CBR list index for index.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                        End Select

                        ' The maximum list mirrors the minimum list, so index 3 in both combos
                        ' gives -b96 -B96.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                        End Select

                    Else 'stereo

                        ' Eight stereo entries. At CBR index 5, the untagged string is -s 44100
                        ' --cbr -b 128 -m s.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 320
                            Case 1
                                lBitrateOrQuality = 256
                            Case 2
                                lBitrateOrQuality = 224
                            Case 3
                                lBitrateOrQuality = 192
                            Case 4
                                lBitrateOrQuality = 160
                            Case 5
                                lBitrateOrQuality = 128
                            Case 6
                                lBitrateOrQuality = 112
                            Case 7
                                lBitrateOrQuality = 96
                        End Select

                        ' The stereo minimum list runs from 320 at index 0 to 96 at index 7, the
                        ' same eight values as the CBR list above.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '320
                                lVBRMinBitrate = 320
                            Case 1 '256
                                lVBRMinBitrate = 256
                            Case 2 '224
                                lVBRMinBitrate = 224
                            Case 3 '192
                                lVBRMinBitrate = 192
                            Case 4 '160
                                lVBRMinBitrate = 160
                            Case 5 '128
                                lVBRMinBitrate = 128
                            Case 6 '112
                                lVBRMinBitrate = 112
                            Case 7 '96
                                lVBRMinBitrate = 96
                        End Select

                        ' Index 8 or higher matches nothing here and leaves the maximum at 0, so
                        ' the VBR string would carry -B0.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '320
                                lVBRMaxBitrate = 320
                            Case 1 '256
                                lVBRMaxBitrate = 256
                            Case 2 '224
                                lVBRMaxBitrate = 224
                            Case 3 '192
                                lVBRMaxBitrate = 192
                            Case 4 '160
                                lVBRMaxBitrate = 160
                            Case 5 '128
                                lVBRMaxBitrate = 128
                            Case 6 '112
                                lVBRMaxBitrate = 112
                            Case 7 '96
                                lVBRMaxBitrate = 96
                        End Select


                    End If

                End If


            ' At 32000 the mono list reaches down to 48 kbps (index 7) and the stereo list to 80
            ' kbps (index 8).
            Case 2 '32000

                ' Index 2 maps to 32000, the last rate in this Select whose stereo lists start at
                ' 320 kbps.
                lSampleRate = 32000

                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' Eight mono entries. Compared with 44100 the list gains 56 and 48 at the
                        ' low end, so index 6 gives 56 where at 44100 it matched nothing.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                            Case 6
                                lBitrateOrQuality = 56
                            Case 7
                                lBitrateOrQuality = 48
                        End Select

                        ' The mono minimum list holds the same eight values as the CBR list.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                            Case 6 '56
                                lVBRMinBitrate = 56
                            Case 7 '48
                                lVBRMinBitrate = 48
                        End Select

                        ' A minimum index of 7 and a maximum index of 0 give -b48 -B160 in the VBR
                        ' string.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                            Case 6 '56
                                lVBRMaxBitrate = 56
                            Case 7 '48
                                lVBRMaxBitrate = 48
                        End Select

                    Else 'stereo 

                        ' Nine stereo entries from 320 down to 80. Index 9 or more leaves the CBR
                        ' value at 0.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 320
                            Case 1
                                lBitrateOrQuality = 256
                            Case 2
                                lBitrateOrQuality = 224
                            Case 3
                                lBitrateOrQuality = 192
                            Case 4
                                lBitrateOrQuality = 160
                            Case 5
                                lBitrateOrQuality = 128
                            Case 6
                                lBitrateOrQuality = 112
                            Case 7
                                lBitrateOrQuality = 96
                            Case 8
                                lBitrateOrQuality = 80
                        End Select

                        ' Nine stereo minimum entries, matching the CBR list from 320 at index 0
                        ' to 80 at index 8.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '320
                                lVBRMinBitrate = 320
                            Case 1 ''256
                                lVBRMinBitrate = 256
                            Case 2 ''224
                                lVBRMinBitrate = 224
                            Case 3 ''192
                                lVBRMinBitrate = 192
                            Case 4 ''160
                                lVBRMinBitrate = 160
                            Case 5 ''128
                                lVBRMinBitrate = 128
                            Case 6 ''112
                                lVBRMinBitrate = 112
                            Case 7 ''96
                                lVBRMinBitrate = 96
                            Case 8 ''80
                                lVBRMinBitrate = 80
                        End Select

                        ' The same nine values as the minimum list. Index 9 or more leaves
                        ' lVBRMaxBitrate at 0.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '320
                                lVBRMaxBitrate = 320
                            Case 1 '256
                                lVBRMaxBitrate = 256
                            Case 2 '224
                                lVBRMaxBitrate = 224
                            Case 3 '192
                                lVBRMaxBitrate = 192
                            Case 4 '160
                                lVBRMaxBitrate = 160
                            Case 5 '128
                                lVBRMaxBitrate = 128
                            Case 6 '112
                                lVBRMaxBitrate = 112
                            Case 7 '96
                                lVBRMaxBitrate = 96
                            Case 8 '80
                                lVBRMaxBitrate = 80
                        End Select


                    End If

                End If

            ' From 24000 down, the mono list tops out at 80 kbps and stereo at 160 kbps. Index 0
            ' now means 80 or 160 rather than 160 or 320.
            Case 3 '24000

                ' With 24000 stereo and CBR index 0, the untagged string begins -s 24000 --cbr -b
                ' 160, where at 32000 the same index gave 320.
                lSampleRate = 24000

                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' Five mono entries: 80, 64, 56, 48 and 40 at indexes 0 to 4.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 80
                            Case 1
                                lBitrateOrQuality = 64
                            Case 2
                                lBitrateOrQuality = 56
                            Case 3
                                lBitrateOrQuality = 48
                            Case 4
                                ' Index 4 is the lowest mono entry at 24000. Index 5, which gives
                                ' 32 kbps at 22050, matches nothing here and leaves 0.
                                lBitrateOrQuality = 40

                        End Select

                        ' The same five values as the mono CBR list, 80 down to 40.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '80
                                lVBRMinBitrate = 80
                            Case 1 '64
                                lVBRMinBitrate = 64
                            Case 2 '56
                                lVBRMinBitrate = 56
                            Case 3 '48
                                lVBRMinBitrate = 48
                            Case 4 '40
                                lVBRMinBitrate = 40
                        End Select

                        ' Quality index 4, minimum index 4 and maximum index 0 give the untagged
                        ' VBR string -s 24000 --vbr-new -V4 -b40 -B80 -m "m" for mono.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '80
                                lVBRMaxBitrate = 80
                            Case 1 '64
                                lVBRMaxBitrate = 64
                            Case 2 '56
                                lVBRMaxBitrate = 56
                            Case 3 '48
                                lVBRMaxBitrate = 48
                            Case 4 '40
                                lVBRMaxBitrate = 40
                        End Select

                    Else 'stereo 

                        ' Seven stereo entries from 160 down to 56.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                            Case 6
                                lBitrateOrQuality = 56
                        End Select

                        ' The same seven values as the stereo CBR list, with 56 kbps at index 6.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                            Case 6 '56
                                lVBRMinBitrate = 56
                        End Select

                        ' The maximum mirrors the minimum, 160 to 56. Index 7 and above leave it
                        ' at 0.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                            Case 6 '56
                                lVBRMaxBitrate = 56
                        End Select


                    End If

                End If

            ' At 22050 the mono list goes down to 32 kbps (index 5) and the stereo list to 48 kbps
            ' (index 7).
            Case 4 '22050

                ' Index 4 of cboMP3SampleRate sets 22050, which goes unchanged to -s and to
                ' ExportToFile.
                lSampleRate = 22050

                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' Six mono entries, the first five matching the 24000 mono list index for
                        ' index.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 80
                            Case 1
                                lBitrateOrQuality = 64
                            Case 2
                                lBitrateOrQuality = 56
                            Case 3
                                lBitrateOrQuality = 48
                            Case 4
                                lBitrateOrQuality = 40
                            Case 5
                                lBitrateOrQuality = 32
                        End Select

                        ' The same six values as the mono CBR list, from 80 to 32.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '80
                                lVBRMinBitrate = 80
                            Case 1 '64
                                lVBRMinBitrate = 64
                            Case 2 '56
                                lVBRMinBitrate = 56
                            Case 3 '48
                                lVBRMinBitrate = 48
                            Case 4 '40
                                lVBRMinBitrate = 40
                            Case 5 '32
                                lVBRMinBitrate = 32
                        End Select

                        ' Picking index 5 for both minimum and maximum gives -b32 -B32.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '80
                                lVBRMaxBitrate = 80
                            Case 1 '64
                                lVBRMaxBitrate = 64
                            Case 2 '56
                                lVBRMaxBitrate = 56
                            Case 3 '48
                                lVBRMaxBitrate = 48
                            Case 4 '40
                                lVBRMaxBitrate = 40
                            Case 5 '32
                                lVBRMaxBitrate = 32
                        End Select

                    Else 'stereo 

                        ' Eight stereo entries. Indexes 0 to 6 repeat the 24000 stereo list.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                            Case 6
                                lBitrateOrQuality = 56
                            ' Index 7 gives 48 kbps here, while at 24000 the same index matched
                            ' nothing and left 0.
                            Case 7
                                lBitrateOrQuality = 48
                        End Select

                        ' Eight stereo minimum entries matching the CBR list.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                            Case 6 '56
                                lVBRMinBitrate = 56
                            Case 7 '48
                                lVBRMinBitrate = 48
                        End Select

                        ' The same eight values as the stereo minimum list.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                            Case 6 '56
                                lVBRMaxBitrate = 56
                            Case 7 '48
                                lVBRMaxBitrate = 48
                        End Select


                    End If

                End If

            ' 16000, 12000 and 11025 share the same lists: mono from 80 to 24 kbps (indexes 0-6)
            ' and stereo from 160 to 32 kbps (indexes 0-9).
            Case 5 '16000

                ' Index 5 sets 16000, the highest of the three rates that share one set of lists.
                lSampleRate = 16000

                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' Indexes 0 to 5 repeat the 22050 mono list, and index 6 is the added
                        ' step.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 80
                            Case 1
                                lBitrateOrQuality = 64
                            Case 2
                                lBitrateOrQuality = 56
                            Case 3
                                lBitrateOrQuality = 48
                            Case 4
                                lBitrateOrQuality = 40
                            Case 5
                                lBitrateOrQuality = 32
                            Case 6
                                lBitrateOrQuality = 24
                        End Select

                        ' The same seven values as the mono CBR list.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '80
                                lVBRMinBitrate = 80
                            Case 1 '64
                                lVBRMinBitrate = 64
                            Case 2 '56
                                lVBRMinBitrate = 56
                            Case 3 '48
                                lVBRMinBitrate = 48
                            Case 4 '40
                                lVBRMinBitrate = 40
                            Case 5 '32
                                lVBRMinBitrate = 32
                            Case 6 '24
                                lVBRMinBitrate = 24

                        End Select

                        ' The same seven values as the minimum list. Index 7 or above leaves the
                        ' maximum at 0.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '80
                                lVBRMaxBitrate = 80
                            Case 1 '64
                                lVBRMaxBitrate = 64
                            Case 2 '56
                                lVBRMaxBitrate = 56
                            Case 3 '48
                                lVBRMaxBitrate = 48
                            Case 4 '40
                                lVBRMaxBitrate = 40
                            Case 5 '32
                                lVBRMaxBitrate = 32
                            Case 6 '24
                                lVBRMaxBitrate = 24
                        End Select

                    Else 'stereo 

                        ' Indexes 0 to 7 repeat the 22050 stereo list, and indexes 8 and 9 add 40
                        ' and 32.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                            Case 6
                                lBitrateOrQuality = 56
                            Case 7
                                lBitrateOrQuality = 48
                            Case 8
                                lBitrateOrQuality = 40
                            Case 9
                                lBitrateOrQuality = 32
                        End Select

                        ' Ten stereo minimum entries, matching the CBR list.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                            Case 6 '56
                                lVBRMinBitrate = 56
                            Case 7 '48
                                lVBRMinBitrate = 48
                            Case 8 '40
                                lVBRMinBitrate = 40
                            Case 9 '32
                                lVBRMinBitrate = 32

                        End Select

                        ' Ten stereo maximum entries, the same values as the minimum list.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                            Case 6 '56
                                lVBRMaxBitrate = 56
                            Case 7 '48
                                lVBRMaxBitrate = 48
                            Case 8 '40
                                lVBRMaxBitrate = 40
                            Case 9 '32
                                lVBRMaxBitrate = 32
                        End Select

                    End If

                End If

            ' The 12000 tables repeat the 16000 ones entry for entry, so switching between these
            ' two rates keeps every bitrate index on the same kbps.
            Case 6 '12000

                ' With 12000 mono, CBR index 2 and no tags, the string is -s 12000 --cbr -b 56 -m
                ' m.
                lSampleRate = 12000

                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' The same seven mono values as at 16000, from 80 down to 24.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 80
                            Case 1
                                lBitrateOrQuality = 64
                            Case 2
                                lBitrateOrQuality = 56
                            Case 3
                                lBitrateOrQuality = 48
                            Case 4
                                lBitrateOrQuality = 40
                            Case 5
                                lBitrateOrQuality = 32
                            Case 6
                                lBitrateOrQuality = 24
                        End Select

                        ' Mono minimum values match the CBR list above.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '80
                                lVBRMinBitrate = 80
                            Case 1 '64
                                lVBRMinBitrate = 64
                            Case 2 '56
                                lVBRMinBitrate = 56
                            Case 3 '48
                                lVBRMinBitrate = 48
                            Case 4 '40
                                lVBRMinBitrate = 40
                            Case 5 '32
                                lVBRMinBitrate = 32
                            Case 6 '24
                                lVBRMinBitrate = 24
                        End Select

                        ' Mono maximum values match the minimum list.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '80
                                lVBRMaxBitrate = 80
                            Case 1 '64
                                lVBRMaxBitrate = 64
                            Case 2 '56
                                lVBRMaxBitrate = 56
                            Case 3 '48
                                lVBRMaxBitrate = 48
                            Case 4 '40
                                lVBRMaxBitrate = 40
                            Case 5 '32
                                lVBRMaxBitrate = 32
                            Case 6 '24
                                lVBRMaxBitrate = 24
                        End Select


                    Else 'stereo 

                        ' Ten stereo entries, identical to the 16000 stereo CBR list.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                            Case 6
                                lBitrateOrQuality = 56
                            Case 7
                                lBitrateOrQuality = 48
                            Case 8
                                lBitrateOrQuality = 40
                            Case 9
                                lBitrateOrQuality = 32
                        End Select

                        ' Stereo minimum values, 160 at index 0 to 32 at index 9.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                            Case 6 '56
                                lVBRMinBitrate = 56
                            Case 7 '48
                                lVBRMinBitrate = 48
                            Case 8 '40
                                lVBRMinBitrate = 40
                            Case 9 '32
                                lVBRMinBitrate = 32
                        End Select

                        ' Stereo maximum values, identical to the minimum list.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                            Case 6 '56
                                lVBRMaxBitrate = 56
                            Case 7 '48
                                lVBRMaxBitrate = 48
                            Case 8 '40
                                lVBRMaxBitrate = 40
                            Case 9 '32
                                lVBRMaxBitrate = 32
                        End Select


                    End If

                End If

            ' Index 7 sets 11025, the third rate that shares the 16000 lists.
            Case 7 '11025

                ' An untagged stereo VBR run at 11025 with quality 5, minimum 9 and maximum 0
                ' produces -s 11025 --vbr-new -V5 -b32 -B160 -m "s".
                lSampleRate = 11025

                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' The same seven mono CBR values as at 16000 and 12000.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 80
                            Case 1
                                lBitrateOrQuality = 64
                            Case 2
                                lBitrateOrQuality = 56
                            Case 3
                                lBitrateOrQuality = 48
                            Case 4
                                lBitrateOrQuality = 40
                            Case 5
                                lBitrateOrQuality = 32
                            Case 6
                                lBitrateOrQuality = 24
                        End Select

                        ' Mono minimum values from 80 to 24.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '80
                                lVBRMinBitrate = 80
                            Case 1 '64
                                lVBRMinBitrate = 64
                            Case 2 '56
                                lVBRMinBitrate = 56
                            Case 3 '48
                                lVBRMinBitrate = 48
                            Case 4 '40
                                lVBRMinBitrate = 40
                            Case 5 '32
                                lVBRMinBitrate = 32
                            Case 6 '24
                                lVBRMinBitrate = 24
                        End Select

                        ' Mono maximum values from 80 to 24.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '80
                                lVBRMaxBitrate = 80
                            Case 1 '64
                                lVBRMaxBitrate = 64
                            Case 2 '56
                                lVBRMaxBitrate = 56
                            Case 3 '48
                                lVBRMaxBitrate = 48
                            Case 4 '40
                                lVBRMaxBitrate = 40
                            Case 5 '32
                                lVBRMaxBitrate = 32
                            Case 6 '24
                                lVBRMaxBitrate = 24
                        End Select

                    Else 'stereo 

                        ' Ten stereo CBR values, 160 down to 32.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                            Case 6
                                lBitrateOrQuality = 56
                            Case 7
                                lBitrateOrQuality = 48
                            Case 8
                                lBitrateOrQuality = 40
                            Case 9
                                lBitrateOrQuality = 32
                        End Select

                        ' Stereo minimum values matching the CBR list.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                            Case 6 '56
                                lVBRMinBitrate = 56
                            Case 7 '48
                                lVBRMinBitrate = 48
                            Case 8 '40
                                lVBRMinBitrate = 40
                            Case 9 '32
                                lVBRMinBitrate = 32
                        End Select

                        ' Stereo maximum values matching the minimum list.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                            Case 6 '56
                                lVBRMaxBitrate = 56
                            Case 7 '48
                                lVBRMaxBitrate = 48
                            Case 8 '40
                                lVBRMaxBitrate = 40
                            Case 9 '32
                                lVBRMaxBitrate = 32
                        End Select

                    End If

                End If

            ' 8000 has the longest lists, going down to 16 kbps. The stereo CBR list runs to index
            ' 11.
            Case 8 '8000

                ' Index 8 sets 8000, the highest index this Select maps.
                lSampleRate = 8000

                If frmMain.rbMP3CBR.Checked = True Or frmMain.rbMP3VBR.Checked = True Then

                    If frmMain.cboMP3Channels.SelectedIndex = 0 Then 'mono

                        ' Eight mono entries. The first seven match the 16000 mono list, and index
                        ' 7 adds 16.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 80
                            Case 1
                                lBitrateOrQuality = 64
                            Case 2
                                lBitrateOrQuality = 56
                            Case 3
                                lBitrateOrQuality = 48
                            Case 4
                                lBitrateOrQuality = 40
                            Case 5
                                lBitrateOrQuality = 32
                            Case 6
                                lBitrateOrQuality = 24
                            Case 7
                                lBitrateOrQuality = 16
                        End Select

                        ' The same eight mono values as the CBR list.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '80
                                lVBRMinBitrate = 80
                            Case 1 '64
                                lVBRMinBitrate = 64
                            Case 2 '56
                                lVBRMinBitrate = 56
                            Case 3 '48
                                lVBRMinBitrate = 48
                            Case 4 '40
                                lVBRMinBitrate = 40
                            Case 5 '32
                                lVBRMinBitrate = 32
                            Case 6 '24
                                lVBRMinBitrate = 24
                            Case 7 '16
                                lVBRMinBitrate = 16
                        End Select

                        ' The same eight mono values as the minimum list.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '80
                                lVBRMaxBitrate = 80
                            Case 1 '64
                                lVBRMaxBitrate = 64
                            Case 2 '56
                                lVBRMaxBitrate = 56
                            Case 3 '48
                                lVBRMaxBitrate = 48
                            Case 4 '40
                                lVBRMaxBitrate = 40
                            Case 5 '32
                                lVBRMaxBitrate = 32
                            Case 6 '24
                                lVBRMaxBitrate = 24
                            Case 7 '16
                                lVBRMaxBitrate = 16
                        End Select

                    Else 'stereo 

                        ' Indexes 0 to 9 repeat the 16000 stereo list, and 10 and 11 add 24 and
                        ' 16.
                        Select Case frmMain.cboMP3CBR.SelectedIndex
                            Case 0
                                lBitrateOrQuality = 160
                            Case 1
                                lBitrateOrQuality = 128
                            Case 2
                                lBitrateOrQuality = 112
                            Case 3
                                lBitrateOrQuality = 96
                            Case 4
                                lBitrateOrQuality = 80
                            Case 5
                                lBitrateOrQuality = 64
                            Case 6
                                lBitrateOrQuality = 56
                            Case 7
                                lBitrateOrQuality = 48
                            Case 8
                                lBitrateOrQuality = 40
                            Case 9
                                lBitrateOrQuality = 32
                            Case 10
                                lBitrateOrQuality = 24
                            Case 11
                                lBitrateOrQuality = 16
                        End Select

                        ' The stereo VBR lists at 8000 have eleven entries and no 40 kbps step.
                        ' Index 8 is 32 here against 40 in the CBR list, and index 10 is 16 here
                        ' against 24.
                        Select Case frmMain.cboMP3VBRMin.SelectedIndex
                            Case 0 '160
                                lVBRMinBitrate = 160
                            Case 1 '128
                                lVBRMinBitrate = 128
                            Case 2 '112
                                lVBRMinBitrate = 112
                            Case 3 '96
                                lVBRMinBitrate = 96
                            Case 4 '80
                                lVBRMinBitrate = 80
                            Case 5 '64
                                lVBRMinBitrate = 64
                            Case 6 '56
                                lVBRMinBitrate = 56
                            Case 7 '48
                                lVBRMinBitrate = 48
                            Case 8 '32
                                lVBRMinBitrate = 32
                            Case 9 '24
                                lVBRMinBitrate = 24
                            ' Index 10 is the last entry. Index 11, valid in the CBR list, leaves
                            ' the minimum at 0.
                            Case 10 '16
                                lVBRMinBitrate = 16
                        End Select

                        ' The maximum list follows the minimum list, also without 40, so index 8
                        ' gives -B32.
                        Select Case frmMain.cboMP3VBRMax.SelectedIndex
                            Case 0 '160
                                lVBRMaxBitrate = 160
                            Case 1 '128
                                lVBRMaxBitrate = 128
                            Case 2 '112
                                lVBRMaxBitrate = 112
                            Case 3 '96
                                lVBRMaxBitrate = 96
                            Case 4 '80
                                lVBRMaxBitrate = 80
                            Case 5 '64
                                lVBRMaxBitrate = 64
                            Case 6 '56
                                lVBRMaxBitrate = 56
                            Case 7 '48
                                lVBRMaxBitrate = 48
                            Case 8 '32
                                lVBRMaxBitrate = 32
                            Case 9 '24
                                lVBRMaxBitrate = 24
                            Case 10 '16
                                lVBRMaxBitrate = 16
                        End Select
                    End If
                End If
        End Select

        ' Only indexes 0 and 1 are mapped. Any other index leaves lChannels at 0 and
        ' strChannelMode at Nothing. lChannels goes to ExportToFile and strChannelMode goes to the
        ' -m switch, so both stand for the same choice.
        Select Case frmMain.cboMP3Channels.SelectedIndex
            ' Index 0 is one channel and mode letter m, matching the mono tables chosen above.
            Case 0 'mono
                lChannels = 1
                strChannelMode = "m"
            ' Index 1 is two channels and mode letter s. The table branches treated every non-zero
            ' index as stereo, but only this one index sets a channel count and letter here.
            Case 1 'stereo
                lChannels = 2
                strChannelMode = "s"
        End Select


        ' This runs after the sample-rate block and overwrites lBitrateOrQuality. In VBR mode the number
        ' after -V is therefore the quality index itself (0-9), never a kbps figure. A quality
        ' index outside 0-9 leaves lBitrateOrQuality as it was.
        If frmMain.rbMP3VBR.Checked = True Then
            ' Each Case assigns its own index, so quality index 3 gives -V3. With quality index -1
            ' and 44100 stereo CBR index 4, the table value 160 is kept and the string reads
            ' -V160.
            Select Case frmMain.cboMP3VBRQuality.SelectedIndex
                Case 0
                    lBitrateOrQuality = 0
                Case 1
                    lBitrateOrQuality = 1
                Case 2
                    lBitrateOrQuality = 2
                Case 3
                    lBitrateOrQuality = 3
                Case 4
                    lBitrateOrQuality = 4
                Case 5
                    lBitrateOrQuality = 5
                Case 6
                    lBitrateOrQuality = 6
                Case 7
                    lBitrateOrQuality = 7
                Case 8
                    lBitrateOrQuality = 8
                Case 9
                    lBitrateOrQuality = 9
            End Select
        End If

        ' Used only as the last argument of ExportToFile.
        Dim strOutputFileName As String

        ' Fetched after the rate, bitrate and channel values are settled and before the encoder is
        ' configured.
        strOutputFileName = getOutputFilename()

        ' The untouched 0-100 range sends 0 and -1 as the cut points, with -1 as the end value for
        ' keeping the track to its end.
        If (frmMain.EdCutBegin.Value = 0) And (frmMain.EdCutEnd.Value = 100) Then
            ' lCutBegin already starts at 0, and with this range neither scaling step below runs,
            ' so 0 and -1 reach ExportToFile unchanged.
            lCutBegin = 0
            lCutEnd = -1
        End If
        ' This also covers an end of 100 with a begin above 0. Begin 10 and end 100 on a 240000
        ' duration give lCutBegin 24000 and lCutEnd -1, so only the start is trimmed.
        If frmMain.EdCutEnd.Value = 100 Then lCutEnd = -1

        'calculate cut begining if cut begining is set
        If frmMain.EdCutBegin.Value > 0 Then
            ' EdCutBegin and EdCutEnd are percentages of the sound duration, in the units
            ' GetSoundDuration returns. With a duration of 240000 and a begin of 10, lCutBegin is
            ' 240000 * 0.1 = 24000. A fractional product is rounded to a whole Long on assignment.
            lCutBegin = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutBegin.Value / 100)
        End If

        'calculate cut ending if cut ending is set
        If frmMain.EdCutEnd.Value < 100 Then
            ' An end of 90 on the same 240000 gives 216000. The end is a position measured from
            ' the start of the sound, the same way as the begin, not a length.
            lCutEnd = ActiveSoundEditor1.GetSoundDuration * (frmMain.EdCutEnd.Value / 100)
        End If

        ' The format and all MP3 switches are set before ExportToFile, the only call here that
        ' writes the file.
        ActiveSoundEditor1.EncodeFormats.FormatToUse = enumEncodingFormats.ENCODING_FORMAT_MP3
        ' The genre is fetched before the tag check so that the Then branch can clear it along
        ' with the others. Year, track and genre are never passed through ReplaceQuoteString.
        strAudioInfoGenre = getVerifyInfoGenre()

        ' These strAudioInfo values are not declared in this method, so clearing them here also
        ' changes them for any later code that reads them. The untagged switch strings do not use
        ' them.
        If frmMain.chkMP3Tag.Checked = False Then
            strAudioInfoYear = ""
            strAudioInfoAlbum = ""
            strAudioInfoArtist = ""
            strAudioInfoTrack = ""
            ' The genre just fetched by getVerifyInfoGenre is cleared here along with the rest.
            strAudioInfoGenre = ""
            strAudioInfoTitle = ""
            strAudioInfoComment = ""
        Else
            ' The tag values are later wrapped in double quotes inside one switch string, so a
            ' double quote left inside a value would close that quoted argument early.
            strAudioInfoAlbum = ReplaceQuoteString(strAudioInfoAlbum)
            ' Replacement runs before truncation, so the length limits below count the replaced
            ' text.
            strAudioInfoArtist = ReplaceQuoteString(strAudioInfoArtist)
            strAudioInfoTitle = ReplaceQuoteString(strAudioInfoTitle)
            strAudioInfoComment = ReplaceQuoteString(strAudioInfoComment)

            'let open source library handle title tag (set to blank)
            'to handle autoformat, auto artist - track order, arist in title, etc.

            strAudioInfoTitle = ""


            ' Mid is 1-based, so an 80-character artist keeps characters 1 to 67. Values at or
            ' under a limit pass through untouched.
            If strAudioInfoArtist.Length > 67 Then
                ' The artist limit is 67 here, while SaveAsM4A cuts the artist at 34.
                strAudioInfoArtist = Mid(strAudioInfoArtist, 1, 67)
            End If

            If strAudioInfoTitle.Length > 95 Then
                strAudioInfoTitle = Mid(strAudioInfoTitle, 1, 95)
            End If

            ' The album is cut to its first 70 characters, and the comment below to its first 29.
            If strAudioInfoAlbum.Length > 70 Then
                ' SaveAsM4A uses the same album limit of 70.
                strAudioInfoAlbum = Mid(strAudioInfoAlbum, 1, 70)
            End If

            ' SaveAsM4A uses the same comment limit of 29. A 40-character comment keeps characters
            ' 1 to 29.
            If strAudioInfoComment.Length > 29 Then
                strAudioInfoComment = Mid(strAudioInfoComment, 1, 29)
            End If
        End If

        ' Both branches set MP3_ENCODE_CUSTOM, so sample rate, bitrate and mode reach the encoder
        ' only through CustomString.
        If frmMain.rbMP3CBR.Checked = True Then 'true CBR

            ' Set on the MP3 settings of EncodeFormats to match the ENCODING_FORMAT_MP3 choice
            ' above. The AAC settings that SaveAsM4A uses are not touched here.
            ActiveSoundEditor1.EncodeFormats.MP3.EncodeMode = enumMp3EncodeModes.MP3_ENCODE_CUSTOM

            ' This is the same checkbox that decided the clearing step above. When it is checked,
            ' the string carries the quote-processed, length-limited values with an empty title.
            If frmMain.chkMP3Tag.Checked = True Then

                ' With 44100 stereo, CBR index 4 and tags on, the string starts -s 44100 --cbr -b
                ' 160 -m s --tt "" --ta "...". Each tag value sits in double quotes so that spaces
                ' stay inside one argument. The title is always empty at this point.
                ActiveSoundEditor1.EncodeFormats.MP3.CustomString = "-s " + lSampleRate.ToString + " --cbr -b " + lBitrateOrQuality.ToString + " -m " + strChannelMode.ToString + " --tt " + """" + strAudioInfoTitle + """" + " --ta " + """" + strAudioInfoArtist + """" + " --ty " + """" + strAudioInfoYear + """" + " --tl " + """" + strAudioInfoAlbum + """" + " --tn " + """" + strAudioInfoTrack + """" + " --tc " + """" + strAudioInfoComment + """" + " --tg " + """" + strAudioInfoGenre + """" + " --add-id3v2" + " --ignore-tag-errors"
            Else

                ' Untagged, the same choice gives -s 44100 --cbr -b 160 -m s. If the channel index
                ' matched neither case, strChannelMode is Nothing, and ToString on it throws here.
                ActiveSoundEditor1.EncodeFormats.MP3.CustomString = "-s " + lSampleRate.ToString + " --cbr -b " + lBitrateOrQuality.ToString + " -m " + strChannelMode.ToString
            End If


        Else 'true vbr

            ' This branch runs whenever rbMP3CBR is not checked, even if rbMP3VBR is not checked
            ' either. The quality override above runs only when rbMP3VBR is checked.
            ActiveSoundEditor1.EncodeFormats.MP3.EncodeMode = enumMp3EncodeModes.MP3_ENCODE_CUSTOM

            ' The tagged VBR string appends the same tag switches as tagged CBR, ending with
            ' --add-id3v2 and --ignore-tag-errors.
            If frmMain.chkMP3Tag.Checked = True Then

                ' In VBR mode the numbers follow -V, -b and -B with no space, and the mode letter
                ' is quoted: -s 44100 --vbr-new -V2 -b, then lVBRMinBitrate, -B, then lVBRMaxBitrate, -m
                ' "s". The mode is joined with &, so a Nothing strChannelMode becomes an empty
                ' string here instead of throwing.
                ActiveSoundEditor1.EncodeFormats.MP3.CustomString = "-s " + lSampleRate.ToString + " --vbr-new -V" + lBitrateOrQuality.ToString + " -b" + lVBRMinBitrate.ToString + " -B" + lVBRMaxBitrate.ToString + " -m " & """" & strChannelMode & """" + " --tt " + """" + strAudioInfoTitle + """" + " --ta " + """" + strAudioInfoArtist + """" + " --ty " + """" + strAudioInfoYear + """" + " --tl " + """" + strAudioInfoAlbum + """" + " --tn " + """" + strAudioInfoTrack + """" + " --tc " + """" + strAudioInfoComment + """" + " --tg " + """" + strAudioInfoGenre + """" + " --add-id3v2" + " --ignore-tag-errors"
            Else

                ' The untagged VBR form ends right after the quoted mode letter.
                ActiveSoundEditor1.EncodeFormats.MP3.CustomString = "-s " + lSampleRate.ToString + " --vbr-new -V" + lBitrateOrQuality.ToString + " -b" + lVBRMinBitrate.ToString + " -B" + lVBRMaxBitrate.ToString + " -m " & """" & strChannelMode & """"
            End If

        End If
        'save file using sampling rate, number of channels, source sample rate, begin cut, end cut, file name
        ActiveSoundEditor1.ExportToFile(lSampleRate, lChannels, 0, lCutBegin, lCutEnd, strOutputFileName)

    End Sub

End Class
