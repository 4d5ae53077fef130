''' <summary>
''' Tests the preview window through the main window's button, the way a user reaches it. Each test
''' fills the three path fields and clicks the button. The test then checks which images the preview
''' shows by their pixel sizes. Dispose clears both default form instances, so every test starts
''' with new forms.
''' </summary>
Public Class PreviewTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        ' With the default instances cleared, the next access creates new forms, so no field text
        ' or images carry into the next test.
        Forms.PSP = Nothing
        Forms.Form1 = Nothing
    End Sub

    ' Fills the main window's fields and opens the preview with its button, as a user does.
    Private Function OpenPreview(icon0 As String, pic0 As String, pic1 As String) As RS_GUI_PopStationMD.PSP
        Forms.Form1.TextBox9.Text = icon0
        Forms.Form1.TextBox10.Text = pic0
        Forms.Form1.TextBox11.Text = pic1
        Forms.Form1.Show()
        ' PerformClick raises Click only when the button can be selected, so the form must be
        ' shown first.
        Forms.Form1.Button1.PerformClick()
        Return Forms.PSP
    End Function

    Private Shared Function WriteImage(width As Integer, height As Integer) As String
        ' A blank PNG of a chosen size lets the size alone identify which file each picture box
        ' loaded.
        Dim path = IO.Path.GetTempFileName()
        Using image As New Bitmap(width, height)
            image.Save(path, Imaging.ImageFormat.Png)
        End Using
        Return path
    End Function

    <Fact>
    Public Sub EmptyFieldsHidePic0AndShowTheBuiltInIcon()
        Dim preview = OpenPreview("", "", "")
        Assert.False(preview.PIC0.Visible)
        Assert.Null(preview.PIC1.Image)
        ' With no path given, the icon keeps a built-in 144 by 80 image.
        Assert.Equal(New Size(144, 80), preview.ICON0.Image.Size)
    End Sub

    <Fact>
    Public Sub ButtonShowsTheChosenImages()
        Dim preview = OpenPreview(WriteImage(11, 12), WriteImage(21, 22), WriteImage(31, 32))
        Assert.True(preview.Visible)
        Assert.Equal(New Size(11, 12), preview.ICON0.Image.Size)
        Assert.True(preview.PIC0.Visible)
        Assert.Equal(New Size(21, 22), preview.PIC0.Image.Size)
        Assert.Equal(New Size(31, 32), preview.PIC1.Image.Size)
    End Sub

    <Fact>
    Public Sub HiddenSpotClosesThePreviewAndTheButtonOpensAFreshOne()
        Dim first = OpenPreview("", "", "")
        ' OnClick is protected, so reflection raises the hidden label's Click the same way a
        ' user's click on that spot would.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(first.Label3, {EventArgs.Empty})
        Assert.True(first.IsDisposed)
        ' After the first preview is disposed, the button must create a new visible instance that
        ' loads the newly chosen image.
        Forms.Form1.TextBox11.Text = WriteImage(31, 32)
        Forms.Form1.Button1.PerformClick()
        Assert.True(Forms.PSP.Visible)
        Assert.Equal(New Size(31, 32), Forms.PSP.PIC1.Image.Size)
    End Sub
End Class
