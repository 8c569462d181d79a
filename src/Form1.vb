' Drives a window for customising the Recycle Bin. It lists icon files from the toilets folder,
' lets the user drag one onto each of two picture boxes to pick the full and empty icons, and
' writes those picks plus a caption and an empty-bin sound into the registry. Form1_Load sets the
' shared variables mainpath, registered, lastemptynum and lastfullnum, which the drop handlers
' then update and ButtonItem3_Click_1 reads, so Load must run before any other handler here.
' ButtonItem4_Click writes system defaults instead, and both registry handlers end by starting
' refresh.exe. The registered flag turns the sound features on or off and decides whether dropped
' list indexes are remapped.
Imports Microsoft.Win32

Public Class Form1

    ''' <summary>
    ''' Gives the file list a bitmap background by filling an LVBKIMAGE structure and sending it to
    ''' the list view's window handle, then sending a second message to the same handle.
    ''' </summary>
    Private Sub SetBackground()
        ' Built from mainpath, so this only finds the bitmap after Form1_Load has set mainpath.
        Dim tfilename As String = mainpath & "\purchase.bmp"

        Dim lv As LVBKIMAGE
        lv.ulFlags = 2
        ' The path is passed with a trailing null character, and cchImageMax counts that
        ' character: a 19-character path such as C:\App\purchase.bmp gives 20.
        lv.pszImage = tfilename & vbNullChar
        lv.cchImageMax = Len(tfilename) + 1
        ' For a list 400 pixels wide this is 100 / 400 + 100 = 100.25, so the offset stays just
        ' above 100 for any width greater than 1.
        lv.xOffsetPercent = (100 / lvwPathFiles.Width) + 100
        lv.yOffsetPercent = (100 / lvwPathFiles.Height) + 100

        SendMessage(lvwPathFiles.Handle, 4164, 0, lv)

        SendMessageLong(lvwPathFiles.Handle, 4134, 0, -1)

    End Sub

    Private Sub RibbonPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Hard-set to 0 on every start, so every branch below that tests registered takes its
        ' unregistered path.
        registered = 0
        ' Every file path in the form is built from this folder, including the icons, sounds, help
        ' file and refresh.exe.
        mainpath = My.Application.Info.DirectoryPath

        If registered <> 1 Then
            ' The list view loads its background image through COM, so COM is initialised before
            ' SetBackground sends its message.
            CoInitialize(0)

            SetBackground()

        End If

        PictureBox1.AllowDrop = True
        PictureBox2.AllowDrop = True

        Dim fili As New FileIcons

        TextBoxItem1.TextBox.Text = "Toilet"

        TextBoxItem1.TextBox.BackColor = Color.WhiteSmoke

        TextBoxItem1.TextBox.ForeColor = Color.Black

        ' When unregistered, the sound combo box is locked on " None". ButtonItem3_Click_1 and
        ' ButtonItem7_Click skip sound handling while registered is 0, so this combo has no effect
        ' then.
        If registered = 0 Then
            ButtonX1.Visible = True

            LinkLabel1.Visible = True

            Me.ComboBoxItem1.ComboBoxEx.Text = " None"

            Me.ComboBoxItem1.ComboBoxEx.Enabled = False

        Else
            Me.ComboBoxItem1.ComboBoxEx.Text = " Flush 1"

        End If

        Me.ComboBoxItem1.ComboBoxEx.BackColor = Color.WhiteSmoke

        Me.ComboBoxItem1.ComboBoxEx.ForeColor = System.Drawing.Color.Black

        ' Cleared first so that running Load again does not add the toilets folder's entries
        ' twice.
        lvwPathFiles.Items.Clear()

        ' Fills the list from the toilets folder. The drop handlers later use each item's Text as
        ' a file name inside that same folder.
        fili.GetFileIcons(mainpath & "\toilets", lvwPathFiles)

        ' Starting images only. lastfull and lastempty are not set here, so ButtonItem3_Click_1
        ' copies nothing until an icon has been dropped.
        PictureBox1.Image = System.Drawing.Image.FromFile(mainpath & "/dfull.ico")

        PictureBox2.Image = System.Drawing.Image.FromFile(mainpath & "/dempty.ico")

        ' Default icon numbers that ButtonItem3_Click_1 writes if no icon is dropped: empty uses 0
        ' and full uses 1.
        lastemptynum = 0
        lastfullnum = 1

        ' Pending messages are processed before the window is brought to the foreground.
        System.Windows.Forms.Application.DoEvents()

        SetForegroundWindow(Me.Handle)

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub lvwPathFiles_ItemDrag(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs)
        lvwPathFiles.DoDragDrop(sender.ToString, DragDropEffects.Copy)
    End Sub

    Private Sub lvwPathFiles_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)


    End Sub

    Private Sub lvwPathFiles_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub

    Private Sub lvwPathFiles_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub lvwPathFiles_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub

    ''' <summary>
    ''' Sets the full-bin icon. The dragged data is ignored, and the choice comes from the list's
    ''' current selection.
    ''' </summary>
    Private Sub PictureBox1_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragDrop
        Dim tfile As String = ""
        Dim eachItem As ListViewItem

        If lvwPathFiles.SelectedItems.Count > 0 Then
            ' With several items selected, each pass overwrites tfile and lastfullnum, so only the
            ' last selected item counts.
            For Each eachItem In lvwPathFiles.SelectedItems
                tfile = eachItem.Text
                lastfullnum = eachItem.Index

                ' When unregistered, list indexes 2 to 15 are remapped to other icon numbers, for
                ' example 4 becomes 8 and both 10 and 11 become 22. Indexes 0, 1 and anything
                ' above 15 pass through unchanged.
                If registered = 0 Then
                    If lastfullnum = 2 Then
                        lastfullnum = 6
                    ElseIf lastfullnum = 3 Then
                        lastfullnum = 7
                    ElseIf lastfullnum = 4 Then
                        lastfullnum = 8
                    ElseIf lastfullnum = 5 Then
                        lastfullnum = 9
                    ElseIf lastfullnum = 6 Then
                        lastfullnum = 12
                    ElseIf lastfullnum = 7 Then
                        lastfullnum = 13
                    ElseIf lastfullnum = 8 Then
                        lastfullnum = 20
                    ElseIf lastfullnum = 9 Then
                        lastfullnum = 21
                    ElseIf lastfullnum = 10 Then
                        lastfullnum = 22
                    ElseIf lastfullnum = 11 Then
                        lastfullnum = 22
                    ElseIf lastfullnum = 12 Then
                        lastfullnum = 42
                    ElseIf lastfullnum = 13 Then
                        lastfullnum = 43
                    ElseIf lastfullnum = 14 Then
                        lastfullnum = 54
                    ElseIf lastfullnum = 15 Then
                        lastfullnum = 55
                    End If
                End If

            Next eachItem
        End If

        ' An empty tfile means nothing was selected. The picture and lastfull then keep their
        ' previous values.
        If tfile = "" Then
        Else
            ' The file name is resolved inside the toilets folder, the same folder the list was
            ' filled from.
            PictureBox1.Image = System.Drawing.Image.FromFile(mainpath & "/toilets/" & tfile)
            lastfull = tfile
        End If

    End Sub

    ''' <summary>
    ''' Accepts the drag only when text data is present. lvwPathFiles_ItemDrag1 always sends a
    ''' string, so drags from the list are allowed and other drags are refused.
    ''' </summary>
    Private Sub PictureBox1_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox1.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) = True Then
            e.Effect = DragDropEffects.Copy

        Else
            e.Effect = DragDropEffects.None

        End If

    End Sub

    Private Sub Button1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click

    End Sub

    ''' <summary>
    ''' Mirrors PictureBox1_DragDrop for the empty-bin icon, with the same remap for unregistered
    ''' use. It stores its results in lastempty and lastemptynum.
    ''' </summary>
    Private Sub PictureBox2_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox2.DragDrop
        Dim tfile As String = ""

        Dim eachItem As ListViewItem

        If lvwPathFiles.SelectedItems.Count > 0 Then
            ' As with the full icon, only the last selected item is kept.
            For Each eachItem In lvwPathFiles.SelectedItems
                tfile = eachItem.Text
                lastemptynum = eachItem.Index
                If registered = 0 Then
                    If lastemptynum = 2 Then
                        lastemptynum = 6
                    ElseIf lastemptynum = 3 Then
                        lastemptynum = 7
                    ElseIf lastemptynum = 4 Then
                        lastemptynum = 8
                    ElseIf lastemptynum = 5 Then
                        lastemptynum = 9
                    ElseIf lastemptynum = 6 Then
                        lastemptynum = 12
                    ElseIf lastemptynum = 7 Then
                        lastemptynum = 13
                    ElseIf lastemptynum = 8 Then
                        lastemptynum = 20
                    ElseIf lastemptynum = 9 Then
                        lastemptynum = 21
                    ElseIf lastemptynum = 10 Then
                        lastemptynum = 22
                    ElseIf lastemptynum = 11 Then
                        lastemptynum = 22
                    ElseIf lastemptynum = 12 Then
                        lastemptynum = 42
                    ElseIf lastemptynum = 13 Then
                        lastemptynum = 43
                    ElseIf lastemptynum = 14 Then
                        lastemptynum = 54
                    ElseIf lastemptynum = 15 Then
                        lastemptynum = 55
                    End If
                End If

            Next eachItem
        End If

        ' When nothing is selected, the previous empty icon choice stays in place.
        If tfile = "" Then
        Else
            PictureBox2.Image = System.Drawing.Image.FromFile(mainpath & "/toilets/" & tfile)
            lastempty = tfile
        End If

    End Sub

    Private Sub PictureBox2_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PictureBox2.DragEnter
        If e.Data.GetDataPresent(DataFormats.Text) = True Then
            e.Effect = DragDropEffects.Copy

        Else
            e.Effect = DragDropEffects.None

        End If

    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Starts the drag with an empty string. Only the Text format matters to the DragEnter
    ''' handlers, and the drop handlers read the selection instead of this data.
    ''' </summary>
    Private Sub lvwPathFiles_ItemDrag1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lvwPathFiles.ItemDrag
        lvwPathFiles.DoDragDrop("", DragDropEffects.Copy)

    End Sub

    Private Sub lvwPathFiles_MouseClick1(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvwPathFiles.MouseClick

    End Sub

    Private Sub lvwPathFiles_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwPathFiles.MouseHover
    End Sub

    Private Sub lvwPathFiles_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvwPathFiles.MouseMove
    End Sub

    Private Sub lvwPathFiles_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lvwPathFiles.MouseUp

    End Sub

    Private Sub lvwPathFiles_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwPathFiles.SelectedIndexChanged
    End Sub

    Private Sub ButtonItem1_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Applies the current choices. It copies the picked icon files, points the Recycle Bin
    ''' DefaultIcon values at dticon.dll with the stored icon numbers, sets the caption, sets the
    ''' empty-bin sound when registered, and refreshes.
    ''' </summary>
    Private Sub ButtonItem3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click

        Dim wrg As Integer

        ' MsgBox returns a MsgBoxResult value. Only No cancels the operation.
        wrg = MsgBox("This command will set the Recycle Bin icon and caption to your choices." & Chr(13) & Chr(13) & "Do you want to continue?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Desktop Toilet")
        Application.DoEvents()

        If wrg = MsgBoxResult.No Then
            Exit Sub
        End If

        ' Each copy runs only if an icon of that kind was dropped in this session. An existing
        ' empty.ico or full.ico is replaced.
        If lastempty = "" Then
        Else
            FileCopy(mainpath & "\toilets\" & lastempty, mainpath & "\empty.ico")
        End If

        If lastfull = "" Then
        Else
            FileCopy(mainpath & "\toilets\" & lastfull, mainpath & "\full.ico")
        End If

        Dim rk As RegistryKey
        Try

            ' OpenSubKey returns Nothing when the key is absent. The SetValue call that follows
            ' then throws, and the Catch below handles it.
            rk = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", True)
            ' The default value and Empty both use the empty-icon number. For example,
            ' lastemptynum 8 gives mainpath\dticon.dll,8, and Format$ with "0" writes the integer
            ' with no decimals.
            rk.SetValue("", mainpath & "\dticon.dll," & (Format$(lastemptynum, "0")))
            rk.SetValue("Empty", mainpath & "\dticon.dll," & (Format$(lastemptynum, "0")))
            rk.SetValue("Full", mainpath & "\dticon.dll," & (Format$(lastfullnum, "0")))
            rk.Close()

            ' The caption from the text box goes into both the key's default value and
            ' LocalizedString.
            rk = Registry.ClassesRoot.OpenSubKey("CLSID\{645FF040-5081-101B-9F08-00AA002F954E}", True)
            rk.SetValue("", TextBoxItem1.TextBox.Text)
            rk.SetValue("LocalizedString", TextBoxItem1.TextBox.Text)
            rk.Close()

            ' When unregistered, the sound keys are not touched at all.
            If registered = 0 Then
            Else
                Dim tstr As String = ""

                ' Combo indexes 1 to 5 each pick a wav file from mainpath. Index 0, or -1 when
                ' nothing is selected, leaves tstr empty, which clears the sound.
                If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 0 Then
                    tstr = ""
                End If

                If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 1 Then
                    tstr = mainpath & "\flush1.wav"
                End If

                If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 2 Then
                    tstr = mainpath & "\flush2.wav"
                End If

                If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 3 Then
                    tstr = mainpath & "\flush3.wav"
                End If

                If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 4 Then
                    tstr = mainpath & "\fart.wav"
                End If

                If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 5 Then
                    tstr = mainpath & "\pee.wav"
                End If

                ' The same path is written to both .Current and .Default.
                rk = Registry.CurrentUser.OpenSubKey("AppEvents\Schemes\Apps\Explorer\EmptyRecycleBin\.Current", True)
                rk.SetValue("", tstr)
                rk.Close()

                rk = Registry.CurrentUser.OpenSubKey("AppEvents\Schemes\Apps\Explorer\EmptyRecycleBin\.Default", True)
                rk.SetValue("", tstr)
                rk.Close()
            End If
        Catch ex As Exception
            ' Any failure inside the Try lands here, including a missing key. Exit Sub then skips
            ' the refresh.
            MsgBox("The registry could not be accessed." & Chr(13) & Chr(13) & "If you have User Account Control (UAC) enabled, you will need to disable it before using Desktop Toilet.", MsgBoxStyle.Critical, "Desktop Toilet")

            Exit Sub
        Finally
        End Try

        Application.DoEvents()
        ' Starts only after every registry write has succeeded.
        Process.Start(mainpath & "\refresh.exe")
        Application.DoEvents()

    End Sub

    Private Sub ButtonItem1_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    ''' <summary>
    ''' Restores system defaults. It writes icon paths that depend on os.Version.Major, a caption
    ''' the user types, and empty sound entries.
    ''' </summary>
    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click

        Dim rk As RegistryKey
        Dim sysfold As String = Environment.GetFolderPath(Environment.SpecialFolder.System)

        Dim wrg As Integer

        wrg = MsgBox("This command will set the Recycle Bin icon and caption to the system default." & Chr(13) & Chr(13) & "Do you want to continue?", MsgBoxStyle.Exclamation Or MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Desktop Toilet")
        Application.DoEvents()

        If wrg = MsgBoxResult.No Then
            Exit Sub
        End If

        ' InputBox returns an empty string on Cancel as well as for blank input, and either one
        ' aborts before any registry write.
        Dim tstr As String = InputBox("Enter default Recycle Bin caption:", "Desktop Toilet", "Recycle Bin")

        If tstr = "" Then
            Exit Sub
        End If

        Try

            rk = Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID\{645FF040-5081-101B-9F08-00AA002F954E}\DefaultIcon", True)

            ' Major version 5 points at shell32.dll in the system folder with indexes 31 and 32.
            ' Version 6 uses imageres.dll with -55 and -54. For any other major version, no icon
            ' value is written.
            If os.Version.Major = 5 Then
                rk.SetValue("", sysfold & "\shell32.dll,31")
                rk.SetValue("Empty", sysfold & "\shell32.dll,31")
                rk.SetValue("Full", sysfold & "\shell32.dll,32")

            End If

            If os.Version.Major = 6 Then
                rk.SetValue("", "%SystemRoot%\System32\imageres.dll,-55")
                rk.SetValue("Empty", "%SystemRoot%\System32\imageres.dll,-55")
                rk.SetValue("Full", "%SystemRoot%\System32\imageres.dll,-54")

            End If

            rk.Close()

            If os.Version.Major = 5 Then
                rk = Registry.ClassesRoot.OpenSubKey("CLSID\{645FF040-5081-101B-9F08-00AA002F954E}", True)
                rk.SetValue("", tstr)
                rk.SetValue("LocalizedString", tstr)
            End If

            ' For version 6, LocalizedString gets a shell32.dll resource reference rather than the
            ' typed caption, while the default value still gets the typed caption.
            If os.Version.Major = 6 Then
                rk = Registry.ClassesRoot.OpenSubKey("CLSID\{645FF040-5081-101B-9F08-00AA002F954E}", True)
                rk.SetValue("", tstr)
                rk.SetValue("LocalizedString", "@%SystemRoot%\system32\shell32.dll,-8964")
            End If

            rk.Close()

            ' Writing an empty string to both sound entries removes the empty-bin sound.
            rk = Registry.CurrentUser.OpenSubKey("AppEvents\Schemes\Apps\Explorer\EmptyRecycleBin\.Current", True)
            rk.SetValue("", "")
            rk.Close()

            rk = Registry.CurrentUser.OpenSubKey("AppEvents\Schemes\Apps\Explorer\EmptyRecycleBin\.Default", True)
            rk.SetValue("", "")
            rk.Close()

        Catch ex As Exception
            MsgBox("The registry could not be accessed." & Chr(13) & Chr(13) & "If you have User Account Control (UAC) enabled, you will need to disable it before using Desktop Toilet.", MsgBoxStyle.Critical, "Desktop Toilet")

            Exit Sub
        Finally
        End Try

        Application.DoEvents()
        ' As in ButtonItem3_Click_1, refresh.exe starts only if the Try finished without an
        ' exception.
        Process.Start(mainpath & "\refresh.exe")
        Application.DoEvents()

    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' Opens Form3 modally, so this window waits until it closes.
        Form3.ShowDialog()
    End Sub

    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        ' The help file opens with whatever program the shell associates with its extension.
        Process.Start(mainpath & "\toilet4.chm")
    End Sub

    ''' <summary>
    ''' Previews the selected sound. It does nothing when unregistered or when the combo is on index
    ''' 0. Indexes beyond 5, or -1, pass an empty path to PlayWav.
    ''' </summary>
    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        If registered = 0 Then
            Exit Sub
        End If

        Dim tstr As String = ""

        If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 0 Then
            Exit Sub
        End If

        If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 1 Then
            tstr = mainpath & "\flush1.wav"
        End If

        If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 2 Then
            tstr = mainpath & "\flush2.wav"
        End If

        If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 3 Then
            tstr = mainpath & "\flush3.wav"
        End If

        If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 4 Then
            tstr = mainpath & "\fart.wav"
        End If

        If Me.ComboBoxItem1.ComboBoxEx.SelectedIndex = 5 Then
            tstr = mainpath & "\pee.wav"
        End If

        PlayWav(tstr)


    End Sub

    Private Sub ButtonItem1_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        If registered = 0 Then
            Exit Sub
        End If

        ' With no sound name given, PlaySound stops whatever sound is currently playing, such as a
        ' preview started above.
        PlaySound(Nothing, 0, SND_ASYNC)
    End Sub

    Private Sub ButtonX1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Opens the registration web page in the default browser.
        Process.Start("http://www.vendor.example/toiletreg.html")
    End Sub

    Private Sub ComboBoxItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxItem1.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked

        ' The web page opens only while unregistered.
        If registered = 0 Then
            Process.Start("http://www.vendor.example/toilet.html")
        End If
    End Sub

End Class
