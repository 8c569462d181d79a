''' <summary>
''' Apply and Default, in the tests' own registry (test.runsettings), which each test fills with
''' the Recycle Bin keys that Windows has.
''' </summary>
Public Class RecycleBinTests
    Implements IDisposable

    Private Const Bin As String = "{645FF040-5081-101B-9F08-00AA002F954E}"
    Private Const Icons As String = "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\CLSID\" & Bin & "\DefaultIcon"
    Private Const Caption As String = "HKEY_CLASSES_ROOT\CLSID\" & Bin
    Private Const Sound As String = "HKEY_CURRENT_USER\AppEvents\Schemes\Apps\Explorer\EmptyRecycleBin\"

    Private ReadOnly form As Form1
    ''' <summary>
    ''' os is a module field shared by all tests; its value is saved here so Dispose can put it back
    ''' after a Default test replaces it.
    ''' </summary>
    Private ReadOnly systemOS As OperatingSystem = os

    ''' <summary>
    ''' The False argument lets the deletes pass when the trees are missing. Each key is then
    ''' recreated with only a "Keep" value, so its default values read as null. The sound keys start
    ''' at "before" so a test can tell whether they were rewritten. The form is shown last so that
    ''' it loads against this registry.
    ''' </summary>
    Public Sub New()
        Registry.CurrentUser.DeleteSubKeyTree("Software", False)
        Registry.ClassesRoot.DeleteSubKeyTree("CLSID", False)
        Registry.SetValue(Icons, "Keep", "")
        Registry.SetValue(Caption, "Keep", "")
        Registry.SetValue(Sound & ".Current", "", "before")
        Registry.SetValue(Sound & ".Default", "", "before")
        form = ShowForm1()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
        os = systemOS
    End Sub

    Private Shared Function Value(ByVal key As String, ByVal name As String) As Object
        Return Registry.GetValue(key, name, Nothing)
    End Function

    <Fact>
    Public Sub ApplyWritesTheDroppedIconsAndTheCaptionButNoSoundInTheTrial()
        Drop(form, 6, form.PictureBox1)
        Drop(form, 3, form.PictureBox2)
        form.TextBoxItem1.TextBox.Text = "Loo"
        ' Deleting the copies first means the byte checks below can only pass if Apply wrote them
        ' again.
        File.Delete(Path.Combine(mainpath, "full.ico"))
        File.Delete(Path.Combine(mainpath, "empty.ico"))

        ' Exactly one dialog, the Yes/No question, means no error box followed it.
        Assert.Single(Click(form, "Apply", Press("Yes")))

        Dim dll = mainpath & "\dticon.dll,"
        ' The default icon and Empty both take the empty preview's value (position 3), and Full
        ' takes the full one (position 6 gives 12, as in Form1Tests).
        Assert.Equal(dll & "7", Value(Icons, ""))
        Assert.Equal(dll & "7", Value(Icons, "Empty"))
        Assert.Equal(dll & "12", Value(Icons, "Full"))
        Assert.Equal("Loo", Value(Caption, ""))
        Assert.Equal("Loo", Value(Caption, "LocalizedString"))
        ' Both sound values are left at "before", so Apply writes no sound in the trial.
        Assert.Equal("before", Value(Sound & ".Current", ""))
        Assert.Equal("before", Value(Sound & ".Default", ""))
        Dim toilets = Path.Combine(mainpath, "toilets")
        ' full.ico must be a byte-for-byte copy of the icon dropped on the full preview, and
        ' empty.ico of the one dropped on the empty preview.
        Assert.Equal(File.ReadAllBytes(Path.Combine(toilets, "toilet07.ico")), File.ReadAllBytes(Path.Combine(mainpath, "full.ico")))
        Assert.Equal(File.ReadAllBytes(Path.Combine(toilets, "toilet04.ico")), File.ReadAllBytes(Path.Combine(mainpath, "empty.ico")))
    End Sub

    <Fact>
    Public Sub ApplyAnsweredNoWritesNothing()
        Assert.Single(Click(form, "Apply", Press("No")))
        ' Null, because the setup left only "Keep" values in these keys.
        Assert.Null(Value(Icons, ""))
        Assert.Null(Value(Caption, ""))
    End Sub

    <Fact>
    Public Sub ApplyWithoutTheIconKeyReportsTheRegistryAndWritesNoCaption()
        ' Removing DefaultIcon makes Apply's registry write fail. The second answer, OK, closes
        ' the error box that follows the Yes/No question.
        Registry.CurrentUser.DeleteSubKeyTree(Icons.Substring("HKEY_CURRENT_USER\".Length))
        Dim messages = Click(form, "Apply", Press("Yes"), Press("OK"))
        Assert.Equal(2, messages.Count)
        ' messages(0) is the confirmation and messages(1) the error.
        Assert.StartsWith("The registry could not be accessed.", messages(1))
        Assert.Null(Value(Caption, ""))
    End Sub

    <Fact>
    Public Sub DefaultWithABlankCaptionWritesNothing()
        ' The second dialog is the caption InputBox. A blank answer makes Default leave the icons
        ' null and the sound at "before".
        Assert.Equal(2, Click(form, "Default", Press("Yes"), Type("")).Count)
        Assert.Null(Value(Icons, ""))
        Assert.Equal("before", Value(Sound & ".Current", ""))
    End Sub

    ''' <summary>
    ''' Major version 10 expects no icon or caption value at all, so Default writes those only for
    ''' the older versions.
    ''' </summary>
    <Theory>
    <InlineData(5, "\shell32.dll,31", "\shell32.dll,32", "Loo")>
    <InlineData(6, "%SystemRoot%\System32\imageres.dll,-55", "%SystemRoot%\System32\imageres.dll,-54", "@%SystemRoot%\system32\shell32.dll,-8964")>
    <InlineData(10, Nothing, Nothing, Nothing)>
    Public Sub DefaultPutsBackTheSystemValuesAndClearsTheSound(ByVal major As Integer, ByVal empty As String, ByVal full As String, ByVal localized As String)
        ' A fake OperatingSystem selects Default's branch by major version; Dispose restores the
        ' real one.
        os = New OperatingSystem(PlatformID.Win32NT, New Version(major, 0))
        ' Only the version 5 case builds its expected paths from the system folder plus
        ' "\shell32.dll,31" or "\shell32.dll,32".
        If major = 5 Then
            Dim system = Environment.GetFolderPath(Environment.SpecialFolder.System)
            empty = system & empty
            full = system & full
        End If

        Assert.Equal(2, Click(form, "Default", Press("Yes"), Type("Loo")).Count)

        Assert.Equal(empty, Value(Icons, ""))
        Assert.Equal(empty, Value(Icons, "Empty"))
        Assert.Equal(full, Value(Icons, "Full"))
        ' The caption's default value becomes the typed "Loo" only where a localized string is
        ' expected as well.
        Assert.Equal(If(localized Is Nothing, Nothing, "Loo"), Value(Caption, ""))
        Assert.Equal(localized, Value(Caption, "LocalizedString"))
        ' Unlike a blank caption, a completed Default sets both sound values to empty strings for
        ' every version.
        Assert.Equal("", Value(Sound & ".Current", ""))
        Assert.Equal("", Value(Sound & ".Default", ""))
    End Sub

End Class
