' Rebuilds the bitrate drop-down lists for four output formats (M4A, AAC, OGG and MP3) from the
' sample-rate index and channel index currently selected on the form. Each method clears its
' target combo box, fills it with "N kbps" strings ordered highest first, and selects the first
' entry, so the default is the highest bitrate allowed for that pairing. The only state involved
' is the form's combo boxes: each method reads its format's sample-rate and channel boxes and
' writes only its own bitrate box, or the three MP3 boxes. The sample-rate and channel boxes need
' a valid selection before a call; an index that matches no case leaves the bitrate list empty
' with nothing selected.
Imports System.Math
Imports AMP3DJLib
Imports ACTIVESOUNDEDITORLib

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills cboM4ABitrate for the current sample-rate and channel selection; a smaller sample-rate
    ''' index allows a higher top bitrate, and a non-zero channel index allows roughly double the
    ''' mono ceiling.
    ''' </summary>
    Private Sub setM4ABitrate()

        ' Clearing first drops the old selection as well, so a bitrate the user picked earlier is
        ' not kept even when it is still in the new list; the code below always moves the
        ' selection to the top entry.
        cboM4ABitrate.Items.Clear()
        ' Only sample-rate indices 0 to 7 have a case; -1 (nothing selected) or an index of 8 or
        ' more matches none, so the list stays empty and SelectedIndex stays -1.
        Select Case cboM4ASampleRate.SelectedIndex
            Case 0, 1
                ' Only channel index 0 gives the lower list; any other channel index, including -1
                ' when nothing is selected, falls to the Else branch.
                If cboM4AChannels.SelectedIndex = 0 Then
                    cboM4ABitrate.Items.Add("256 kbps")
                    cboM4ABitrate.Items.Add("224 kbps")
                    cboM4ABitrate.Items.Add("192 kbps")
                    cboM4ABitrate.Items.Add("160 kbps")
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("112 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("80 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("48 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.Items.Add("8 kbps")
                    ' The list is filled highest-first, so index 0 picks the highest rate: 256
                    ' kbps here, out of 13 entries. Setting SelectedIndex raises the box's
                    ' SelectedIndexChanged event, so any handler attached to it runs at this
                    ' point.
                    cboM4ABitrate.SelectedIndex = 0
                Else
                    ' For example, sample-rate index 0 or 1 with a channel index other than 0
                    ' gives 8 entries, and "320 kbps" is selected.
                    cboM4ABitrate.Items.Add("320 kbps")
                    cboM4ABitrate.Items.Add("256 kbps")
                    cboM4ABitrate.Items.Add("224 kbps")
                    cboM4ABitrate.Items.Add("192 kbps")
                    cboM4ABitrate.Items.Add("160 kbps")
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("112 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                End If
            ' Index 2 lowers the mono ceiling to 192 kbps (11 entries, down to 8 kbps), but the
            ' non-zero channel list still starts at 320 kbps.
            Case 2
                If cboM4AChannels.SelectedIndex = 0 Then
                    cboM4ABitrate.Items.Add("192 kbps")
                    cboM4ABitrate.Items.Add("160 kbps")
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("112 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("80 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("48 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.Items.Add("8 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                Else
                    ' This list has 10 entries and leaves out 112 and 80 kbps, so it is not the
                    ' mono list with higher rates added. For example, 80 kbps can be chosen with
                    ' channel index 0 but not with any other channel index here.
                    cboM4ABitrate.Items.Add("320 kbps")
                    cboM4ABitrate.Items.Add("256 kbps")
                    cboM4ABitrate.Items.Add("224 kbps")
                    cboM4ABitrate.Items.Add("192 kbps")
                    cboM4ABitrate.Items.Add("160 kbps")
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                End If
            ' Indices 3 and 4 share one pair of lists, so changing one value here changes both
            ' sample rates.
            Case 3, 4
                If cboM4AChannels.SelectedIndex = 0 Then
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("112 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("80 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("48 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.Items.Add("8 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                Else
                    ' Nine entries from 256 down to 16 kbps; like the other non-zero channel lists
                    ' from index 2 on, it skips 112 and 80 kbps.
                    cboM4ABitrate.Items.Add("256 kbps")
                    cboM4ABitrate.Items.Add("224 kbps")
                    cboM4ABitrate.Items.Add("192 kbps")
                    cboM4ABitrate.Items.Add("160 kbps")
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                End If
            ' From here on, each higher sample-rate index shortens both lists from the top. For
            ' example, at index 5 the channel-0 list keeps 7 entries (96 down to 8 kbps).
            Case 5
                If cboM4AChannels.SelectedIndex = 0 Then
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("80 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("48 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.Items.Add("8 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                Else
                    cboM4ABitrate.Items.Add("192 kbps")
                    cboM4ABitrate.Items.Add("160 kbps")
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                End If
            ' At index 6 the channel-0 list has 5 entries topping out at 64 kbps, and the other
            ' list has 5 entries topping out at 128 kbps.
            Case 6
                If cboM4AChannels.SelectedIndex = 0 Then
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("48 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.Items.Add("8 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                Else
                    cboM4ABitrate.Items.Add("128 kbps")
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                End If
            ' Index 7 is the last handled case, with 4 entries in each list; index 8, which
            ' setOGGBitrate and setMP3Bitrate do handle, leaves this list empty.
            Case 7
                If cboM4AChannels.SelectedIndex = 0 Then
                    cboM4ABitrate.Items.Add("48 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.Items.Add("8 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                Else
                    cboM4ABitrate.Items.Add("96 kbps")
                    cboM4ABitrate.Items.Add("64 kbps")
                    cboM4ABitrate.Items.Add("32 kbps")
                    cboM4ABitrate.Items.Add("16 kbps")
                    cboM4ABitrate.SelectedIndex = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Builds exactly the same lists as setM4ABitrate for every sample-rate and channel index pair,
    ''' but reads and writes the AAC boxes. Changing a table in only one of the two methods makes
    ''' them differ.
    ''' </summary>
    Private Sub setAACBitrate()

        ' As in setM4ABitrate, clearing discards the previous selection, and every matched branch
        ' below reselects index 0.
        cboAACBitrate.Items.Clear()
        ' Cases cover indices 0 to 7; any other value, including -1, leaves cboAACBitrate empty
        ' with no selection.
        Select Case cboAACSampleRate.SelectedIndex
            Case 0, 1
                ' A channel index other than 0, including -1, takes the Else list.
                If cboAACChannels.SelectedIndex = 0 Then
                    cboAACBitrate.Items.Add("256 kbps")
                    cboAACBitrate.Items.Add("224 kbps")
                    cboAACBitrate.Items.Add("192 kbps")
                    cboAACBitrate.Items.Add("160 kbps")
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("112 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("80 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("48 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.Items.Add("8 kbps")
                    cboAACBitrate.SelectedIndex = 0
                Else
                    cboAACBitrate.Items.Add("320 kbps")
                    cboAACBitrate.Items.Add("256 kbps")
                    cboAACBitrate.Items.Add("224 kbps")
                    cboAACBitrate.Items.Add("192 kbps")
                    cboAACBitrate.Items.Add("160 kbps")
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("112 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.SelectedIndex = 0
                End If
            Case 2
                If cboAACChannels.SelectedIndex = 0 Then
                    cboAACBitrate.Items.Add("192 kbps")
                    cboAACBitrate.Items.Add("160 kbps")
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("112 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("80 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("48 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.Items.Add("8 kbps")
                    cboAACBitrate.SelectedIndex = 0
                Else
                    cboAACBitrate.Items.Add("320 kbps")
                    cboAACBitrate.Items.Add("256 kbps")
                    cboAACBitrate.Items.Add("224 kbps")
                    cboAACBitrate.Items.Add("192 kbps")
                    cboAACBitrate.Items.Add("160 kbps")
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.SelectedIndex = 0
                End If
            Case 3, 4
                If cboAACChannels.SelectedIndex = 0 Then
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("112 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("80 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("48 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.Items.Add("8 kbps")
                    cboAACBitrate.SelectedIndex = 0
                Else
                    cboAACBitrate.Items.Add("256 kbps")
                    cboAACBitrate.Items.Add("224 kbps")
                    cboAACBitrate.Items.Add("192 kbps")
                    cboAACBitrate.Items.Add("160 kbps")
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.SelectedIndex = 0
                End If
            Case 5
                If cboAACChannels.SelectedIndex = 0 Then
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("80 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("48 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.Items.Add("8 kbps")
                    cboAACBitrate.SelectedIndex = 0
                Else
                    cboAACBitrate.Items.Add("192 kbps")
                    cboAACBitrate.Items.Add("160 kbps")
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.SelectedIndex = 0
                End If
            Case 6
                If cboAACChannels.SelectedIndex = 0 Then
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("48 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.Items.Add("8 kbps")
                    cboAACBitrate.SelectedIndex = 0
                Else
                    cboAACBitrate.Items.Add("128 kbps")
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.SelectedIndex = 0
                End If
            Case 7
                If cboAACChannels.SelectedIndex = 0 Then
                    cboAACBitrate.Items.Add("48 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.Items.Add("8 kbps")
                    cboAACBitrate.SelectedIndex = 0
                Else
                    cboAACBitrate.Items.Add("96 kbps")
                    cboAACBitrate.Items.Add("64 kbps")
                    cboAACBitrate.Items.Add("32 kbps")
                    cboAACBitrate.Items.Add("16 kbps")
                    cboAACBitrate.SelectedIndex = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Fills cboOGGBitrate for the current OGG sample-rate and channel selection. Its tables differ
    ''' from the M4A/AAC ones: nine cases (0 to 8), a top of 160 kbps for channel index 0 even at
    ''' index 0, and 56, 40 and 24 kbps steps that the M4A/AAC lists lack.
    ''' </summary>
    Private Sub setOGGBitrate()

        ' Clearing resets the selection; each matched case reselects the top entry, and an
        ' unmatched index leaves the box empty.
        cboOGGBitrate.Items.Clear()
        ' Handled indices run from 0 to 8; -1 or 9 and above match no case.
        Select Case cboOGGSampleRate.SelectedIndex
            Case 0
                ' Only channel index 0 picks the first list; any other value, -1 included, takes
                ' the Else list, which tops out at twice the first list's maximum (160 versus 320
                ' kbps here).
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("160 kbps")
                    cboOGGBitrate.Items.Add("128 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.Items.Add("56 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("320 kbps")
                    cboOGGBitrate.Items.Add("256 kbps")
                    cboOGGBitrate.Items.Add("224 kbps")
                    cboOGGBitrate.Items.Add("192 kbps")
                    cboOGGBitrate.Items.Add("160 kbps")
                    cboOGGBitrate.Items.Add("128 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            Case 1
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("128 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.Items.Add("56 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("256 kbps")
                    cboOGGBitrate.Items.Add("224 kbps")
                    cboOGGBitrate.Items.Add("192 kbps")
                    cboOGGBitrate.Items.Add("160 kbps")
                    cboOGGBitrate.Items.Add("128 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            Case 2
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.Items.Add("56 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("224 kbps")
                    cboOGGBitrate.Items.Add("192 kbps")
                    cboOGGBitrate.Items.Add("160 kbps")
                    cboOGGBitrate.Items.Add("128 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            ' Index 3 has short, gapped lists. The channel-0 list is 80, 56, 48 and 40 kbps with
            ' no 64, and the other list is 160, 112, 96 and 80 kbps with no 128, so index 4 offers
            ' more choices than index 3.
            Case 3
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("56 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.Items.Add("40 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("160 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            ' Indices 4 and 5 produce identical lists, written out separately rather than as Case
            ' 4, 5.
            Case 4
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.Items.Add("56 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.Items.Add("40 kbps")
                    cboOGGBitrate.Items.Add("32 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("160 kbps")
                    cboOGGBitrate.Items.Add("128 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            ' Same entries as index 4: six each, topping out at 80 or 160 kbps.
            Case 5
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.Items.Add("56 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.Items.Add("40 kbps")
                    cboOGGBitrate.Items.Add("32 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("160 kbps")
                    cboOGGBitrate.Items.Add("128 kbps")
                    cboOGGBitrate.Items.Add("112 kbps")
                    cboOGGBitrate.Items.Add("96 kbps")
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            ' Indices 6 and 7 also produce identical three-entry lists, for example 40, 32 and 24
            ' kbps for channel index 0.
            Case 6
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("40 kbps")
                    cboOGGBitrate.Items.Add("32 kbps")
                    cboOGGBitrate.Items.Add("24 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            Case 7
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("40 kbps")
                    cboOGGBitrate.Items.Add("32 kbps")
                    cboOGGBitrate.Items.Add("24 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("80 kbps")
                    cboOGGBitrate.Items.Add("64 kbps")
                    cboOGGBitrate.Items.Add("48 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
            ' The highest handled index leaves two entries per list, so the default becomes 16
            ' kbps for channel index 0 or 32 kbps otherwise.
            Case 8
                If cboOGGChannels.SelectedIndex = 0 Then
                    cboOGGBitrate.Items.Add("16 kbps")
                    cboOGGBitrate.Items.Add("8 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                Else
                    cboOGGBitrate.Items.Add("32 kbps")
                    cboOGGBitrate.Items.Add("16 kbps")
                    cboOGGBitrate.SelectedIndex = 0
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Rebuilds the MP3 CBR, VBR minimum and VBR maximum lists from the selected sample-rate
    ''' index and channel index. Each list is highest-first and matches, entry for entry, the
    ''' index-to-kbps tables in SaveAsMP3. The VBR lists equal the CBR list except at 8,000 Hz
    ''' stereo, where SaveAsMP3 has no 40 kbps entry for VBR.
    ''' </summary>
    Private Sub setMP3Bitrate()
        ' Starting with an empty array rather than Nothing lets the Length check and the loops
        ' below run without error when no case matches and strCBR is never reassigned.
        Dim strCBR() As String = New String() {}
        ' The VBR entries are shared by the minimum and maximum boxes.
        Dim strVBR() As String

        ' Each case only picks an array of entries; the boxes are filled once after the Select, so
        ' all three lists are built the same way.
        Select Case cboMP3SampleRate.SelectedIndex
            Case 0
                ' Any channel index other than 0, including -1, takes the Else array.
                If cboMP3Channels.SelectedIndex = 0 Then
                    strCBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps"}
                Else
                    strCBR = New String() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps", "112 kbps"}
                End If
            Case 1
                If cboMP3Channels.SelectedIndex = 0 Then
                    strCBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps"}
                Else
                    ' Index 1 matches index 0 for channel index 0, but its other array adds 96
                    ' kbps, giving 8 entries instead of 7.
                    strCBR = New String() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps", "112 kbps", "96 kbps"}
                End If
            Case 2
                If cboMP3Channels.SelectedIndex = 0 Then
                    strCBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps", "56 kbps", "48 kbps"}
                Else
                    strCBR = New String() {"320 kbps", "256 kbps", "224 kbps", "192 kbps", "160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps"}
                End If
            Case 3
                If cboMP3Channels.SelectedIndex = 0 Then
                    strCBR = New String() {"80 kbps", "64 kbps", "56 kbps", "48 kbps", "40 kbps"}
                Else
                    strCBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps", "56 kbps"}
                End If
            Case 4
                If cboMP3Channels.SelectedIndex = 0 Then
                    strCBR = New String() {"80 kbps", "64 kbps", "56 kbps", "48 kbps", "40 kbps", "32 kbps"}
                Else
                    strCBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps", "56 kbps", "48 kbps"}
                End If
            ' Indices 5, 6 and 7 share one pair of arrays: 7 entries (80 down to 24 kbps) or 10
            ' entries (160 down to 32 kbps).
            Case 5, 6, 7
                If cboMP3Channels.SelectedIndex = 0 Then
                    strCBR = New String() {"80 kbps", "64 kbps", "56 kbps", "48 kbps", "40 kbps", "32 kbps", "24 kbps"}
                Else
                    strCBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps", "56 kbps", "48 kbps", "40 kbps", "32 kbps"}
                End If
            ' Index 8 has the longest arrays: 8 entries for channel index 0 and 12 otherwise, down
            ' to 16 kbps.
            Case 8
                If cboMP3Channels.SelectedIndex = 0 Then
                    strCBR = New String() {"80 kbps", "64 kbps", "56 kbps", "48 kbps", "40 kbps", "32 kbps", "24 kbps", "16 kbps"}
                Else
                    strCBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps", "56 kbps", "48 kbps", "40 kbps", "32 kbps", "24 kbps", "16 kbps"}
                End If
        End Select

        ' Both variables now refer to the same array; the loops only read it, so both VBR boxes
        ' receive exactly the CBR entries unless the next check replaces strVBR.
        strVBR = strCBR
        ' For index 8 with a non-zero channel index, the VBR array has 11 entries where CBR has
        ' 12. The missing one is 40 kbps, so the VBR index for 32 kbps is 8 while the CBR index is
        ' 9.
        If cboMP3SampleRate.SelectedIndex = 8 And cboMP3Channels.SelectedIndex <> 0 Then
            strVBR = New String() {"160 kbps", "128 kbps", "112 kbps", "96 kbps", "80 kbps", "64 kbps", "56 kbps", "48 kbps", "32 kbps", "24 kbps", "16 kbps"}
        End If

        ' The maximum list is refilled before the minimum is cleared, so the VBR handlers never
        ' see both lists at -1 while the maximum is empty (their reset selects maximum index 0).
        cboMP3CBR.Items.Clear()
        ' Items are added one at a time in array order, so item index equals array index and the
        ' highest bitrate is item 0.
        For Each strItem As String In strCBR
            cboMP3CBR.Items.Add(strItem)
        Next
        cboMP3VBRMax.Items.Clear()
        For Each strItem As String In strVBR
            cboMP3VBRMax.Items.Add(strItem)
        Next
        cboMP3VBRMin.Items.Clear()
        For Each strItem As String In strVBR
            cboMP3VBRMin.Items.Add(strItem)
        Next

        ' An index outside 0 to 8 leaves the lists empty, and index 0 cannot be selected then.
        ' The minimum goes to the last item before the maximum goes to 0, as in the VBR reset.
        If strCBR.Length > 0 Then
            cboMP3CBR.SelectedIndex = 0
            ' Count - 1 puts the VBR minimum on the lowest bitrate. For example, index 0 with
            ' channel index 0 gives 6 entries, so the minimum is item 5 (64 kbps) and the maximum
            ' is item 0 (160 kbps).
            cboMP3VBRMin.SelectedIndex = cboMP3VBRMin.Items.Count - 1
            cboMP3VBRMax.SelectedIndex = 0
        End If
    End Sub

End Class
