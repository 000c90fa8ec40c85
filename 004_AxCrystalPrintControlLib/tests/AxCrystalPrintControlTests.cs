/*
 * Checks that reading or writing PrinterName on a freshly constructed AxCrystalPrintControl throws
 * AxHost.InvalidActiveXStateException, and that each exception's text names the property and only
 * the matching access kind.
 */
using System.Windows.Forms;
using AxCrystalPrintControlLib;
using Xunit;

public class AxCrystalPrintControlTests
{
    [Fact]
    public void MembersUsedBeforeTheControlIsAttachedThrowNamingMemberAndGetOrSet()
    {
        using (var control = new AxCrystalPrintControl())
        {
            var get = Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.PrinterName);
            var set = Assert.Throws<AxHost.InvalidActiveXStateException>(() => control.PrinterName = "x");

            // The exception exposes the member and kind only through ToString.
            string getText = get.ToString().ToLowerInvariant();
            string setText = set.ToString().ToLowerInvariant();
            Assert.Contains("printername", getText);
            Assert.Contains("get", getText);
            // The negative checks make the test fail if the text mentions both get and set.
            Assert.DoesNotContain("set", getText);
            Assert.Contains("printername", setText);
            Assert.Contains("set", setText);
            Assert.DoesNotContain("get", setText);
        }
    }
}
