''' <summary>
''' Each test gets a fresh Form1, shown through the driver in the field initializer and disposed in
''' Dispose, so no test sees another test's list selection or previews. The tests check that loading
''' lists the sixteen style icons in name order, with each item's image index equal to its position,
''' and shows the trial state. They check that dropping a selected item on a preview records that
''' file and its icon number, while a drop with nothing selected changes neither. They also check
''' that the About box shows the title and version and closes on OK.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As Form1 = ShowForm1()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub LoadListsTheStylesInNameOrderAndShowsTheTrial()
        ' The {0:00} format pads to two digits, so i = 7 gives "toilet07.ico" and the expected
        ' names sort the same way as the list.
        Dim names = Enumerable.Range(1, 16).Select(Function(i) String.Format("toilet{0:00}.ico", i))
        Assert.Equal(names, form.lvwPathFiles.Items.Cast(Of ListViewItem).Select(Function(item) item.Text))
        Assert.All(form.lvwPathFiles.Items.Cast(Of ListViewItem), Sub(item) Assert.Equal(item.Index, item.ImageIndex))
        Assert.Equal(16, form.lvwPathFiles.LargeImageList.Images.Count)
        Assert.NotNull(form.PictureBox1.Image)
        Assert.NotNull(form.PictureBox2.Image)

        Assert.True(form.ButtonX1.Visible)
        Assert.True(form.LinkLabel1.Visible)
        Assert.Equal(" None", form.ComboBoxItem1.ComboBoxEx.Text)
        Assert.Equal(0, form.ComboBoxItem1.ComboBoxEx.SelectedIndex)
        Assert.False(form.ComboBoxItem1.ComboBoxEx.Enabled)
        Assert.Equal("Toilet", form.TextBoxItem1.TextBox.Text)
    End Sub

    ''' <summary>
    ''' Positions count from 0, so 6 is toilet07.ico and 14 is toilet15.ico; the number after the
    ''' comma is the value Form1 stores in lastfullnum or lastemptynum.
    ''' </summary>
    <Theory>
    <InlineData("Full", 6, "toilet07.ico,12")>
    <InlineData("Empty", 14, "toilet15.ico,54")>
    Public Sub DropTakesTheTrialIconNumberAndADropWithNothingSelectedKeepsIt(ByVal slot As String, ByVal position As Integer, ByVal choice As String)
        Dim preview = If(slot = "Full", form.PictureBox1, form.PictureBox2)
        ' A lambda, so each call reads the shared globals as they are at that moment rather than
        ' before the drop.
        Dim chosen = Function() If(slot = "Full", lastfull & "," & lastfullnum, lastempty & "," & lastemptynum)
        Dim image = preview.Image
        Drop(form, position, preview)
        Assert.Equal(choice, chosen())
        Assert.NotSame(image, preview.Image)

        image = preview.Image
        Drop(form, -1, preview)
        Assert.Equal(choice, chosen())
        ' The same image object shows that the preview was not reloaded by the empty drop.
        Assert.Same(image, preview.Image)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleAndVersionUntilOK()
        Dim about As Form3 = Nothing
        Dim text As String = Nothing
        Click(form, "About", Sub(dialog)
                                 about = DirectCast(dialog, Form3)
                                 text = about.LabelTitle.Text & " " & about.LabelVersion.Text
                                 Press("OK")(dialog)
                             End Sub)
        Assert.Equal("Desktop Toilet Version 4.0", text)
        ' Pressing OK inside the handler closes the box before Click returns, so it must be hidden
        ' by now.
        Assert.False(about.Visible)
    End Sub

End Class
