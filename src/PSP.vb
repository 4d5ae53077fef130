''' <summary>
''' Fills the preview's three picture boxes from image paths typed into Form1's text boxes when the
''' form loads, and disposes those images when it closes.
''' </summary>
Public Class PSP

    Private Sub PSP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If Form1.TextBox11.Text <> "" Then PIC1.Image = Image.FromFile(Form1.TextBox11.Text)
        ' An empty path hides PIC0 entirely rather than showing it blank.
        If Form1.TextBox10.Text <> "" Then
            PIC0.Visible = True
            PIC0.Image = Image.FromFile(Form1.TextBox10.Text)
        Else
            PIC0.Visible = False
        End If
        ' ICON0 is never left empty: with no path it falls back to the built-in Game resource.
        If Form1.TextBox9.Text <> "" Then ICON0.Image = Image.FromFile(Form1.TextBox9.Text) Else ICON0.Image = My.Resources.Game
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Releases the loaded images, so their files are free once the preview closes.
    ''' </summary>
    Private Sub PSP_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        For Each Box As PictureBox In New PictureBox() {PIC1, PIC0, ICON0}
            If Box.Image IsNot Nothing Then Box.Image.Dispose()
        Next
    End Sub
End Class
