/*
 * A plain holder for a placed symbol's code and position that accepts any int, negatives included,
 * and, unlike SWSymbol's Code setter, does no cache lookup when Code is set, so nothing checks
 * that the code names a real symbol.
 */
namespace SignWriterStudio.SWClasses
{
    /// <summary>
    /// A symbol placed in a sign: its symbol code and its X, Y position.
    /// </summary>
    public class SWSignSymbol
    {
        private int _Code;

        private int _X;

        private int _Y;

        public int Code
        {
            get
            {
                return this._Code;
            }
            set
            {
                this._Code = value;
            }
        }

        public int X
        {
            get
            {
                return this._X;
            }
            set
            {
                this._X = value;
            }
        }

        public int Y
        {
            get
            {
                return this._Y;
            }
            set
            {
                this._Y = value;
            }
        }

        public SWSignSymbol()
        {
        }
    }
}
