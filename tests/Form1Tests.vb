Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As Form1 = ShowForm1()

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    <Fact>
    Public Sub LoadListsTheStylesInNameOrderAndShowsTheTrial()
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

    <Fact>
    Public Sub DropOnFullKeepsTheTrialIconNumber()
        Dim preview = form.PictureBox1.Image
        Drop(form, 6, form.PictureBox1)
        Assert.Equal("toilet07.ico", lastfull)
        Assert.Equal(12, lastfullnum)
        Assert.NotSame(preview, form.PictureBox1.Image)

        preview = form.PictureBox1.Image
        Drop(form, -1, form.PictureBox1)
        Assert.Equal("toilet07.ico", lastfull)
        Assert.Equal(12, lastfullnum)
        Assert.Same(preview, form.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub DropOnEmptyKeepsTheTrialIconNumber()
        Dim preview = form.PictureBox2.Image
        Drop(form, 14, form.PictureBox2)
        Assert.Equal("toilet15.ico", lastempty)
        Assert.Equal(54, lastemptynum)
        Assert.NotSame(preview, form.PictureBox2.Image)

        preview = form.PictureBox2.Image
        Drop(form, -1, form.PictureBox2)
        Assert.Equal("toilet15.ico", lastempty)
        Assert.Equal(54, lastemptynum)
        Assert.Same(preview, form.PictureBox2.Image)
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
        Assert.False(about.Visible)
    End Sub

End Class
