' Declares the designer half of the main window as a Windows Forms class, holding its controls and
' a few public flags and strings. The controls include one button per output format (MP3, M4A,
' AAC, WMA, OGG, WAV, FLAC) plus general and CD ripping buttons, with panels of matching settings
' controls. There are also two trackbars for the extraction range, a folder browser, a timer and a
' tray icon. The constructor must call InitializeComponent before anything else, because every
' control field stays Nothing until then. Dispose releases the component container before the base
' form is torn down.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents so that event handlers can attach to it through Handles
    ''' clauses, and Friend so other code in the same assembly can reach it. Reassigning one of
    ''' these fields moves its handlers to the new object.
    ''' </summary>
    Friend WithEvents cmdOK As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdHelp As System.Windows.Forms.Button
    Friend WithEvents cmdAbout As System.Windows.Forms.Button
    Friend WithEvents cmdBuy As System.Windows.Forms.Button
    Friend WithEvents cmdGeneral As System.Windows.Forms.Button
    Friend WithEvents cmdCDRipping As System.Windows.Forms.Button
    Friend WithEvents cmdMP3 As System.Windows.Forms.Button
    Friend WithEvents cmdM4A As System.Windows.Forms.Button
    Friend WithEvents cmdAAC As System.Windows.Forms.Button
    Friend WithEvents cmdWMA As System.Windows.Forms.Button
    Friend WithEvents cmdOGG As System.Windows.Forms.Button
    Friend WithEvents cmdWAV As System.Windows.Forms.Button
    Friend WithEvents cmdFLAC As System.Windows.Forms.Button
    Friend WithEvents fbDirectory As System.Windows.Forms.FolderBrowserDialog
    ''' <summary>
    ''' This field is a TextBox even though its name starts with lbl, so its Text can be edited or
    ''' selected, unlike a Label.
    ''' </summary>
    Friend WithEvents lblCommandLine As System.Windows.Forms.TextBox
    Friend WithEvents lblCmdID As System.Windows.Forms.Label
    Friend WithEvents lbItems As System.Windows.Forms.ListBox
    ''' <summary>
    ''' Each format has its own Panel, such as pGeneral, pFLAC, pWMA, pOGG and pAAC, and each panel
    ''' holds that format's GroupBox and settings controls.
    ''' </summary>
    Friend WithEvents pGeneral As System.Windows.Forms.Panel
    Friend WithEvents gbExtractTime As System.Windows.Forms.GroupBox
    Friend WithEvents lblEnd As System.Windows.Forms.Label
    ''' <summary>
    ''' EdCutBegin and EdCutEnd are TrackBars, so their values are integers limited to each bar's
    ''' Minimum and Maximum.
    ''' </summary>
    Friend WithEvents EdCutEnd As System.Windows.Forms.TrackBar
    Friend WithEvents lblBegin As System.Windows.Forms.Label
    Friend WithEvents EdCutBegin As System.Windows.Forms.TrackBar
    Friend WithEvents LabelExtractTo As System.Windows.Forms.Label
    Friend WithEvents lblStart As System.Windows.Forms.Label
    Friend WithEvents chkOpenFolder As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelete As System.Windows.Forms.CheckBox
    Friend WithEvents chkSound As System.Windows.Forms.CheckBox
    Friend WithEvents chkOverwrite As System.Windows.Forms.CheckBox
    Friend WithEvents cmdBrowse As System.Windows.Forms.Button
    Friend WithEvents txtDirectory As System.Windows.Forms.TextBox
    Friend WithEvents lblConvertedFolder As System.Windows.Forms.Label
    Friend WithEvents lblWebsite As System.Windows.Forms.Label
    Friend WithEvents lblCopyrights As System.Windows.Forms.Label
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents pFLAC As System.Windows.Forms.Panel
    Friend WithEvents gbFLAC As System.Windows.Forms.GroupBox
    Friend WithEvents lstFLAC As System.Windows.Forms.ListBox
    Friend WithEvents picFLACSettings As System.Windows.Forms.PictureBox
    Friend WithEvents pWMA As System.Windows.Forms.Panel
    Friend WithEvents gbWMAProfile As System.Windows.Forms.GroupBox
    Friend WithEvents lstWMA As System.Windows.Forms.ListBox
    Friend WithEvents picWMASettings As System.Windows.Forms.PictureBox
    Friend WithEvents pOGG As System.Windows.Forms.Panel
    Friend WithEvents gbOGG As System.Windows.Forms.GroupBox
    Friend WithEvents rbOGGQuality As System.Windows.Forms.RadioButton
    Friend WithEvents rbOGGBitrate As System.Windows.Forms.RadioButton
    Friend WithEvents chkOGGTag As System.Windows.Forms.CheckBox
    Friend WithEvents lblOGG10 As System.Windows.Forms.Label
    Friend WithEvents lblOGG8 As System.Windows.Forms.Label
    Friend WithEvents lblOGG6 As System.Windows.Forms.Label
    Friend WithEvents lblOGG4 As System.Windows.Forms.Label
    Friend WithEvents lblOGG2 As System.Windows.Forms.Label
    Friend WithEvents lblOGG0 As System.Windows.Forms.Label
    ''' <summary>
    ''' tbOGGQuality sits beside labels named for 0, 2, 4, 6, 8 and 10, while a combo box offers a
    ''' bitrate; the two radio buttons choose between these two ways of setting quality.
    ''' </summary>
    Friend WithEvents tbOGGQuality As System.Windows.Forms.TrackBar
    Friend WithEvents cboOGGBitrate As System.Windows.Forms.ComboBox
    Friend WithEvents cboOGGSampleSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblOGGSampleSize As System.Windows.Forms.Label
    Friend WithEvents lblOGGChannels As System.Windows.Forms.Label
    Friend WithEvents cboOGGChannels As System.Windows.Forms.ComboBox
    Friend WithEvents cboOGGSampleRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblOGGSampleRate As System.Windows.Forms.Label
    Friend WithEvents lblOGGCodec As System.Windows.Forms.Label
    Friend WithEvents cboOGGCodec As System.Windows.Forms.ComboBox
    Friend WithEvents picOGGSettings As System.Windows.Forms.PictureBox
    Friend WithEvents pAAC As System.Windows.Forms.Panel
    Friend WithEvents gbAAC As System.Windows.Forms.GroupBox
    Friend WithEvents rbAACQuality As System.Windows.Forms.RadioButton
    Friend WithEvents rbAACBitrate As System.Windows.Forms.RadioButton
    Friend WithEvents cboWAVSampleSize As System.Windows.Forms.ComboBox
    Friend WithEvents lblWAVSampleSize As System.Windows.Forms.Label
    Friend WithEvents lblWAVChannels As System.Windows.Forms.Label
    Friend WithEvents cboWAVChannels As System.Windows.Forms.ComboBox
    Friend WithEvents cboWAVSampleRate As System.Windows.Forms.ComboBox
    Friend WithEvents lblWAVSampleRate As System.Windows.Forms.Label
    Friend WithEvents lblWAVCodec As System.Windows.Forms.Label
    Friend WithEvents cboWAVCodec As System.Windows.Forms.ComboBox
    Friend WithEvents picWAVSettings As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch these controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents txtFile As System.Windows.Forms.TextBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    ''' <summary>
    ''' NotifyIcon1 shows an icon in the notification area; the icon stays visible until the icon is
    ''' disposed or hidden.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents picWAV As System.Windows.Forms.PictureBox
    Friend WithEvents picFLAC As System.Windows.Forms.PictureBox
    Friend WithEvents picOGG As System.Windows.Forms.PictureBox
    Friend WithEvents picWMA As System.Windows.Forms.PictureBox
    Friend WithEvents picAAC As System.Windows.Forms.PictureBox
    Friend WithEvents picM4A As System.Windows.Forms.PictureBox
    Friend WithEvents picMP3 As System.Windows.Forms.PictureBox
    Friend WithEvents picGeneral As System.Windows.Forms.PictureBox
    Friend WithEvents picCDA As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' The field initializer runs during construction, before the body of New, so this Store
    ''' instance already exists when InitializeComponent runs.
    ''' </summary>
    Dim NewStore As New Store
    ''' <summary>
    ''' These public fields start out as Nothing or False, and any code holding the form can read or
    ''' change them.
    ''' </summary>
    Public strNewFileName As String
    Public isOverwrite, flgCancel As Boolean
    Public canShowBuy As Boolean
    Public isFinal As Boolean
    Public isConversionProgress As Boolean
    Public strOverwriteRespond As String
    ''' <summary>
    ''' The class keeps this string private and does not read or assign it anywhere in this part.
    ''' </summary>
    Dim strFilter As String

    ''' <summary>
    ''' InitializeComponent builds and places all the controls above, so no control may be used
    ''' before this call returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is True, the call comes from Dispose() rather than a finalizer, so
        ' managed objects can still be released. The components field is Nothing when no component
        ' needed a container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, whatever the branch above did, so the form's window handle
        ' and other resources are released.
        MyBase.Dispose(disposing)
    End Sub
End Class
