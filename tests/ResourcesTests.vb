' One class, so that no two tests share My.Resources.Culture at once.
Public Class ResourcesTests

    <Fact>
    Public Sub EveryImagePropertyReturnsItsBitmap()
        Dim images As Drawing.Bitmap() = {My.Resources._231, My.Resources._2311, My.Resources._3G4G, My.Resources.bg1, My.Resources.bg2,
            My.Resources.BGPANELMATERIAL, My.Resources.BGPANELMATERIAL1, My.Resources.celcom, My.Resources.Dashboard_Alt_512x512,
            My.Resources.fh, My.Resources.Flat_Icon_17, My.Resources.Flat_Icon_171, My.Resources.Flat_Icon_19,
            My.Resources.Flat_Icon_21, My.Resources.insta, My.Resources.overscrollglow, My.Resources.zvnaubR}
        Assert.All(images, Sub(image) Assert.NotNull(image))
        Assert.Equal(512, My.Resources.Dashboard_Alt_512x512.Width)
    End Sub

    <Fact>
    Public Sub ResourceManagerIsOneCachedManagerThatFindsImagesByTheirOwnNames()
        Dim manager = My.Resources.ResourceManager
        ' Reading the property twice must give the same instance, so the manager is created once
        ' and cached rather than rebuilt on each read.
        Assert.Same(manager, My.Resources.ResourceManager)
        Assert.Equal("Advanced_Download_Planner.Resources", manager.BaseName)
        ' The lookup key has a space where the generated property name has an underscore, so
        ' GetObject needs the stored resource name, not the property name.
        Dim image = Assert.IsType(Of Drawing.Bitmap)(manager.GetObject("Dashboard Alt_512x512"))
        Assert.Equal(512, image.Height)
    End Sub

    <Fact>
    Public Sub CultureOverridesTheUICultureUntilSetBackToNothing()
        Dim french = New Globalization.CultureInfo("fr-FR")
        Try
            My.Resources.Culture = french
            Assert.Same(french, My.Resources.Culture)
            Assert.NotNull(My.Resources.bg1)
        Finally
            ' Culture is shared static state, so it is reset in Finally so that a failed assertion
            ' cannot leave French set for later tests.
            My.Resources.Culture = Nothing
        End Try
        Assert.Null(My.Resources.Culture)
        ' With Culture back to Nothing, lookups use the current UI culture again.
        Assert.NotNull(My.Resources.bg2)
    End Sub
End Class
