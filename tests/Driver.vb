Imports System.Reflection

''' <summary>
''' Works Form1 as a user does: shows it, drops list items on the previews, clicks the bar's
''' buttons and answers the dialogs that open.
''' </summary>
Module Driver

    Function ShowForm1() As Form1
        Dim form As New Form1
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Selects the list position (none for -1) and drops it on the preview.</summary>
    Sub Drop(ByVal form As Form1, ByVal position As Integer, ByVal preview As PictureBox)
        form.lvwPathFiles.SelectedItems.Clear()
        If position >= 0 Then form.lvwPathFiles.Items(position).Selected = True
        Dim args As New DragEventArgs(New DataObject(DataFormats.Text, ""), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        GetType(Control).GetMethod("OnDragDrop", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(preview, {args})
    End Sub

    ''' <summary>
    ''' Clicks the bar button with this text and answers each dialog that opens with the next
    ''' answer. Returns the dialogs' messages.
    ''' </summary>
    Function Click(ByVal form As Form1, ByVal button As String, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim dialogs As New List(Of Form)
        Dim messages As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Modal AndAlso Not dialogs.Contains(f))
                    If dialog Is Nothing Then Return
                    dialogs.Add(dialog)
                    Dim message = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    messages.Add(If(message Is Nothing, dialog.Text, CStr(message.GetValue(dialog))))
                    answers(dialogs.Count - 1)(dialog)
                End Sub
            timer.Start()
            form.Bar2.Controls.OfType(Of Button).Single(Function(b) b.Text = button).PerformClick()
        End Using
        Return messages
    End Function

    Function Press(ByVal button As String) As Action(Of Form)
        Return Sub(dialog) dialog.Controls.OfType(Of Button).Single(Function(b) b.Text = button).PerformClick()
    End Function

    ''' <summary>Types the text into an InputBox and presses OK.</summary>
    Function Type(ByVal text As String) As Action(Of Form)
        Return Sub(dialog)
                   dialog.Controls.OfType(Of TextBox).Single().Text = text
                   Press("OK")(dialog)
               End Sub
    End Function

End Module
