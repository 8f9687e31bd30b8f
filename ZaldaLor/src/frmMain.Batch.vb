' Drives batch audio conversion from a command line of the form "id,listfile": LoadSelectedList
' fills lbItems from the list file and sets lblCmdID, CheckClickOptions maps that ID to a save
' filter and a progress icon, and ConvertToAudio then converts the items. Each item goes to
' OpeningAudioFile, and the loop pumps messages until frmProgress.strConversionStatus reads
' "done", so the items run strictly one after another. Overwrite answers pass between this form
' and frmOverwrite through the shared field strOverwriteRespond. RightClickEvents writes
' extension, command and image entries through NewStore, and RegisteredVersion shows or hides the
' buy buttons.
Option Strict Off
Option Explicit On
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Runs the whole batch in list order. CheckClickOptions must set strFilter and the progress
	''' icon before calling it, because the filter is copied into frmOverwrite for every item.
	''' </summary>
	Private Function ConvertToAudio()
		Dim i As Integer
		
		' The answer is cleared once per batch, not per item, so "Yes All" or "Skip All" holds for
		' every later item. For example, with three items and "Yes All" given on the first, items
		' two and three convert without any check or prompt.
		strOverwriteRespond = ""
		For i = 0 To lbItems.Items.Count - 1
			strNewFileName = ""
			' Clears the per-item names so nothing from the previous item carries over.
			frmOverwrite.strNewFileName = ""
			
			frmOverwrite.strFilter = strFilter
			
			' Marks the final item so code that runs later can tell the batch is ending.
			If i = lbItems.Items.Count - 1 Then
				isLastAudio = True
			End If
			
			'**Check for audio formats**
			If UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP3" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP2" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WAV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WAVE" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "OGG" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WMA" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AAC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AC3" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP4" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WAV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AIF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AIFF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "FLAC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "M4A" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WMV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "ASF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "CDA" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AU" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WVC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "M4V" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "APE" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MPC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP+" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MOD" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "VOC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "CAF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "RAW" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "PCM" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "GSM" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "VOX" Then
				
				' With isOverwrite off, existing output files are not checked and the item is
				' always converted.
				If isOverwrite Then
					If strOverwriteRespond = "Yes All" Then
						Call OpeningAudioFile((lbItems.Items.Item(i)))
					Else
						' Only a target that already exists leads to a prompt. A missing target is
						' converted directly.
						If CheckFileExist(GetConvertedFileName((lbItems.Items.Item(i))), lbItems.Items.Item(i)) Then
							If strOverwriteRespond <> "Skip All" Then
								frmOverwrite.strOldFilename = GetConvertedFileName((lbItems.Items.Item(i)))
								frmOverwrite.isOpen = True
								frmOverwrite.Show()
								
								' Shows the overwrite prompt without blocking and pumps messages
								' until it clears isOpen. Its answer is then read from
								' strOverwriteRespond.
								Do Until frmOverwrite.isOpen = False
									System.Windows.Forms.Application.DoEvents()
								Loop 
							Else
								' Under "Skip All" no prompt is shown. Setting the status to
								' "done" here lets the wait loop below finish for this skipped
								' item.
								frmProgress.strConversionStatus = "done"
							End If
							
							' Acts on the answer just given, or on the "Skip All" still held from
							' an earlier item. Both skip answers mark the item done without
							' converting it.
							If strOverwriteRespond = "Yes" Then
								Call OpeningAudioFile((lbItems.Items.Item(i)))
							ElseIf strOverwriteRespond = "Skip" Then 
								frmProgress.strConversionStatus = "done"
							ElseIf strOverwriteRespond = "Skip All" Then 
								frmProgress.strConversionStatus = "done"
							ElseIf strOverwriteRespond = "Yes All" Then 
								Call OpeningAudioFile((lbItems.Items.Item(i)))
							End If
						Else
							Call OpeningAudioFile((lbItems.Items.Item(i)))
						End If
					End If
				Else
					Call OpeningAudioFile((lbItems.Items.Item(i)))
				End If
			ElseIf UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP3" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP2" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WAV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WAVE" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "OGG" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WMA" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AAC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AC3" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP4" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WAV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AIF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AIFF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "FLAC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "M4A" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WMV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "ASF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "CDA" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "AU" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WV" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "WVC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "M4V" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "APE" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MPC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MP+" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "MOD" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "VOC" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "CAF" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "RAW" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "PCM" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "GSM" Or UCase(FilePart(lbItems.Items.Item(i), "ExtOnly")) = "VOX" Then
				Call OpeningAudioFile((lbItems.Items.Item(i)))
			End If
			
			' Blocks the batch until this item is marked finished. The skip paths set this status
			' above; any other path relies on other code to set it to "done".
			Do Until frmProgress.strConversionStatus = "done"
				System.Windows.Forms.Application.DoEvents()
			Loop 
			
			' Clears the status so the next item's wait does not end at once.
			frmProgress.strConversionStatus = ""
		Next 
		
		' Runs only after every item has been converted or skipped.
		Call CheckLastAudioEvents()
	End Function
	
	''' <summary>
	''' Resets the batch flags, then chooses the action from lblCmdID, which LoadSelectedList set to
	''' "Option " plus the ID from the command line.
	''' </summary>
	Private Sub CheckClickOptions()
		isLastAudio = False
		flgCancel = False
		isFinal = False
		
		Dim strOptions As String
		' For example, a command-line ID of 12 gives "Option 12", which selects the WAV filter and
		' icon. "Option 6" opens the settings, and "none" or any unmatched ID does nothing.
		strOptions = lblCmdID.Text
		
		'**MP3**
		If strOptions = "Option 100" Then
			strFilter = "MP3 Files (*.mp3)|*.mp3"
			Call OptionMP3()
			Call ConvertToAudio()
			
			'**M4A**
		ElseIf strOptions = "Option 1" Then 
			strFilter = "M4A Files (*.m4a)|*.m4a"
			Call OptionM4A()
			Call ConvertToAudio()
			
			'**AAC**
		ElseIf strOptions = "Option 2" Then 
			strFilter = "AAC Files (*.aac)|*.aac"
			Call OptionAAC()
			Call ConvertToAudio()
			
			'**WMA**
		ElseIf strOptions = "Option 11" Then 
			strFilter = "WMA Files (*.wma)|*.wma"
			Call OptionWMA()
			Call ConvertToAudio()
			
			'**OGG**
		ElseIf strOptions = "Option 10" Then 
			strFilter = "OGG Files (*.ogg)|*.ogg"
			Call OptionOGG()
			Call ConvertToAudio()
			
			'**WAV**
		ElseIf strOptions = "Option 12" Then 
			strFilter = "WAV Files (*.wav)|*.wav"
			Call OptionWAV()
			Call ConvertToAudio()
			
			'**FLAC**
		ElseIf strOptions = "Option 3" Then 
			strFilter = "FLAC Files (*.flac)|*.flac"
			Call optionFLAC()
			Call ConvertToAudio()
			
			'**AU**
		ElseIf strOptions = "Option 5" Then 
			strFilter = "AU Files (*.au)|*.au"
			Call optionAU()
			Call ConvertToAudio()
			
			'**AIFF**
		ElseIf strOptions = "Option 4" Then 
			strFilter = "AIFF Files (*.aiff)|*.aiff"
			Call OptionAIFF()
			Call ConvertToAudio()
			
		ElseIf strOptions = "Option 6" Then 
			Call setGeneralSettings()
		ElseIf strOptions = "none" Then 
		End If
	End Sub
	
	''' <summary>
	''' Each format sub first hides every icon, so exactly one format icon is left visible on
	''' frmProgress. No sub here ever shows picCDA.
	''' </summary>
	Private Sub OptionAIFF()
		Call OptionAllInvisible()
		frmProgress.picAIFF.Visible = True
	End Sub
	Private Sub optionAU()
		Call OptionAllInvisible()
		frmProgress.picAU.Visible = True
	End Sub
	Private Sub optionFLAC()
		Call OptionAllInvisible()
		frmProgress.picFLAC.Visible = True
	End Sub
	Private Sub OptionWAV()
		Call OptionAllInvisible()
		frmProgress.picWAV.Visible = True
	End Sub
	Private Sub OptionOGG()
		Call OptionAllInvisible()
		frmProgress.picOGG.Visible = True
	End Sub
	Private Sub OptionWMA()
		Call OptionAllInvisible()
		frmProgress.picWMA.Visible = True
	End Sub
	Private Sub OptionAAC()
		Call OptionAllInvisible()
		frmProgress.picAAC.Visible = True
	End Sub
	Private Sub OptionM4A()
		Call OptionAllInvisible()
		frmProgress.picM4A.Visible = True
	End Sub
	Private Sub OptionMP3()
		Call OptionAllInvisible()
		frmProgress.picMP3.Visible = True
	End Sub
	
	''' <summary>
	''' Must list every format icon, or icons from an earlier batch would stay visible next to the
	''' new one.
	''' </summary>
	Private Sub OptionAllInvisible()
		frmProgress.picAAC.Visible = False
		frmProgress.picCDA.Visible = False
		frmProgress.picFLAC.Visible = False
		frmProgress.picM4A.Visible = False
		frmProgress.picMP3.Visible = False
		frmProgress.picOGG.Visible = False
		frmProgress.picWAV.Visible = False
		frmProgress.picWMA.Visible = False
		frmProgress.picAU.Visible = False
		frmProgress.picAIFF.Visible = False
	End Sub
	
	''' <summary>
	''' Shows the buy buttons on both forms only when isTrialVersion is set. canShowBuy records the
	''' same choice for other code to read.
	''' </summary>
	Private Sub RegisteredVersion()
		If isTrialVersion Then
			frmProgress.cmdBuy.Visible = True
			Me.cmdBuy.Visible = True
			canShowBuy = True
		Else
			frmProgress.cmdBuy.Visible = False
			Me.cmdBuy.Visible = False
			canShowBuy = False
		End If
	End Sub
	
	''' <summary>
	''' Minimizes the form before hiding it.
	''' </summary>
	Private Sub HideForm(ByVal frm As System.Windows.Forms.Form)
		frm.WindowState = System.Windows.Forms.FormWindowState.Minimized
		' A hidden form has no taskbar button. ShowInTaskbar is not set: changing it gives the form
		' a new window, and under Mono a new window raises Load, and with it the conversion, again.
		frm.Hide()
	End Sub
	
	''' <summary>
	''' Writes each entry as a section, key and value. The paths are built from strPath with forward
	''' slashes.
	''' </summary>
	Private Sub RightClickEvents()
		
		'**To setup the regestry keys**
		NewStore.NewStore()
		NewStore.setValue("Permission", "Folders", "yes")
		' Lists the extensions that ConvertToAudio accepts, written in lower case with leading
		' dots. The string begins with "0:" and ends with a colon.
		NewStore.setValue("Permission", "Files", "0:.mp3:.mp2:.wav:.wave:.ogg:.wma:.aac:.ac3:.mp4:.aif:.aiff:.flac:.m4a:.wmv:.asf:.cda:.au:.wv:.wvc:.m4v:.ape:.mpc:.mp+:.mod:.voc:.caf:.raw:.pcm:.gsm:.vox:")
		NewStore.setValue("Command", "VBCommand", strPath & "/ZaldaLor.exe")
		
		' Entries Option0 to Option9 all use the same conversion image.
		NewStore.setValue("Images", "Option0Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option1Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option2Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option3Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option4Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option5Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option6Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option7Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option8Bitmap", strPath & "/img/conversion.bmp")
		NewStore.setValue("Images", "Option9Bitmap", strPath & "/img/conversion.bmp")
		
		' Option10 alone uses the settings image.
		NewStore.setValue("Images", "Option10Bitmap", strPath & "/img/settings.bmp")
		
	End Sub
	
	''' <summary>
	''' Reads "id,listfile" from the command line. For "1,list.txt", the comma is at position 2, so
	''' the ID is "1" and "list.txt" is the list file.
	''' </summary>
	Private Sub LoadSelectedList()
		' Any error here is ignored and execution moves on to the next statement, so a bad list
		' file leaves lbItems partly filled or empty.
		On Error Resume Next
		
		Dim strCommandLine As String
		Dim FSO As Object
		
		strCommandLine = Command()
		lblCommandLine.Text = strCommandLine
		If Len(strCommandLine) > 0 Then
			Dim lLocation As Long
			Dim strOptionId As String
			Dim strListFile As String
			Const DIVISION_SYMBOL As String = ","
			Dim LineOfFile As String
			
			FSO = CreateObject("Scripting.FileSystemObject")
			
			' Finds the first comma only, so a list-file path that contains commas stays whole.
			lLocation = InStr(1, strCommandLine, DIVISION_SYMBOL, CompareMethod.Text)
			' A comma at position 1 (empty ID) or no comma at all leaves lblCmdID and lbItems
			' unchanged.
			If lLocation > 1 Then
				strOptionId = Mid(strCommandLine, 1, lLocation - 1)
				lblCmdID.Text = "Option " & strOptionId
				' A trailing comma with nothing after it gives no list file, so only the ID is
				' set.
				If lLocation < Len(strCommandLine) Then
					strListFile = Mid(strCommandLine, lLocation + 1, Len(strCommandLine))
					
					' The list file is read as UTF-16 (Encoding.Unicode), one path per line.
					Dim textStreamReader As System.IO.TextReader = New System.IO.StreamReader(strListFile, System.Text.Encoding.Unicode)
					
					Do
						LineOfFile = textStreamReader.ReadLine
						' ReadLine returns Nothing at end of file, which ends the loop. Blank
						' lines are not treated as the end.
						If LineOfFile Is Nothing Then Exit Do
						
						If Not FSO Is Nothing Then
							' Only paths that exist as files are added, so missing or stale
							' entries are dropped without notice.
							If FSO.FileExists(LineOfFile) = True Then
								lbItems.Items.Add(LineOfFile)
							End If
						End If
					Loop 
					textStreamReader.Close()
					textStreamReader = Nothing
					' Deletes the list file once it has been read, so the same list cannot be
					' loaded a second time.
					Kill(strListFile)
					
				End If
			End If
		End If
		If Not FSO Is Nothing Then FSO = Nothing
	End Sub
End Class
