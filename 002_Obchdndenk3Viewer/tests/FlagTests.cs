/*
 * Checks that Funkce.Flag returns 6 for EURUSD and 12 for USDJPY, and falls back to 2 for
 * unrecognised or empty instruments.
 */
using Obchdní_deník_3_Viewer;
using Xunit;

public class FlagTests
{
    [Theory]
    [InlineData("EURUSD", 6)]
    [InlineData("USDJPY", 12)]
    [InlineData("XYZ", 2)]
    [InlineData("", 2)]
    public void PrvniShodnaPredponaUrciVlajku(string instrument, int vlajka)
    {
        Assert.Equal(vlajka, new Funkce().Flag(instrument));
    }
}
