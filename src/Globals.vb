''' <summary>
''' The values Form1 shares, and the Windows calls it makes.
''' </summary>
Module Globals

    Public mainpath As String
    Public registered As Integer

    ' The file names and icon numbers of the last styles dropped on Empty and Full.
    Public lastempty As String = ""
    Public lastfull As String = ""
    Public lastemptynum As Integer
    Public lastfullnum As Integer

    Public os As OperatingSystem = Environment.OSVersion

    ' The list view's background image, sent with LVM_SETBKIMAGEA (4164).
    Public Structure LVBKIMAGE
        Public ulFlags As Integer
        Public hbm As IntPtr
        Public pszImage As String
        Public cchImageMax As Integer
        Public xOffsetPercent As Integer
        Public yOffsetPercent As Integer
    End Structure

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As LVBKIMAGE) As Integer
    Public Declare Function SendMessageLong Lib "user32" Alias "SendMessageA" (ByVal hWnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function SetForegroundWindow Lib "user32" (ByVal hWnd As IntPtr) As Integer
    Public Declare Function CoInitialize Lib "ole32" (ByVal pvReserved As Integer) As Integer
    Public Declare Function PlaySound Lib "winmm" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer

    Public Const SND_ASYNC As Integer = &H1
    Private Const SND_FILENAME As Integer = &H20000

    ''' <summary>
    ''' Plays a .wav file without waiting for it to end.
    ''' </summary>
    Public Sub PlayWav(ByVal file As String)
        PlaySound(file, 0, SND_ASYNC Or SND_FILENAME)
    End Sub

End Module
