Imports Xunit

Public Class ResourcesTests
    <Fact>
    Public Sub EveryImageIsABitmapFromTheEmbeddedSet()
        ' Each property loads its image from the project's resources when it is read.
        Dim images = {My.Resources.bk, My.Resources.bk2, My.Resources.bk3, My.Resources.fd, My.Resources.fd2,
            My.Resources.fd3, My.Resources.go, My.Resources.hme2, My.Resources.logo, My.Resources.logo2,
            My.Resources.logomorig, My.Resources.mstp, My.Resources.mstp1, My.Resources.rfresh, My.Resources.rfresh2,
            My.Resources.rfresh3, My.Resources.splash_screen_rb3, My.Resources.stp, My.Resources.stp2, My.Resources.stp3}
        For Each image In images
            ' IsType checks for exactly Bitmap, so a Nothing value or a derived type fails the
            ' test.
            Assert.IsType(Of System.Drawing.Bitmap)(image)
        Next
    End Sub
End Class
