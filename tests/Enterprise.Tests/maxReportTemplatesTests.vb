Imports Xunit

Public Class maxReportTemplatesTests
    <Fact>
    Public Sub DefaultLogoIsAnImageAndRdlcAssemblyIsThisOne()
        ' Both the resource reader and the logo stream are disposed when the block ends. Decoding
        ' through Image.FromStream with a positive width shows the resource is a real image.
        Using oRes As New maxReportTemplates.Get_EmbeddedResource, st = oRes.GetDefaultLogo()
            Assert.NotNull(st)
            Using img = System.Drawing.Image.FromStream(st)
                Assert.True(img.Width > 0)
            End Using
        End Using
        ' GetRdlcAssembly must return the assembly that declares Get_EmbeddedResource, compared by
        ' reference.
        Assert.Same(GetType(maxReportTemplates.Get_EmbeddedResource).Assembly, maxReportTemplates.Get_EmbeddedResource.GetRdlcAssembly())
    End Sub
End Class
