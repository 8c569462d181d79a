' Stand-in for refresh.exe, the shell's icon refresh that Apply and Default start: prints what the
' shell would now show for the Recycle Bin, read from the registry.
Module Refresh

    Private Const RecycleBin As String = "{645FF040-5081-101B-9F08-00AA002F954E}"
    Private Const Icons As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID\" & RecycleBin & "\DefaultIcon"
    Private Const Caption As String = "HKEY_CLASSES_ROOT\CLSID\" & RecycleBin
    Private Const Sound As String = "HKEY_CURRENT_USER\AppEvents\Schemes\Apps\Explorer\EmptyRecycleBin\.Current"

    Sub Main()
        Show("Icon", Icons, "")
        Show("Empty icon", Icons, "Empty")
        Show("Full icon", Icons, "Full")
        Show("Caption", Caption, "")
        Show("Localized caption", Caption, "LocalizedString")
        Show("Empty sound", Sound, "")
    End Sub

    Private Sub Show(ByVal what As String, ByVal key As String, ByVal name As String)
        Console.WriteLine("Recycle Bin {0}: {1}", what, If(Registry.GetValue(key, name, Nothing), "(not set)"))
    End Sub

End Module
