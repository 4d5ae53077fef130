Imports RS_GUI_PopStationMD.My.MyProject

Public Class PreviewTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.PSP = Nothing
        Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub EmptyFieldsHidePic0AndShowTheBuiltInIcon()
        Forms.PSP.Show()
        Assert.False(Forms.PSP.PIC0.Visible)
        Assert.Null(Forms.PSP.PIC1.Image)
        Assert.Equal(New Size(144, 80), Forms.PSP.ICON0.Image.Size)
    End Sub
End Class
