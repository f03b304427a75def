Public Class SWFileVersionTests
    <Fact>
    Public Sub BinaryCarriesItsVersionInfo()
        ' Location is the path of the compiled file on disk, so these checks read the version data
        ' stamped into the binary.
        Dim info = FileVersionInfo.GetVersionInfo(GetType(SWFileVersion).Assembly.Location)
        Assert.Equal(SWFileVersion.Company, info.CompanyName)
        Assert.Equal(SWFileVersion.Copyright, info.LegalCopyright)
        Assert.Equal(SWFileVersion.Trademark, info.LegalTrademarks)
        Assert.Equal(SWFileVersion.Fileversion, info.FileVersion)
    End Sub
End Class
