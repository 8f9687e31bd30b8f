' Part of the main form that maps the chosen output option to a file extension, splits
' backslash-separated paths into extension, name or folder, and keeps the encoder settings
' controls consistent. The paired radio-button handlers each enable the controls of their own mode
' and disable the other mode's. Together these mean only one set of controls is active for each
' format. All shared state lives in the form's controls.
Option Strict Off
Option Explicit On


Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

  Private Function getExtension() As String

    ' The label's text picks the extension, including the dot. Any text not listed leaves the
    ' result Nothing.
    Select Case lblCmdID.Text
      Case "Option 100"
        getExtension = ".mp3"
      Case "Option 1"
        getExtension = ".m4a"
      Case "Option 2"
        getExtension = ".aac"
      Case "Option 11"
        getExtension = ".wma"
      Case "Option 10"
        getExtension = ".ogg"
      Case "Option 12"
        getExtension = ".wav"
      Case "Option 3"
        getExtension = ".flac"
      Case "Option 5"
        getExtension = ".au"
      Case "Option 4"
        getExtension = ".aiff"
    End Select

  End Function

  Public Function FilePart(FullPath As String, WhichPart As String) As String

    Dim intLoop As Integer
    Dim varReturn As Object
    Dim strTemp As String

    Select Case WhichPart
      Case "ExtOnly"
        ' InStr gives the dot's position, and any nonzero value counts as True. With no dot the
        ' result stays Nothing.
        If InStr(FullPath, ".") Then
          varReturn = Split(FullPath, ".")
          ' The last dot-separated piece wins. For example, "C:\a\song.v1.mp3" gives "mp3".
          FilePart = varReturn(UBound(varReturn))
        End If
      Case "NameOnly", "NameExt"
        ' Only backslashes separate folders here, so a forward-slash path returns whole.
        varReturn = Split(FullPath, "\")
        FilePart = varReturn(UBound(varReturn))
        If WhichPart = "NameOnly" Then
          varReturn = Split(FilePart, ".")

          ' With two or more dots, every piece but the last is rejoined with dots. For example,
          ' "song.v1.mp3" becomes "song.v1".
          If UBound(varReturn) > 1 Then

            For intLoop = 0 To UBound(varReturn) - 1
              If intLoop + 1 = UBound(varReturn) Then
                strTemp = strTemp & varReturn(intLoop)
              Else
                strTemp = strTemp & varReturn(intLoop) & "."
              End If
            Next

            FilePart = strTemp
          Else
            ' With one dot or none, the first piece is the name. For example, "song.mp3" gives
            ' "song" and "song" stays "song".
            FilePart = varReturn(LBound(varReturn))
          End If

        End If
      Case "PathOnly"
        ' Recurses for the file name and deletes it from the path. For example, "C:\a\b.txt" gives
        ' "C:\a\".
        FilePart = Replace(FullPath, FilePart(FullPath, "NameExt"), "")
    End Select

  End Function

  Private Sub cmdCancel_Click(sender As Object, e As EventArgs) Handles cmdCancel.Click

    Me.Close()

  End Sub

  ''' <summary>
  ''' CheckedChanged fires on both checking and unchecking, so each handler acts only for the button
  ''' that became checked.
  ''' </summary>
  Private Sub rbOGGQuality_CheckedChanged(sender As Object, e As EventArgs) Handles rbOGGQuality.CheckedChanged

    If rbOGGQuality.Checked = True Then

      cboOGGBitrate.Enabled = False
      tbOGGQuality.Enabled = True

    End If

  End Sub


  Private Sub rbOGGBitrate_CheckedChanged(sender As Object, e As EventArgs) Handles rbOGGBitrate.CheckedChanged

    If rbOGGBitrate.Checked = True Then

      cboOGGBitrate.Enabled = True
      tbOGGQuality.Enabled = False

    End If

  End Sub


  Private Sub rbAACBitrate_CheckedChanged(sender As Object, e As EventArgs) Handles rbAACBitrate.CheckedChanged

    If rbAACBitrate.Checked = True Then

      cboAACBitrate.Enabled = True
      tbAACQuality.Enabled = False

    End If

  End Sub


  Private Sub rbAACQuality_CheckedChanged(sender As Object, e As EventArgs) Handles rbAACQuality.CheckedChanged

    If rbAACQuality.Checked = True Then

      cboAACBitrate.Enabled = False
      tbAACQuality.Enabled = True

    End If

  End Sub

  Private Sub rbM4ABitrate_CheckedChanged(sender As Object, e As EventArgs) Handles rbM4ABitrate.CheckedChanged

    If rbM4ABitrate.Checked = True Then

      cboM4ABitrate.Enabled = True
      tbM4AQuality.Enabled = False

    End If

  End Sub


  Private Sub rbM4AQuality_CheckedChanged(sender As Object, e As EventArgs) Handles rbM4AQuality.CheckedChanged

    If rbM4AQuality.Checked = True Then

      cboM4ABitrate.Enabled = False
      tbM4AQuality.Enabled = True

    End If

  End Sub

  ''' <summary>
  ''' Constant-bitrate mode uses just the single bitrate box. The three variable-bitrate boxes and
  ''' their labels are disabled.
  ''' </summary>
  Private Sub rbMP3CBR_CheckedChanged(sender As Object, e As EventArgs) Handles rbMP3CBR.CheckedChanged

    If rbMP3CBR.Checked = True Then

      cboMP3CBR.Enabled = True
      cboMP3VBRMin.Enabled = False
      cboMP3VBRMax.Enabled = False
      cboMP3VBRQuality.Enabled = False
      lblMP3VBRMin.Enabled = False
      lblMP3VBRMax.Enabled = False
      lblMP3VBRQuality.Enabled = False

    End If

  End Sub


  Private Sub rbMP3VBR_CheckedChanged(sender As Object, e As EventArgs) Handles rbMP3VBR.CheckedChanged

    If rbMP3VBR.Checked = True Then

      cboMP3CBR.Enabled = False
      cboMP3VBRMin.Enabled = True
      cboMP3VBRMax.Enabled = True
      cboMP3VBRQuality.Enabled = True
      lblMP3VBRMin.Enabled = True
      lblMP3VBRMax.Enabled = True
      lblMP3VBRQuality.Enabled = True

    End If

  End Sub


  Private Sub setMicrosoftGSM()

    ' Each of the first four sample-rate entries selects a fixed bitrate entry. Any other index
    ' leaves the bitrate selection unchanged.
    Select Case cboWAVSampleRate.SelectedIndex

      Case 0
        cboWAVBitrate.SelectedIndex = 25
      Case 1
        cboWAVBitrate.SelectedIndex = 28
      Case 2
        cboWAVBitrate.SelectedIndex = 30
      Case 3
        cboWAVBitrate.SelectedIndex = 31

    End Select

  End Sub

End Class
