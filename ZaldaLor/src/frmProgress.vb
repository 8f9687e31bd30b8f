#Region "Imports"

Imports System.Runtime.InteropServices
Imports System.Threading
Imports System.Drawing.Printing
Imports Microsoft.Win32 'SAVE SYSTEM REGISTRY
Imports System.Media

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmProgress
    Inherits System.Windows.Forms.Form

#Region "Declarations"

    ''' <summary>
    ''' Like every String field here, this is Nothing until other code sets it, so callers should
    ''' test for Nothing before using string members.
    ''' </summary>
    Public strConversionStatus As String 'Declare string variable used to show how many files were converted.
    Public strAudioInfoTitle As String 'Track Title
    Public strAudioInfoYear As String 'Track Year
    Public strAudioInfoAlbum As String 'Track Album
    Public strAudioInfoArtist As String 'Track Artist
    Public strAudioInfoTrack As String 'track number
    Public strAudioInfoComment As String 'Track Comment
    ''' <summary>
    ''' Although it is meant to hold a genre index such as -1, it is declared as a String, so the
    ''' number must be parsed before use.
    ''' </summary>
    Public strAudioInfoGenre As String '3d selection of Winamp Genre Database, -1 returns no genre found, else a 0 to ???? based genre index related to Winamps Genre list
    Public strAudioFormatString As String 'audio format type string
    Public strLoadingStatus As String 'string used to show loading files
    Public strCDDBStatus As String 'string used to show time cddb was last updated

    ''' <summary>
    ''' Dim at class level makes these four fields Private, unlike the Public strings above; they
    ''' start at 0 and False.
    ''' </summary>
    Dim m_currTrackIndex As Integer
    Dim m_bCddbInfoAvailable As Boolean
    Dim indriveindex As Integer
    Dim iTrackIndex As Integer

    ''' <summary>
    ''' Ticks every 1000 ms once enabled.
    ''' </summary>
    Friend WithEvents TimerRun1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' This control and Amp3dj1 load their OcxState from the form's resources in
    ''' InitializeComponent, so they stay unusable until the constructor has run.
    ''' </summary>
    Friend WithEvents ActiveSoundEditor1 As AxACTIVESOUNDEDITORLib.AxActiveSoundEditor
    ''' <summary>
    ''' Both WMA lists sit below the 201-pixel client height, so they hold data but are never seen
    ''' on the form.
    ''' </summary>
    Friend WithEvents lstWMAStandard As System.Windows.Forms.ListBox
    Friend WithEvents lstWMAPro As System.Windows.Forms.ListBox
    Friend WithEvents Amp3dj1 As AxAMP3DJLib.AxAmp3dj
    ''' <summary>
    ''' It is hidden yet still added to Controls, so its ActiveX state is created along with the
    ''' visible controls.
    ''' </summary>
    Friend WithEvents AxLockIt1 As AxVBOLock.AxLockIt

#End Region

    ''' <summary>
    ''' InitializeComponent must run first, since every control is Nothing until then.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The timer and tooltip were made with this container, so they are released here only when
        ' disposing is true.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not disposing is true, so the base Form still releases its child
        ' controls, including the three ActiveX hosts.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmProgress))
        Me.cmdCancel = New System.Windows.Forms.Button
        Me.cmdBuy = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblWebsite = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.lblSettings = New System.Windows.Forms.Label
        Me.lblFolder = New System.Windows.Forms.Label
        Me.lblSource = New System.Windows.Forms.Label
        Me.picMP3 = New System.Windows.Forms.PictureBox
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.picWMA = New System.Windows.Forms.PictureBox
        Me.picAAC = New System.Windows.Forms.PictureBox
        Me.picWAV = New System.Windows.Forms.PictureBox
        Me.picOGG = New System.Windows.Forms.PictureBox
        Me.picFLAC = New System.Windows.Forms.PictureBox
        Me.picM4A = New System.Windows.Forms.PictureBox
        Me.picCDA = New System.Windows.Forms.PictureBox
        Me.picAU = New System.Windows.Forms.PictureBox
        Me.picAIFF = New System.Windows.Forms.PictureBox
        Me.TimerRun1 = New System.Windows.Forms.Timer(Me.components)
        Me.lstWMAStandard = New System.Windows.Forms.ListBox
        Me.lstWMAPro = New System.Windows.Forms.ListBox
        Me.AxLockIt1 = New AxVBOLock.AxLockIt
        Me.Amp3dj1 = New AxAMP3DJLib.AxAmp3dj
        Me.ActiveSoundEditor1 = New AxACTIVESOUNDEDITORLib.AxActiveSoundEditor
        CType(Me.picMP3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWMA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWAV, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picOGG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFLAC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picM4A, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picCDA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAU, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAIFF, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxLockIt1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Amp3dj1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveSoundEditor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmdCancel
        '
        Me.cmdCancel.Enabled = False
        Me.cmdCancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCancel.Location = New System.Drawing.Point(365, 124)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(89, 25)
        Me.cmdCancel.TabIndex = 1
        Me.cmdCancel.Text = "&Cancel"
        Me.ToolTip1.SetToolTip(Me.cmdCancel, "Cancel")
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdBuy
        '
        Me.cmdBuy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBuy.Location = New System.Drawing.Point(365, 95)
        Me.cmdBuy.Name = "cmdBuy"
        Me.cmdBuy.Size = New System.Drawing.Size(89, 25)
        Me.cmdBuy.TabIndex = 0
        Me.cmdBuy.Text = "&Buy Now"
        Me.ToolTip1.SetToolTip(Me.cmdBuy, "Buy Zaldalor")
        Me.cmdBuy.UseVisualStyleBackColor = True
        '
        'lblWebsite
        '
        Me.lblWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsite.ForeColor = System.Drawing.Color.Blue
        Me.lblWebsite.Location = New System.Drawing.Point(398, 183)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.Size = New System.Drawing.Size(56, 16)
        Me.lblWebsite.TabIndex = 2
        Me.lblWebsite.Text = "Zaldalor"
        Me.lblWebsite.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.ToolTip1.SetToolTip(Me.lblWebsite, "Zaldalor")
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(12, 156)
        Me.ProgressBar1.Maximum = 200
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(442, 23)
        Me.ProgressBar1.TabIndex = 29
        '
        'lblSettings
        '
        Me.lblSettings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSettings.Location = New System.Drawing.Point(9, 183)
        Me.lblSettings.Name = "lblSettings"
        Me.lblSettings.Size = New System.Drawing.Size(357, 16)
        Me.lblSettings.TabIndex = 30
        '
        'lblFolder
        '
        Me.lblFolder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFolder.Location = New System.Drawing.Point(12, 117)
        Me.lblFolder.Name = "lblFolder"
        Me.lblFolder.Size = New System.Drawing.Size(340, 32)
        Me.lblFolder.TabIndex = 32
        Me.lblFolder.Text = "Destination: C:\Converted Audio"
        '
        'lblSource
        '
        Me.lblSource.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSource.Location = New System.Drawing.Point(12, 76)
        Me.lblSource.Name = "lblSource"
        Me.lblSource.Size = New System.Drawing.Size(340, 32)
        Me.lblSource.TabIndex = 33
        Me.lblSource.Text = "Source:"
        '
        'picMP3
        '
        Me.picMP3.Image = CType(resources.GetObject("picMP3.Image"), System.Drawing.Image)
        Me.picMP3.Location = New System.Drawing.Point(41, 24)
        Me.picMP3.Name = "picMP3"
        Me.picMP3.Size = New System.Drawing.Size(295, 35)
        Me.picMP3.TabIndex = 35
        Me.picMP3.TabStop = False
        Me.picMP3.Visible = False
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(372, 11)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(82, 78)
        Me.picLogo.TabIndex = 36
        Me.picLogo.TabStop = False
        '
        'picWMA
        '
        Me.picWMA.Image = CType(resources.GetObject("picWMA.Image"), System.Drawing.Image)
        Me.picWMA.Location = New System.Drawing.Point(41, 24)
        Me.picWMA.Name = "picWMA"
        Me.picWMA.Size = New System.Drawing.Size(295, 35)
        Me.picWMA.TabIndex = 37
        Me.picWMA.TabStop = False
        Me.picWMA.Visible = False
        '
        'picAAC
        '
        Me.picAAC.Image = CType(resources.GetObject("picAAC.Image"), System.Drawing.Image)
        Me.picAAC.Location = New System.Drawing.Point(41, 24)
        Me.picAAC.Name = "picAAC"
        Me.picAAC.Size = New System.Drawing.Size(295, 35)
        Me.picAAC.TabIndex = 38
        Me.picAAC.TabStop = False
        Me.picAAC.Visible = False
        '
        'picWAV
        '
        Me.picWAV.Image = CType(resources.GetObject("picWAV.Image"), System.Drawing.Image)
        Me.picWAV.Location = New System.Drawing.Point(41, 24)
        Me.picWAV.Name = "picWAV"
        Me.picWAV.Size = New System.Drawing.Size(295, 35)
        Me.picWAV.TabIndex = 39
        Me.picWAV.TabStop = False
        Me.picWAV.Visible = False
        '
        'picOGG
        '
        Me.picOGG.Image = CType(resources.GetObject("picOGG.Image"), System.Drawing.Image)
        Me.picOGG.Location = New System.Drawing.Point(41, 24)
        Me.picOGG.Name = "picOGG"
        Me.picOGG.Size = New System.Drawing.Size(295, 35)
        Me.picOGG.TabIndex = 40
        Me.picOGG.TabStop = False
        Me.picOGG.Visible = False
        '
        'picFLAC
        '
        Me.picFLAC.Image = CType(resources.GetObject("picFLAC.Image"), System.Drawing.Image)
        Me.picFLAC.Location = New System.Drawing.Point(41, 24)
        Me.picFLAC.Name = "picFLAC"
        Me.picFLAC.Size = New System.Drawing.Size(295, 35)
        Me.picFLAC.TabIndex = 41
        Me.picFLAC.TabStop = False
        Me.picFLAC.Visible = False
        '
        'picM4A
        '
        Me.picM4A.Image = CType(resources.GetObject("picM4A.Image"), System.Drawing.Image)
        Me.picM4A.Location = New System.Drawing.Point(41, 24)
        Me.picM4A.Name = "picM4A"
        Me.picM4A.Size = New System.Drawing.Size(295, 35)
        Me.picM4A.TabIndex = 42
        Me.picM4A.TabStop = False
        Me.picM4A.Visible = False
        '
        'picCDA
        '
        Me.picCDA.Image = CType(resources.GetObject("picCDA.Image"), System.Drawing.Image)
        Me.picCDA.Location = New System.Drawing.Point(41, 24)
        Me.picCDA.Name = "picCDA"
        Me.picCDA.Size = New System.Drawing.Size(295, 35)
        Me.picCDA.TabIndex = 43
        Me.picCDA.TabStop = False
        Me.picCDA.Visible = False
        '
        'picAU
        '
        Me.picAU.Image = CType(resources.GetObject("picAU.Image"), System.Drawing.Image)
        Me.picAU.Location = New System.Drawing.Point(41, 24)
        Me.picAU.Name = "picAU"
        Me.picAU.Size = New System.Drawing.Size(295, 35)
        Me.picAU.TabIndex = 44
        Me.picAU.TabStop = False
        Me.picAU.Visible = False
        '
        'picAIFF
        '
        Me.picAIFF.Image = CType(resources.GetObject("picAIFF.Image"), System.Drawing.Image)
        Me.picAIFF.Location = New System.Drawing.Point(41, 24)
        Me.picAIFF.Name = "picAIFF"
        Me.picAIFF.Size = New System.Drawing.Size(295, 35)
        Me.picAIFF.TabIndex = 45
        Me.picAIFF.TabStop = False
        Me.picAIFF.Visible = False
        '
        'TimerRun1
        '
        Me.TimerRun1.Interval = 1000
        '
        'lstWMAStandard
        '
        Me.lstWMAStandard.FormattingEnabled = True
        Me.lstWMAStandard.Location = New System.Drawing.Point(15, 211)
        Me.lstWMAStandard.Name = "lstWMAStandard"
        Me.lstWMAStandard.Size = New System.Drawing.Size(212, 95)
        Me.lstWMAStandard.TabIndex = 47
        '
        'lstWMAPro
        '
        Me.lstWMAPro.FormattingEnabled = True
        Me.lstWMAPro.Location = New System.Drawing.Point(242, 211)
        Me.lstWMAPro.Name = "lstWMAPro"
        Me.lstWMAPro.Size = New System.Drawing.Size(212, 95)
        Me.lstWMAPro.TabIndex = 48
        '
        'AxLockIt1
        '
        Me.AxLockIt1.Location = New System.Drawing.Point(169, 101)
        Me.AxLockIt1.Name = "AxLockIt1"
        Me.AxLockIt1.OcxState = CType(resources.GetObject("AxLockIt1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxLockIt1.Size = New System.Drawing.Size(59, 45)
        Me.AxLockIt1.TabIndex = 50
        Me.AxLockIt1.Visible = False
        '
        'Amp3dj1
        '
        Me.Amp3dj1.Enabled = True
        Me.Amp3dj1.Location = New System.Drawing.Point(234, 102)
        Me.Amp3dj1.Name = "Amp3dj1"
        Me.Amp3dj1.OcxState = CType(resources.GetObject("Amp3dj1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Amp3dj1.Size = New System.Drawing.Size(48, 48)
        Me.Amp3dj1.TabIndex = 49
        '
        'ActiveSoundEditor1
        '
        Me.ActiveSoundEditor1.Enabled = True
        Me.ActiveSoundEditor1.Location = New System.Drawing.Point(288, 101)
        Me.ActiveSoundEditor1.Name = "ActiveSoundEditor1"
        Me.ActiveSoundEditor1.OcxState = CType(resources.GetObject("ActiveSoundEditor1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActiveSoundEditor1.Size = New System.Drawing.Size(48, 48)
        Me.ActiveSoundEditor1.TabIndex = 46
        '
        'frmProgress
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(466, 201)
        Me.ControlBox = False
        Me.Controls.Add(Me.AxLockIt1)
        Me.Controls.Add(Me.Amp3dj1)
        Me.Controls.Add(Me.lstWMAPro)
        Me.Controls.Add(Me.lstWMAStandard)
        Me.Controls.Add(Me.ActiveSoundEditor1)
        Me.Controls.Add(Me.picAIFF)
        Me.Controls.Add(Me.picAU)
        Me.Controls.Add(Me.picCDA)
        Me.Controls.Add(Me.picM4A)
        Me.Controls.Add(Me.picFLAC)
        Me.Controls.Add(Me.picOGG)
        Me.Controls.Add(Me.picWAV)
        Me.Controls.Add(Me.picAAC)
        Me.Controls.Add(Me.picWMA)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.picMP3)
        Me.Controls.Add(Me.lblSource)
        Me.Controls.Add(Me.lblFolder)
        Me.Controls.Add(Me.lblWebsite)
        Me.Controls.Add(Me.lblSettings)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.cmdBuy)
        Me.Controls.Add(Me.cmdCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmProgress"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Progress"
        CType(Me.picMP3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWMA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWAV, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picOGG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFLAC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picM4A, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picCDA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAU, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAIFF, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxLockIt1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Amp3dj1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveSoundEditor1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    ''' <summary>
    ''' It starts disabled, so other code must enable it before the user can cancel.
    ''' </summary>
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    ''' <summary>
    ''' With TabIndex 0, this button takes first focus when the form opens.
    ''' </summary>
    Friend WithEvents cmdBuy As System.Windows.Forms.Button
    ''' <summary>
    ''' Maximum is 200, not 100, so a value of 100 fills only half the bar.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' It has no designer text and stays blank until other code fills it.
    ''' </summary>
    Friend WithEvents lblSettings As System.Windows.Forms.Label
    ''' <summary>
    ''' Blue, underlined and right-aligned in the bottom corner, it sits opposite lblSettings.
    ''' </summary>
    Friend WithEvents lblWebsite As System.Windows.Forms.Label
    ''' <summary>
    ''' Its 32-pixel height allows two lines of text at this font, so a long path wraps instead of
    ''' being cut off.
    ''' </summary>
    Friend WithEvents lblFolder As System.Windows.Forms.Label
    Friend WithEvents lblSource As System.Windows.Forms.Label
    ''' <summary>
    ''' The format banners all share the same place and size and start hidden, so only one should be
    ''' shown at a time or one covers another.
    ''' </summary>
    Friend WithEvents picMP3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Unlike the format banners, the logo stays visible, in the right column above cmdBuy.
    ''' </summary>
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents picWMA As System.Windows.Forms.PictureBox
    Friend WithEvents picAAC As System.Windows.Forms.PictureBox
    Friend WithEvents picWAV As System.Windows.Forms.PictureBox
    Friend WithEvents picOGG As System.Windows.Forms.PictureBox
    Friend WithEvents picFLAC As System.Windows.Forms.PictureBox
    Friend WithEvents picM4A As System.Windows.Forms.PictureBox
    Friend WithEvents picCDA As System.Windows.Forms.PictureBox
    Friend WithEvents picAU As System.Windows.Forms.PictureBox
    Friend WithEvents picAIFF As System.Windows.Forms.PictureBox
End Class
