Imports System.IO

''' <summary>
''' Lists the files of a folder in a list view, each with its icon.
''' </summary>
Public Class FileIcons

    ''' <summary>
    ''' Adds one item per file of the folder, in name order as Windows lists them. The item's
    ''' Index is its position in that order, and its Text the file name.
    ''' </summary>
    Public Sub GetFileIcons(ByVal folder As String, ByVal listView As ListView)
        Dim icons As New ImageList With {.ImageSize = New Size(32, 32), .ColorDepth = ColorDepth.Depth32Bit}
        Dim files() As FileInfo = New DirectoryInfo(folder).GetFiles()
        Array.Sort(files, Function(a, b) String.Compare(a.Name, b.Name, StringComparison.OrdinalIgnoreCase))

        For Each file As FileInfo In files
            icons.Images.Add(New Icon(file.FullName))
            listView.Items.Add(file.Name, icons.Images.Count - 1)
        Next

        listView.LargeImageList = icons
        listView.SmallImageList = icons
    End Sub

End Class
