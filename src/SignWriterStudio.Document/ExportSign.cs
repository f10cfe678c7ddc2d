/*
 * Holds one sign's export data as plain values that are each set and read independently: a public
 * FSW field, four string properties and an optional GUID, with no validation or derived state.
 */
using System;

namespace SignWriterStudio.Document
{
    class ExportSign
    {
        /// <summary>
        /// Unlike the other values, this is a public field with no accessor, so callers read and
        /// write it directly.
        /// </summary>
        public string FSW;
        private System.Nullable<System.Guid> _SignWriterGuid;
        private string _Gloss;
        private string _Glosses;
        private string _Lane;
        private string _NewSign;

        public ExportSign()
        {

        }

        /// <summary>
        /// Nullable, so a sign may have no GUID, and the getter then returns null.
        /// </summary>
        public System.Nullable<System.Guid> SignWriterGuid
        {
            get { return _SignWriterGuid; }
            set { _SignWriterGuid = value; }
        }

        public string Gloss
        {
            get { return _Gloss; }
            set { _Gloss = value; }
        }

        public string Glosses
        {
            get { return _Glosses; }
            set { _Glosses = value; }
        }

        public string Lane
        {
            get { return _Lane; }
            set { _Lane = value; }
        }

        public string NewSign
        {
            get { return _NewSign; }
            set { _NewSign = value; }
        }
    }
}
