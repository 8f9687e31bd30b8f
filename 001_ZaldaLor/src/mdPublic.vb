''' <summary>
''' Shared across the program; strings start as Nothing and flags as False until set.
''' </summary>
Module mdPublic
    Public strWebsite As String
    Public strBuyURL As String
    Public strPath As String
    Public strVistaPath As String
    Public isTrialVersion As Boolean
    Public canShowBuy As Boolean
    Public isLastAudio As Boolean
    Public strFrmTrialFormLoad As Boolean
    Public IsFrmTrialisShow As Boolean
End Module
