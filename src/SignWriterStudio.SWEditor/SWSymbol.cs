using SignWriterStudio.SymbolCache;
using SignWriterStudio.SymbolCache.ISWA2010DataSetTableAdapters;

namespace SignWriterStudio.SWS
{
    /// <summary>
    /// One ISWA symbol, read from the symbol database through the symbol cache. Setting Id looks the
    /// symbol up by its ISWA id, setting Code looks it up by its code; IsValid tells whether it was
    /// found. The other members come from the cache row of the symbol found.
    /// </summary>
    public class SWSymbol
    {
        private string _Id;

        private int _Code;

        private bool _IsValid;

        private int _Category;

        private int _Group;

        private int _Symbol;

        private int _Variation;

        private int _BaseGroup;

        private int _Fills;

        private int _Rotations;

        public string Id
        {
            get
            {
                return this._Id;
            }
            set
            {
                this._Id = value;
                this.Load(new cacheTableAdapter().GetDataByID(value));
            }
        }

        public int Code
        {
            get
            {
                return this._Code;
            }
            set
            {
                this._Code = value;
                this.Load(new cacheTableAdapter().GetDataByCode(value));
            }
        }

        public bool IsValid
        {
            get
            {
                return this._IsValid;
            }
        }

        public int Category
        {
            get
            {
                return this._Category;
            }
        }

        public int Group
        {
            get
            {
                return this._Group;
            }
        }

        public int Symbol
        {
            get
            {
                return this._Symbol;
            }
        }

        public int Variation
        {
            get
            {
                return this._Variation;
            }
        }

        public int BaseGroup
        {
            get
            {
                return this._BaseGroup;
            }
        }

        public SWSymbol()
        {
        }

        public int Fills()
        {
            return this._Fills;
        }

        public int Rotations()
        {
            return this._Rotations;
        }

        /// <summary>
        /// Takes the values of the first row found. With no row the symbol is not valid and keeps
        /// what was set on it.
        /// </summary>
        private void Load(ISWA2010DataSet.cacheDataTable table)
        {
            this._IsValid = table.Count > 0;
            if (this._IsValid)
            {
                ISWA2010DataSet.cacheRow row = table[0];
                this._Id = row.Issym_idNull() ? null : row.sym_id;
                this._Code = row.sym_code;
                this._Category = row.Issg_cat_numNull() ? 0 : row.sg_cat_num;
                this._Group = row.Issg_grp_numNull() ? 0 : row.sg_grp_num;
                this._Symbol = row.Isbs_bas_numNull() ? 0 : row.bs_bas_num;
                this._Variation = row.Isbs_var_numNull() ? 0 : row.bs_var_num;
                this._BaseGroup = row.Issym_bs_codeNull() ? 0 : row.sym_bs_code;
                this._Fills = row.Isbs_fillsNull() ? 0 : row.bs_fills;
                this._Rotations = row.Isbs_rotsNull() ? 0 : row.bs_rots;
            }
        }
    }
}
