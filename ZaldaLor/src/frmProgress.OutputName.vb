' Builds the output path for an audio export and starts the export in the chosen format.
' ExportAudioAs picks a SaveAs routine from the command label text on frmMain. getOutputFilename
' joins the chosen directory with the source file name. For CD audio tracks with the CDDB option
' checked, it instead builds folders and a name from the strAudioInfo artist, album, track and
' title values, then appends getOutputExtension. Those values must be set before getOutputFilename
' runs, since it reads them directly, and ReplaceIllegalString keeps them from breaking the path.
Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form

    'GLOBAL VARIABLES

    Private Sub ExportAudioAs()

        ' The match is on the exact label text; a value that fits no case falls through silently,
        ' so nothing is exported and no error is raised.
        Select Case frmMain.lblCmdID.Text
            Case "Option 100"
                SaveAsMP3()
            Case "Option 1"
                SaveAsM4A()
            Case "Option 2"
                SaveAsAAC()
            Case "Option 11"
                SaveAsWMA()
            Case "Option 10"
                SaveAsOGG()
            Case "Option 12"
                SaveAsWAV()
            Case "Option 3"
                SaveAsFLAC()
            Case "Option 5"
                SaveAsAU()
            Case "Option 4"
                SaveAsAIFF()
        End Select

    End Sub

    Private Function getOutputFilename() As String

        Dim strOutFilename As String

        If frmMain.strNewFileName = "" Then 'Get Output File Name

            ' A directory under four characters is taken as a drive root such as "C:\", which
            ' already ends in a separator; "D:\Music" is longer, so it gets "\" before the name.
            If Len(frmMain.txtDirectory.Text) < 4 Then
                strOutFilename = frmMain.txtDirectory.Text & frmMain.FilePart(frmMain.txtFile.Text, "NameOnly")
            Else
                strOutFilename = frmMain.txtDirectory.Text & "\" & frmMain.FilePart(frmMain.txtFile.Text, "NameOnly")
            End If

            'AUTO Renaming CD Tracks Option
            If (LCase(frmMain.FilePart(frmMain.txtFile.Text, "ExtOnly")) = "cda" AndAlso frmMain.chkCDACDDB.Checked = True) Then
                'Set Dir to Base
                If Len(frmMain.txtDirectory.Text) < 4 Then
                    ' Starts again from the bare directory, dropping the name built above, because
                    ' the tag-based name replaces it.
                    strOutFilename = frmMain.txtDirectory.Text
                Else
                    strOutFilename = frmMain.txtDirectory.Text & "\"
                End If

                'MULTI FOLDER SORTING
                If frmMain.chkCDAArtistFolder.Checked = True Then
                    ' The album folder is only nested under an artist folder; with an empty artist
                    ' no folder is made, even when the album is known.
                    If (Not strAudioInfoArtist = "") Then
                        strOutFilename = strOutFilename & ReplaceIllegalString(strAudioInfoArtist) 'Artist
                        If Not System.IO.Directory.Exists(strOutFilename) Then
                            ' Folders are created on disk while the name is still being worked
                            ' out, before any export has run.
                            System.IO.Directory.CreateDirectory(strOutFilename)
                        End If
                        strOutFilename = strOutFilename & "\"
                        If (Not strAudioInfoAlbum = "") Then
                            strOutFilename = strOutFilename & ReplaceIllegalString(strAudioInfoAlbum) 'Album
                            If Not System.IO.Directory.Exists(strOutFilename) Then
                                System.IO.Directory.CreateDirectory(strOutFilename)
                            End If
                            strOutFilename = strOutFilename & "\"
                        End If
                    End If
                End If

                ' Parts are appended in a fixed order: artist, album, track, title. For example,
                ' artist "A", track "3" and title "B" with the album box unchecked give "A - 3.
                ' B".
                If frmMain.chkCDAArtistFilename.Checked = True Then
                    If (Not strAudioInfoArtist = "") Then strOutFilename = strOutFilename & ReplaceIllegalString(strAudioInfoArtist) & " - " 'Artist
                End If

                If frmMain.chkCDAAlbumFilename.Checked = True Then
                    If (Not strAudioInfoAlbum = "") Then strOutFilename = strOutFilename & ReplaceIllegalString(strAudioInfoAlbum) & " - "
                End If

                If frmMain.chkCDATrackNoFilename.Checked = True Then
                    If (Not strAudioInfoTrack = "") Then strOutFilename = strOutFilename & ReplaceIllegalString(strAudioInfoTrack) & ". " 'Track
                End If

                If (Not strAudioInfoTitle = "") Then 'Title
                    strOutFilename = strOutFilename & ReplaceIllegalString(strAudioInfoTitle)
                Else
                    ' With no title, the source file's own name is used, so a tagged track still
                    ' gets a name.
                    strOutFilename = strOutFilename & frmMain.FilePart(frmMain.txtFile.Text, "NameOnly")
                End If

            End If

        Else 'Output file name already set
            ' A preset name is returned as it is: no extension is added, and the destination label
            ' shows its folder part.
            strOutFilename = frmMain.strNewFileName
            getOutputFilename = strOutFilename
            lblFolder.Text = "Destination: " & frmMain.FilePart(strOutFilename, "PathOnly")
            Exit Function
        End If

        'Set Extension of output file name
        strOutFilename = strOutFilename & getOutputExtension()
        getOutputFilename = strOutFilename

    End Function

    ''' <summary>
    ''' Each tag value is cleaned on its own, so a slash in an artist name can't add an extra folder
    ''' level. For example, "AC/DC: Live?" becomes "AC-DC- Live-", and an empty value returns empty.
    ''' </summary>
    Private Function ReplaceIllegalString(ByVal strTempCDDBString As String) As String

        'MODULE ID: INFO

        'Replaces illegal characters with dash
        If strTempCDDBString = "" Then
            ReplaceIllegalString = ""
            Exit Function
        Else
            Dim strTempString As String
            strTempString = strTempCDDBString
            strTempString = strTempString.Replace("\", "-")
            strTempString = strTempString.Replace("/", "-")
            strTempString = strTempString.Replace(":", "-")
            strTempString = strTempString.Replace("*", "-")
            strTempString = strTempString.Replace("?", "-")
            strTempString = strTempString.Replace("<", "-")
            strTempString = strTempString.Replace(">", "-")
            strTempString = strTempString.Replace("|", "-")
            strTempString = strTempString.Replace("""", "-")
            ReplaceIllegalString = strTempString
        End If
    End Function

    ''' <summary>
    ''' Deletes rather than replaces, and handles only three characters. For example, 'Say "Hi":
    ''' C\D' becomes 'Say Hi CD'.
    ''' </summary>
    Private Function ReplaceQuoteString(ByVal strTempID3String As String) As String

        'MODULE ID: INFO

        'Removes quote, backslash and colon characters
        If strTempID3String = "" Then
            ReplaceQuoteString = ""
            Exit Function
        Else
            Dim strTempString As String
            strTempString = strTempID3String

            strTempString = strTempString.Replace("""", "")
            strTempString = strTempString.Replace("\", "")
            strTempString = strTempString.Replace(":", "")

            ReplaceQuoteString = strTempString
        End If
    End Function

End Class
