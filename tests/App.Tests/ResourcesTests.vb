Imports System.Drawing
Imports Xunit

Public Class ResourcesTests

    <Fact>
    Public Sub EachToolbarPropertyReturnsABitmap()
        Dim bitmaps As Bitmap() = {
            Global.My.Resources.button_backward, Global.My.Resources.button_forward,
            Global.My.Resources.button_go, Global.My.Resources.button_home,
            Global.My.Resources.button_refresh, Global.My.Resources.button_stop}
        ' Assert.All checks every toolbar image and names each one that is not 16 by 16 pixels, so
        ' one missing or resized image fails the test.
        Assert.All(bitmaps, Sub(bitmap) Assert.Equal(New Size(16, 16), bitmap.Size))
    End Sub
End Class
