' Loads and saves the form's conversion options through LoadIni and SaveIni, and switches which of
' nine option panels is visible. LoadSettings reads each section and key into the matching
' control. It turns stored "True"/"False" text back into check states and parses numbers into
' positions and list indexes, then enables only the controls that the restored bitrate or quality
' mode uses. SaveZaldalorSettings writes the same sections and keys back from the controls when OK
' is clicked, just before the form closes. Each panel method shows one panel and hides the rest,
' and a button click handler calls each of them.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each setting is read as text by LoadIni, using a section name and a key named after its
    ''' control. The key names must match the ones SaveZaldalorSettings writes, so renaming a key
    ''' means changing both methods. Boolean keys are compared against "TRUE" after UCase, so
    ''' "True", "true" and "TRUE" all check the box, while "False", an empty string or any other
    ''' text clears it.
    ''' </summary>
    Private Sub LoadSettings()
        Dim strTemp As String

        ' The folder is used exactly as stored. Only the literal text "null", in any letter case,
        ' is swapped for a default below.
        txtDirectory.Text = LoadIni("General", "txtDirectory")

        If LCase(txtDirectory.Text) = "null" Then
            ' Mid(strPath, 1, 3) keeps the first three characters of the startup folder. Example:
            ' with strPath "C:\Program Files\Zaldalor", the default becomes "C:\Converted Audio".
            ' strPath must already be set, so setAppPath has to run before this method.
            txtDirectory.Text = Mid(strPath, 1, 3) & "Converted Audio"
        End If

        strTemp = LoadIni("General", "chkOverwrite")
        If UCase(strTemp) = "TRUE" Then
            chkOverwrite.Checked = True
            ' Within this file isOverwrite is assigned only here, from the stored value, alongside
            ' the check box.
            isOverwrite = True
        Else
            chkOverwrite.Checked = False
            isOverwrite = False
        End If

        strTemp = LoadIni("General", "chkSound")
        If UCase(strTemp) = "TRUE" Then
            chkSound.Checked = True
        Else
            chkSound.Checked = False
        End If

        strTemp = LoadIni("General", "chkDelete")
        If UCase(strTemp) = "TRUE" Then
            chkDelete.Checked = True
        Else
            chkDelete.Checked = False
        End If

        strTemp = LoadIni("General", "chkOpenFolder")
        If UCase(strTemp) = "TRUE" Then
            chkOpenFolder.Checked = True
        Else
            chkOpenFolder.Checked = False
        End If


        strTemp = LoadIni("General", "EdCutBegin")
        ' Integer.Parse throws on an empty or non-numeric entry, including "null". Every numeric
        ' key read below must therefore already hold a number in the INI file before this method
        ' runs. SaveZaldalorSettings writes every one of these keys, so a file it has saved
        ' always parses.
        EdCutBegin.Value = Integer.Parse(strTemp)
        ' The label shows the restored position as a percentage. Example: a stored "25" sets the
        ' value to 25 and the label to "25%". The label text is built from the control's value
        ' after the assignment.
        lblBegin.Text = EdCutBegin.Value & "%"
        strTemp = LoadIni("General", "EdCutEnd")
        EdCutEnd.Value = Integer.Parse(strTemp)
        lblEnd.Text = EdCutEnd.Value & "%"

        strTemp = LoadIni("WMA Settings", "lstWMA")
        ' A stored index is restored directly as the list selection. A list saved with nothing
        ' selected was written as "-1", which parses and restores the empty selection. Any other
        ' index must fit the items the list holds now.
        lstWMA.SelectedIndex = Integer.Parse(strTemp)

        strTemp = LoadIni("FLAC Settings", "lstFLAC")
        lstFLAC.SelectedIndex = Integer.Parse(strTemp)

        ' All five WAV options are restored from stored indexes. For the other formats, the codec
        ' and sample-size lists are fixed to their first entry instead.
        strTemp = LoadIni("WAV Settings", "cboWAVCodec")
        cboWAVCodec.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("WAV Settings", "cboWAVSampleRate")
        cboWAVSampleRate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("WAV Settings", "cboWAVSampleSize")
        cboWAVSampleSize.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("WAV Settings", "cboWAVChannels")
        cboWAVChannels.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("WAV Settings", "cboWAVBitrate")
        cboWAVBitrate.SelectedIndex = Integer.Parse(strTemp)

        ' The AAC codec and sample-size selections are not stored, because SaveZaldalorSettings
        ' never writes them. Every load therefore resets both to the first entry, and the M4A, OGG
        ' and MP3 blocks below do the same.
        cboAACCodec.SelectedIndex = 0
        cboAACSampleSize.SelectedIndex = 0

        strTemp = LoadIni("AAC Settings", "cboAACSampleRate")
        cboAACSampleRate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("AAC Settings", "cboAACChannels")
        cboAACChannels.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("AAC Settings", "cboAACBitrate")
        cboAACBitrate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("AAC Settings", "tbAACQuality")
        tbAACQuality.Value = Integer.Parse(strTemp)

        strTemp = LoadIni("AAC Settings", "rbAACQuality")
        If UCase(strTemp) = "TRUE" Then
            rbAACQuality.Checked = True
        Else
            rbAACQuality.Checked = False
        End If


        ' Exactly one of the AAC bitrate list and the quality control is left enabled: the list
        ' when rbAACBitrate is checked, the quality control otherwise. This block must come after
        ' the radio-button load so the enable state matches the mode restored just above.
        If rbAACBitrate.Checked = True Then
            cboAACBitrate.Enabled = True
            tbAACQuality.Enabled = False
        Else
            cboAACBitrate.Enabled = False
            tbAACQuality.Enabled = True
        End If

        cboM4ACodec.SelectedIndex = 0
        cboM4ASampleSize.SelectedIndex = 0

        strTemp = LoadIni("M4A Settings", "cboM4ASampleRate")
        cboM4ASampleRate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("M4A Settings", "cboM4AChannels")
        cboM4AChannels.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("M4A Settings", "cboM4ABitrate")
        cboM4ABitrate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("M4A Settings", "tbM4AQuality")
        tbM4AQuality.Value = Integer.Parse(strTemp)

        strTemp = LoadIni("M4A Settings", "chkM4ATag")
        If UCase(strTemp) = "TRUE" Then
            chkM4ATag.Checked = True
        Else
            chkM4ATag.Checked = False
        End If

        ' The two M4A mode buttons are stored as separate keys and read in order, bitrate first
        ' and then quality.
        strTemp = LoadIni("M4A Settings", "rbM4ABitrate")
        If UCase(strTemp) = "TRUE" Then
            rbM4ABitrate.Checked = True
        Else
            rbM4ABitrate.Checked = False
        End If

        strTemp = LoadIni("M4A Settings", "rbM4AQuality")
        If UCase(strTemp) = "TRUE" Then
            rbM4AQuality.Checked = True
        Else
            rbM4AQuality.Checked = False
        End If

        ' With bitrate mode checked, the M4A bitrate list is usable and the quality control is
        ' disabled. If neither button ended up checked, the else branch enables the quality
        ' control.
        If rbM4ABitrate.Checked = True Then
            cboM4ABitrate.Enabled = True
            tbM4AQuality.Enabled = False
        Else
            cboM4ABitrate.Enabled = False
            tbM4AQuality.Enabled = True
        End If

        cboOGGCodec.SelectedIndex = 0
        cboOGGSampleSize.SelectedIndex = 0

        strTemp = LoadIni("OGG Settings", "cboOGGSampleRate")
        cboOGGSampleRate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("OGG Settings", "cboOGGChannels")
        cboOGGChannels.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("OGG Settings", "cboOGGBitrate")
        cboOGGBitrate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("OGG Settings", "tbOGGQuality")
        tbOGGQuality.Value = Integer.Parse(strTemp)

        strTemp = LoadIni("OGG Settings", "chkOGGTag")
        If UCase(strTemp) = "TRUE" Then
            chkOGGTag.Checked = True
        Else
            chkOGGTag.Checked = False
        End If

        strTemp = LoadIni("OGG Settings", "rbOGGBitrate")
        If UCase(strTemp) = "TRUE" Then
            rbOGGBitrate.Checked = True
        Else
            rbOGGBitrate.Checked = False
        End If

        strTemp = LoadIni("OGG Settings", "rbOGGQuality")
        If UCase(strTemp) = "TRUE" Then
            rbOGGQuality.Checked = True
        Else
            rbOGGQuality.Checked = False
        End If

        ' OGG follows the same rule as M4A. Example: a file holding rbOGGBitrate=True enables
        ' cboOGGBitrate and disables tbOGGQuality, and any other value does the reverse.
        If rbOGGBitrate.Checked = True Then
            cboOGGBitrate.Enabled = True
            tbOGGQuality.Enabled = False
        Else
            cboOGGBitrate.Enabled = False
            tbOGGQuality.Enabled = True
        End If

        cboMP3Codec.SelectedIndex = 0
        cboMP3SampleSize.SelectedIndex = 0

        strTemp = LoadIni("MP3 Settings", "cboMP3SampleRate")
        cboMP3SampleRate.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("MP3 Settings", "cboMP3Channels")
        cboMP3Channels.SelectedIndex = Integer.Parse(strTemp)

        ' The CBR choice and the three VBR choices are all restored whatever the mode, so
        ' switching mode later shows the last saved values for both.
        strTemp = LoadIni("MP3 Settings", "cboMP3CBR")
        cboMP3CBR.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("MP3 Settings", "cboMP3VBRMin")
        cboMP3VBRMin.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("MP3 Settings", "cboMP3VBRMax")
        cboMP3VBRMax.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("MP3 Settings", "cboMP3VBRQuality")
        cboMP3VBRQuality.SelectedIndex = Integer.Parse(strTemp)

        strTemp = LoadIni("MP3 Settings", "chkMP3Tag")
        If UCase(strTemp) = "TRUE" Then
            chkMP3Tag.Checked = True
        Else
            chkMP3Tag.Checked = False
        End If

        strTemp = LoadIni("MP3 Settings", "rbMP3CBR")
        If UCase(strTemp) = "TRUE" Then
            rbMP3CBR.Checked = True
        Else
            rbMP3CBR.Checked = False
        End If

        strTemp = LoadIni("MP3 Settings", "rbMP3VBR")
        If UCase(strTemp) = "TRUE" Then
            rbMP3VBR.Checked = True
        Else
            rbMP3VBR.Checked = False
        End If

        ' In CBR mode only the CBR list is enabled, and the three VBR lists and their labels are
        ' disabled. In any other state, including neither button checked, the VBR controls are
        ' enabled and the CBR list is disabled.
        If rbMP3CBR.Checked = True Then
            cboMP3CBR.Enabled = True
            cboMP3VBRMin.Enabled = False
            cboMP3VBRMax.Enabled = False
            cboMP3VBRQuality.Enabled = False
            lblMP3VBRMin.Enabled = False
            lblMP3VBRMax.Enabled = False
            lblMP3VBRQuality.Enabled = False
        Else
            cboMP3CBR.Enabled = False
            cboMP3VBRMin.Enabled = True
            cboMP3VBRMax.Enabled = True
            cboMP3VBRQuality.Enabled = True
            lblMP3VBRMin.Enabled = True
            lblMP3VBRMax.Enabled = True
            lblMP3VBRQuality.Enabled = True
        End If

        ' The ripping method is restored as an index. The five CD options that follow are plain
        ' True/False keys, tested the same way as the others.
        strTemp = LoadIni("CDA Settings", "cboRippingMethod")
        cboRippingMethod.SelectedIndex = Integer.Parse(strTemp)
        strTemp = LoadIni("CDA Settings", "chkCDAArtistFolder")

        If UCase(strTemp) = "TRUE" Then
            chkCDAArtistFolder.Checked = True
        Else
            chkCDAArtistFolder.Checked = False
        End If

        strTemp = LoadIni("CDA Settings", "chkCDAArtistFilename")
        If UCase(strTemp) = "TRUE" Then
            chkCDAArtistFilename.Checked = True
        Else
            chkCDAArtistFilename.Checked = False
        End If

        strTemp = LoadIni("CDA Settings", "chkCDAAlbumFilename")
        If UCase(strTemp) = "TRUE" Then
            chkCDAAlbumFilename.Checked = True
        Else
            chkCDAAlbumFilename.Checked = False
        End If

        strTemp = LoadIni("CDA Settings", "chkCDATrackNoFilename")
        If UCase(strTemp) = "TRUE" Then
            chkCDATrackNoFilename.Checked = True
        Else
            chkCDATrackNoFilename.Checked = False
        End If

        strTemp = LoadIni("CDA Settings", "chkCDACDDB")
        If UCase(strTemp) = "TRUE" Then
            chkCDACDDB.Checked = True
        Else
            chkCDACDDB.Checked = False
        End If

    End Sub


    ''' <summary>
    ''' Sets the two path fields. strPath is the folder holding the executable. LoadSettings takes
    ''' its first three characters for the default output folder, and cmdHelp_Click appends
    ''' "\help.chm" to it, so this has to run before either of them.
    ''' </summary>
    Private Sub setAppPath()

        strPath = Application.StartupPath

        ' This folder under the shared application data folder ends with a backslash, so file
        ' names can be appended directly. Example: "C:\ProgramData\Zaldalor\".
        strVistaPath = Environment.GetFolderPath(Environment.SpecialFolder.CommonApplicationData) & "\Zaldalor\"

    End Sub

    ''' <summary>
    ''' Fills the two link fields. cmdBuy_Click passes strBuyURL to Process.Start, so this has to
    ''' run before the buy button is used.
    ''' </summary>
    Private Sub setURL()
        strWebsite = "http://www.vendor.example/zaldalorconverter.html"
        strBuyURL = "http://www.vendor.example/buy-zaldalor.html"
    End Sub


    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        ' Shows the about form modally, with this form as owner, so this form takes no input until
        ' the dialog closes.
        frmAbout.ShowDialog(Me)
    End Sub

    Private Sub cmdHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHelp.Click
        ' Process.Start opens the help file with whatever program the shell associates with .chm
        ' files. Application.StartupPath has no trailing separator, so the backslash is added
        ' here.
        System.Diagnostics.Process.Start(strPath & "\help.chm")
    End Sub

    Private Sub cmdBuy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBuy.Click
        ' Process.Start hands the link to the shell, which opens it with the default handler for
        ' its scheme.
        System.Diagnostics.Process.Start(strBuyURL)
    End Sub

    Private Sub cmdGeneral_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGeneral.Click
        setGeneralSettings()
    End Sub

    Private Sub cmdCDRipping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCDRipping.Click
        setCDASettings()
    End Sub

    ''' <summary>
    ''' Each of the nine panel methods sets Visible on all nine panels, leaving exactly one shown. A
    ''' panel added to the form has to be added to every one of these methods, or nothing here would
    ''' hide it when another panel is chosen.
    ''' </summary>
    Private Sub setGeneralSettings()
        pGeneral.Visible = True
        pCDA.Visible = False
        pMP3.Visible = False
        pM4A.Visible = False
        pAAC.Visible = False
        pWMA.Visible = False
        pOGG.Visible = False
        pWAV.Visible = False
        pFLAC.Visible = False

    End Sub

    Private Sub setCDASettings()
        pGeneral.Visible = False
        pCDA.Visible = True
        pMP3.Visible = False
        pM4A.Visible = False
        pAAC.Visible = False
        pWMA.Visible = False
        pOGG.Visible = False
        pWAV.Visible = False
        pFLAC.Visible = False
    End Sub

    Private Sub setMP3Settings()
        pGeneral.Visible = False
        pCDA.Visible = False
        pMP3.Visible = True
        pM4A.Visible = False
        pAAC.Visible = False
        pWMA.Visible = False
        pOGG.Visible = False
        pWAV.Visible = False
        pFLAC.Visible = False
    End Sub

    Private Sub setM4ASettings()
        pGeneral.Visible = False
        pCDA.Visible = False
        pMP3.Visible = False
        pM4A.Visible = True
        pAAC.Visible = False
        pWMA.Visible = False
        pOGG.Visible = False
        pWAV.Visible = False
        pFLAC.Visible = False
    End Sub

    Private Sub setAACSettings()
        pGeneral.Visible = False
        pCDA.Visible = False
        pMP3.Visible = False
        pM4A.Visible = False
        pAAC.Visible = True
        pWMA.Visible = False
        pOGG.Visible = False
        pWAV.Visible = False
        pFLAC.Visible = False
    End Sub

    Private Sub setWMASettings()
        pGeneral.Visible = False
        pCDA.Visible = False
        pMP3.Visible = False
        pM4A.Visible = False
        pAAC.Visible = False
        pWMA.Visible = True
        pOGG.Visible = False
        pWAV.Visible = False
        pFLAC.Visible = False
    End Sub

    Private Sub setOGGSettings()
        pGeneral.Visible = False
        pCDA.Visible = False
        pMP3.Visible = False
        pM4A.Visible = False
        pAAC.Visible = False
        pWMA.Visible = False
        pOGG.Visible = True
        pWAV.Visible = False
        pFLAC.Visible = False
    End Sub

    ''' <summary>
    ''' The WAV panel is shown first and the others are hidden afterwards. The end state is the same
    ''' as in the other panel methods.
    ''' </summary>
    Private Sub setWAVSettings()
        pWAV.Visible = True
        pGeneral.Visible = False
        pCDA.Visible = False
        pMP3.Visible = False
        pM4A.Visible = False
        pAAC.Visible = False
        pWMA.Visible = False
        pOGG.Visible = False
        pFLAC.Visible = False
    End Sub

    Private Sub setFLACSettings()
        pGeneral.Visible = False
        pCDA.Visible = False
        pMP3.Visible = False
        pM4A.Visible = False
        pAAC.Visible = False
        pWMA.Visible = False
        pOGG.Visible = False
        pWAV.Visible = False
        pFLAC.Visible = True
    End Sub

    ''' <summary>
    ''' The format buttons each map to one panel method. None of these handlers reads or writes
    ''' settings.
    ''' </summary>
    Private Sub cmdMP3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdMP3.Click
        setMP3Settings()
    End Sub

    Private Sub cmdM4A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdM4A.Click
        setM4ASettings()
    End Sub

    Private Sub cmdAAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAAC.Click
        setAACSettings()
    End Sub

    Private Sub cmdWMA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWMA.Click
        setWMASettings()
    End Sub

    Private Sub cmdOGG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOGG.Click
        setOGGSettings()
    End Sub

    Private Sub cmdWAV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdWAV.Click
        setWAVSettings()
    End Sub

    Private Sub cmdFLAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFLAC.Click
        setFLACSettings()
    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        ' Settings are written before Close, so the file holds exactly what the controls show when
        ' OK is clicked. In this file, only this handler calls the save.
        SaveZaldalorSettings()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Writes every setting back under the same section and key names that LoadSettings reads.
    ''' Check states become the text "True" or "False", which the load's case-insensitive test turns
    ''' back into check states. Positions and list indexes are written with ToString, so an empty
    ''' selection is stored as "-1". The folder text is saved as typed, so a user who types "null"
    ''' gets the default folder back on the next load.
    ''' </summary>
    Private Sub SaveZaldalorSettings()
        SaveIni("General", "txtDirectory", txtDirectory.Text)

        If chkOverwrite.Checked = True Then
            SaveIni("General", "chkOverwrite", "True")
        Else
            SaveIni("General", "chkOverwrite", "False")
        End If

        If chkSound.Checked = True Then
            SaveIni("General", "chkSound", "True")
        Else
            SaveIni("General", "chkSound", "False")
        End If

        If chkDelete.Checked = True Then
            SaveIni("General", "chkDelete", "True")
        Else
            SaveIni("General", "chkDelete", "False")
        End If

        If chkOpenFolder.Checked = True Then
            SaveIni("General", "chkOpenFolder", "True")
        Else
            SaveIni("General", "chkOpenFolder", "False")
        End If

        ' Both values are written as plain integers, for example "25", which is the form
        ' Integer.Parse needs on the next load.
        SaveIni("General", "EdCutBegin", EdCutBegin.Value.ToString)
        SaveIni("General", "EdCutEnd", EdCutEnd.Value.ToString)

        SaveIni("WMA Settings", "lstWMA", lstWMA.SelectedIndex.ToString)

        SaveIni("FLAC Settings", "lstFLAC", lstFLAC.SelectedIndex.ToString)

        SaveIni("WAV Settings", "cboWAVCodec", cboWAVCodec.SelectedIndex.ToString)
        SaveIni("WAV Settings", "cboWAVSampleRate", cboWAVSampleRate.SelectedIndex.ToString)
        SaveIni("WAV Settings", "cboWAVSampleSize", cboWAVSampleSize.SelectedIndex.ToString)
        SaveIni("WAV Settings", "cboWAVChannels", cboWAVChannels.SelectedIndex.ToString)
        SaveIni("WAV Settings", "cboWAVBitrate", cboWAVBitrate.SelectedIndex.ToString)

        ' The AAC codec and sample-size choices are not written. This matches LoadSettings, which
        ' resets them to the first entry.
        SaveIni("AAC Settings", "cboAACSampleRate", cboAACSampleRate.SelectedIndex.ToString)
        SaveIni("AAC Settings", "cboAACChannels", cboAACChannels.SelectedIndex.ToString)
        SaveIni("AAC Settings", "cboAACBitrate", cboAACBitrate.SelectedIndex.ToString)
        SaveIni("AAC Settings", "tbAACQuality", tbAACQuality.Value.ToString)

        ' Both AAC mode buttons are saved as separate True/False keys, as the M4A, OGG and MP3
        ' blocks below do.
        If rbAACBitrate.Checked = True Then
            SaveIni("AAC Settings", "rbAACBitrate", "True")
        Else
            SaveIni("AAC Settings", "rbAACBitrate", "False")
        End If

        If rbAACQuality.Checked = True Then
            SaveIni("AAC Settings", "rbAACQuality", "True")
        Else
            SaveIni("AAC Settings", "rbAACQuality", "False")
        End If

        SaveIni("M4A Settings", "cboM4ASampleRate", cboM4ASampleRate.SelectedIndex.ToString)
        SaveIni("M4A Settings", "cboM4AChannels", cboM4AChannels.SelectedIndex.ToString)
        SaveIni("M4A Settings", "cboM4ABitrate", cboM4ABitrate.SelectedIndex.ToString)
        SaveIni("M4A Settings", "tbM4AQuality", tbM4AQuality.Value.ToString)

        If chkM4ATag.Checked = True Then
            SaveIni("M4A Settings", "chkM4ATag", "True")
        Else
            SaveIni("M4A Settings", "chkM4ATag", "False")
        End If

        If rbM4ABitrate.Checked = True Then
            SaveIni("M4A Settings", "rbM4ABitrate", "True")
        Else
            SaveIni("M4A Settings", "rbM4ABitrate", "False")
        End If

        If rbM4AQuality.Checked = True Then
            SaveIni("M4A Settings", "rbM4AQuality", "True")
        Else
            SaveIni("M4A Settings", "rbM4AQuality", "False")
        End If

        SaveIni("OGG Settings", "cboOGGSampleRate", cboOGGSampleRate.SelectedIndex.ToString)
        SaveIni("OGG Settings", "cboOGGChannels", cboOGGChannels.SelectedIndex.ToString)
        SaveIni("OGG Settings", "cboOGGBitrate", cboOGGBitrate.SelectedIndex.ToString)
        SaveIni("OGG Settings", "tbOGGQuality", tbOGGQuality.Value.ToString)

        If chkOGGTag.Checked = True Then
            SaveIni("OGG Settings", "chkOGGTag", "True")
        Else
            SaveIni("OGG Settings", "chkOGGTag", "False")
        End If

        If rbOGGBitrate.Checked = True Then
            SaveIni("OGG Settings", "rbOGGBitrate", "True")
        Else
            SaveIni("OGG Settings", "rbOGGBitrate", "False")
        End If

        If rbOGGQuality.Checked = True Then
            SaveIni("OGG Settings", "rbOGGQuality", "True")
        Else
            SaveIni("OGG Settings", "rbOGGQuality", "False")
        End If

        ' All six distinct MP3 index keys are saved whatever the mode. This matches LoadSettings,
        ' which restores both the CBR and the VBR choices.
        SaveIni("MP3 Settings", "cboMP3SampleRate", cboMP3SampleRate.SelectedIndex.ToString)
        SaveIni("MP3 Settings", "cboMP3Channels", cboMP3Channels.SelectedIndex.ToString)
        SaveIni("MP3 Settings", "cboMP3CBR", cboMP3CBR.SelectedIndex.ToString)
        SaveIni("MP3 Settings", "cboMP3VBRMin", cboMP3VBRMin.SelectedIndex.ToString)
        SaveIni("MP3 Settings", "cboMP3VBRMax", cboMP3VBRMax.SelectedIndex.ToString)
        SaveIni("MP3 Settings", "cboMP3VBRQuality", cboMP3VBRQuality.SelectedIndex.ToString)
        SaveIni("MP3 Settings", "cboMP3VBRMax", cboMP3VBRMax.SelectedIndex.ToString)
        SaveIni("MP3 Settings", "cboMP3VBRQuality", cboMP3VBRQuality.SelectedIndex.ToString)

        If rbMP3CBR.Checked = True Then
            SaveIni("MP3 Settings", "rbMP3CBR", "True")
        Else
            SaveIni("MP3 Settings", "rbMP3CBR", "False")
        End If

        If rbMP3VBR.Checked = True Then
            SaveIni("MP3 Settings", "rbMP3VBR", "True")
        Else
            SaveIni("MP3 Settings", "rbMP3VBR", "False")
        End If

        If chkMP3Tag.Checked = True Then
            SaveIni("MP3 Settings", "chkMP3Tag", "True")
        Else
            SaveIni("MP3 Settings", "chkMP3Tag", "False")
        End If

        ' The ripping method index and the CD check boxes end the save. Each key name here must
        ' match the one LoadSettings reads, or that option comes back unchecked or fails to parse.
        SaveIni("CDA Settings", "cboRippingMethod", cboRippingMethod.SelectedIndex.ToString)

        If chkCDAArtistFolder.Checked = True Then
            SaveIni("CDA Settings", "chkCDAArtistFolder", "True")
        Else
            SaveIni("CDA Settings", "chkCDAArtistFolder", "False")
        End If

        If chkCDAArtistFolder.Checked = True Then
            SaveIni("CDA Settings", "chkCDAArtistFolder", "True")
        Else
            SaveIni("CDA Settings", "chkCDAArtistFolder", "False")
        End If

        If chkCDAArtistFilename.Checked = True Then
            SaveIni("CDA Settings", "chkCDAArtistFilename", "True")
        Else
            SaveIni("CDA Settings", "chkCDAArtistFilename", "False")
        End If

        If chkCDAAlbumFilename.Checked = True Then
            SaveIni("CDA Settings", "chkCDAAlbumFilename", "True")
        Else
            SaveIni("CDA Settings", "chkCDAAlbumFilename", "False")
        End If

        If chkCDATrackNoFilename.Checked = True Then
            SaveIni("CDA Settings", "chkCDATrackNoFilename", "True")
        Else
            SaveIni("CDA Settings", "chkCDATrackNoFilename", "False")
        End If

        ' Nothing in the save depends on call order, because each SaveIni call names its own
        ' section and key.
        If chkCDACDDB.Checked = True Then
            SaveIni("CDA Settings", "chkCDACDDB", "True")
        Else
            SaveIni("CDA Settings", "chkCDACDDB", "False")
        End If

    End Sub


End Class
