/*
 * Checks that the part and Localization binaries carry file-version resources equal to their
 * SWFileVersion constants, and that AppEdition texts resolve to the neutral-resource values under
 * a French UI culture.
 */
using System.Diagnostics;
using System.Globalization;
using System.Reflection;
using Localization;
using Xunit;

public class PartsTests
{
    [Theory]
    [InlineData("part")]
    [InlineData("Localization")]
    public void BinaryCarriesItsVersionInfo(string assemblyName)
    {
        var assembly = Assembly.Load(assemblyName);
        var info = FileVersionInfo.GetVersionInfo(assembly.Location);
        // Reads each const field's literal by reflection from the loaded assembly's own
        // SWFileVersion type, so every assembly is compared against its own constants.
        string Constant(string name) => (string)assembly.GetType("SWFileVersion").GetField(name).GetRawConstantValue();
        Assert.Equal(Constant("Company"), info.CompanyName);
        Assert.Equal(Constant("Copyright"), info.LegalCopyright);
        Assert.Equal(Constant("Trademark"), info.LegalTrademarks);
        Assert.Equal(Constant("Fileversion"), info.FileVersion);
    }

    [Fact]
    public void EditionTextsFallBackToNeutralResources()
    {
        // Sets the current thread's UI culture, so the lookups below go through the fr-FR resource
        // chain.
        CultureInfo.CurrentUICulture = new CultureInfo("fr-FR");
        Assert.Equal("DrariVia OnDemand", AppEdition.ApplicationName);
        Assert.Equal("About DrariVia OnDemand", AppEdition.AboutString);
        Assert.Equal("OnDemand", AppEdition.EditionName);
    }
}
