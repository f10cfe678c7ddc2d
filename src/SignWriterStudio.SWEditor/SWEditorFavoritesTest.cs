using NUnit.Framework;

namespace SignWriterStudio.SWEditor
{
    /// <summary>
    /// Test SWEditor Favorites
    /// 
    /// 
    /// </summary>
    [TestFixture]
    public class SWEditorFavoritesTest : AssertionHelper
    {
    }
}
