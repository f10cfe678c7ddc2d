/*
 * NUnit fixture for the editor; its one test builds an SWSignSymbol and sets its code and X and Y
 * coordinates.
 */
using NUnit.Framework;
using SignWriterStudio.SWClasses;

namespace SignWriterStudio.SWEditor
{
    /// <summary>
    /// Test for SWEditor.
    /// 
    /// </summary>
    [TestFixture]
    public class SWEditorTest : AssertionHelper
    {
        /// <summary>
        /// Declared static, so NUnit runs it without creating a fixture instance.
        /// </summary>
        [Test]
        public static void ClearAllTest()
        {
            SWSignSymbol sym = new SWSignSymbol();

            sym.Code = 256;
                               sym.X = 2;
                               sym.Y = 20;
        }

    }
}
