using mlwebcrawl;
using Xunit;

public class SearchForResultsTests
{
    [Fact]
    public void ReadsDensityAfterTheQuote()
    {
        var searcher = new SearchForResults();
        Assert.Equal("998.2", searcher.getKgPerCubicMeter("x \"998.2 kg\\/m^3 y"));
    }
}
