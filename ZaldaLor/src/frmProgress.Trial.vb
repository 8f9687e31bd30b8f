' Holds the trial-limit and tag-check part of the progress form. getVerifyInfoGenre passes
' strAudioInfoGenre through only when it exactly matches one of a fixed list of genre names, and
' otherwise yields an empty string. CheckTrial and ReturnExpire both point AxLockIt1 at
' strVistaPath, hide it and read its trial status, user name and registration number before
' looking at NumUses. For an unregistered user, CheckTrial stops TimerRun1, shows frmTrial and
' waits on the shared flag strFrmTrialFormLoad, then puts the remaining count in the title bar.
' ReturnExpire only reports whether that count has run out.
Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form

    'This function checks the Genre tag of the converted audio file
    'and returns a string
    Private Function getVerifyInfoGenre() As String
        Dim newstrAudioInfoGenre As String
        ' An empty tag returns early with an empty string, which is the same result Case Else
        ' would give, so this only skips the list.
        If strAudioInfoGenre = "" Then
            newstrAudioInfoGenre = ""
            Return newstrAudioInfoGenre
        End If
        ' The value is kept only on an exact match with a listed name, so "Jazz" returns "Jazz"
        ' while "Jazzy" or an unlisted genre falls to Case Else.
        Select Case strAudioInfoGenre
            Case "Blues", "Classic Rock", "Country", "Dance", "Disco", "Funk", "Grunge"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Hip-Hop", "Jazz", "Metal", "New Age", "Oldies", "Other", "Pop", "R&B"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Rap", "Reggae", "Rock", "Techno", "Industrial", "Alternative", "Ska"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Death Metal", "Pranks", "Soundtrack", "Euro-Techno", "Ambient", "Trip-Hop"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Vocal", "Jazz+Funk", "Fusion", "Trance", "Classical", "Instrumental"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Acid", "House", "Game", "Sound Clip", "Gospel", "Noise", "Alternative Rock"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Bass", "Soul", "Punk", "Space", "Meditative", "Instrumental Pop", "Instrumental Rock"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Ethnic", "Gothic", "Darkwave", "Techno-Industrial", "Electronic"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Pop-Folk", "Eurodance", "Dream", "Southern Rock", "Comedy", "Cult", "Gangsta"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Top 40", "Christian Rap", "Pop/Funk", "Jungle", "Native US", "Cabaret"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "New Wave", "Psychadelic", "Rave", "Showtunes", "Trailer", "Lo-Fi", "Tribal"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Acid Punk", "Acid Jazz", "Polka", "Retro", "Musical", "Rock & Roll", "Hard Rock"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Folk", "Folk-Rock", "National Folk", "Swing", "Fast Fusion", "Bebob", "Latin"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Revival", "Celtic", "Bluegrass", "Avantgarde", "Gothic Rock", "Progressive Rock"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Psychedelic Rock", "Symphonic Rock", "Slow Rock", "Big Band", "Chorus", "Easy Listening", "Acoustic"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Humour", "Speech", "Chanson", "Opera", "Chamber Music", "Sonata", "Symphony"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Booty Bass", "Primus", "Porn Groove", "Satire", "Slow Jam", "Club", "Tango"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Samba", "Folklore", "Ballad", "Power Ballad", "Rhythmic Soul", "Freestyle"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Duet", "Punk Rock", "Drum Solo", "Acapella", "Euro-House", "Dance Hall"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Goa", "Drum & Bass", "House", "Hardcore", "Terror", "Indie", "BritPop"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Negerpunk", "Polsk Punk", "Beat", "Christian Rock", "Merengue"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Christian Gangsta Rap", "Heavy Metal", "Black Metal", "Crossover", "Contemporary Christian"
                newstrAudioInfoGenre = strAudioInfoGenre
            Case "Salsa", "Thrash Metal", "Anime", "JPop", "Synthpop"
                newstrAudioInfoGenre = strAudioInfoGenre
            ' Any genre outside the list is cleared, so callers get either a listed name or an
            ' empty string.
            Case Else
                newstrAudioInfoGenre = ""
        End Select
        getVerifyInfoGenre = newstrAudioInfoGenre
    End Function

    ''' <summary>
    ''' Only stops the timer and raises IsFrmTrialisShow; acting on that flag is left to whatever
    ''' reads it.
    ''' </summary>
    Private Sub Expired()
        TimerRun1.Enabled = False
        IsFrmTrialisShow = True
    End Sub

    Public Sub CheckTrial()
        ' With Resume Next, a failing call to the control is skipped and the method carries on
        ' with whatever values were already set.
        On Error Resume Next
        AxLockIt1.Visible = False
        ' The path is set before any status is read, so every following query uses strVistaPath.
        AxLockIt1.SetPath(strVistaPath)
        AxLockIt1.Hidden = True
        Dim strTrialStatus As Integer
        Dim strUserName As String
        Dim strRegNumber As String

        ' All three values are read, but only the user name decides what happens next.
        strTrialStatus = AxLockIt1.GetTrialStatus
        strUserName = AxLockIt1.GetUserName
        strRegNumber = AxLockIt1.GetRegNumber

        If strUserName = "Not Registered" Then

            ' One conversion left: the timer is stopped first so it cannot fire while the trial
            ' form is up.
            If AxLockIt1.NumUses = 1 Then
                TimerRun1.Enabled = False
                frmTrial.strTrial = "one"
                strFrmTrialFormLoad = True
                frmTrial.Show()
                ' Blocks here, pumping messages, until other code sets strFrmTrialFormLoad back to
                ' False, which gives frmTrial.Show a modal-like wait.
                Do Until strFrmTrialFormLoad = False
                    Application.DoEvents()
                Loop
            End If
            ' NumUses is read again after the first dialog, so if the count has dropped to zero by
            ' then, the "zero" dialog follows straight after.
            If AxLockIt1.NumUses = 0 Then
                TimerRun1.Enabled = False
                frmTrial.strTrial = "zero"
                strFrmTrialFormLoad = True
                frmTrial.Show()
                Do Until strFrmTrialFormLoad = False
                    Application.DoEvents()
                Loop
            End If

            ' For example, with NumUses at 3 the title becomes "Progress - 3 free conversions
            ' left".
            Me.Text = "Progress - " & AxLockIt1.NumUses & " free conversions left"

        End If
        On Error GoTo 0
    End Sub

    Public Function ReturnExpire() As Boolean 'This block checks if we have any conversions
        'left to perform.
        'Sets returning value to True or False depending on the lack
        'of conversions
        On Error Resume Next
        AxLockIt1.Visible = False
        AxLockIt1.SetPath(strVistaPath)
        AxLockIt1.Hidden = True
        Dim strTrialStatus As Integer
        Dim strUserName As String
        Dim strRegNumber As String
        strTrialStatus = AxLockIt1.GetTrialStatus
        strUserName = AxLockIt1.GetUserName
        strRegNumber = AxLockIt1.GetRegNumber

        ' Any count below one, zero included, counts as expired: 1 gives False and 0 gives True.
        If AxLockIt1.NumUses < 1 Then
            ReturnExpire = True
        Else
            ReturnExpire = False
        End If
        On Error GoTo 0
    End Function

End Class
