Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form

#Region "Tag & CDDB Events"

    Private Sub Amp3dj1_SoundLoaded(ByVal sender As Object, ByVal e As AxAMP3DJLib._DAmp3djEvents_SoundLoadedEvent) Handles Amp3dj1.SoundLoaded
        ' A CD track loads after its CDDB answer has filled the fields; that answer is kept, since
        ' a track has no tags of its own.
        If m_bCddbInfoAvailable = False Then
            strAudioInfoTitle = Amp3dj1.GetFileTagField(e.nPlayer, AMP3DJLib.enumTagFields.TAG_FIELD_TITLE)
            strAudioInfoArtist = Amp3dj1.GetFileTagField(e.nPlayer, AMP3DJLib.enumTagFields.TAG_FIELD_ARTIST)
            strAudioInfoAlbum = Amp3dj1.GetFileTagField(e.nPlayer, AMP3DJLib.enumTagFields.TAG_FIELD_ALBUM)
            strAudioInfoYear = Amp3dj1.GetFileTagField(e.nPlayer, AMP3DJLib.enumTagFields.TAG_FIELD_YEAR)
            strAudioInfoTrack = Amp3dj1.GetFileTagField(e.nPlayer, AMP3DJLib.enumTagFields.TAG_FIELD_TRACK)
            strAudioInfoComment = Amp3dj1.GetFileTagField(e.nPlayer, AMP3DJLib.enumTagFields.TAG_FIELD_COMMENT)
            ' The genre is kept as its name; SaveAsMP3 checks it against the genre list.
            strAudioInfoGenre = Amp3dj1.GetFileTagField(e.nPlayer, AMP3DJLib.enumTagFields.TAG_FIELD_GENRE_STRING)
        End If
        strLoadingStatus = "done"
    End Sub

    Private Sub Amp3dj1_CddbServersListAvailable(ByVal sender As Object, ByVal e As AxAMP3DJLib._DAmp3djEvents_CddbServersListAvailableEvent) Handles Amp3dj1.CddbServersListAvailable
        ' With no server there is no album lookup, and ReadAudioCDInfo ends its wait.
        If e.nServersCount = 0 Then
            strCDDBStatus = "zero"
        Else
            strCDDBStatus = "done"
        End If
    End Sub

    Private Sub Amp3dj1_CddbAlbumInfoAvailable(ByVal sender As Object, ByVal e As AxAMP3DJLib._DAmp3djEvents_CddbAlbumInfoAvailableEvent) Handles Amp3dj1.CddbAlbumInfoAvailable
        If e.bSuccess = AMP3DJLib.enumBoolean.BOOL_FALSE Then
            m_bCddbInfoAvailable = False
            strCDDBStatus = "zero"
            Exit Sub
        End If
        strAudioInfoArtist = Amp3dj1.CddbGetAlbumInfo(e.nCdDriveIndex, AMP3DJLib.enumCddbAlbumInfo.CDDB_ALBUM_ARTIST)
        strAudioInfoAlbum = Amp3dj1.CddbGetAlbumInfo(e.nCdDriveIndex, AMP3DJLib.enumCddbAlbumInfo.CDDB_ALBUM_TITLE)
        strAudioInfoYear = Amp3dj1.CddbGetAlbumInfo(e.nCdDriveIndex, AMP3DJLib.enumCddbAlbumInfo.CDDB_ALBUM_YEAR)
        strAudioInfoGenre = Amp3dj1.CddbGetAlbumInfo(e.nCdDriveIndex, AMP3DJLib.enumCddbAlbumInfo.CDDB_ALBUM_GENRE)
        ' The file name gives the track number from 1 (Track01 is 1); the control counts tracks
        ' from 0, like its drives and servers.
        strAudioInfoTrack = iTrackIndex
        m_currTrackIndex = iTrackIndex - 1
        strAudioInfoTitle = Amp3dj1.CddbGetTrackTitle(e.nCdDriveIndex, m_currTrackIndex)
        m_bCddbInfoAvailable = True
        strCDDBStatus = "done"
    End Sub

#End Region '"Tag & CDDB Events"

End Class
