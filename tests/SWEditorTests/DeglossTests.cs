/*
 * Tests DeglossChoosers against a real SQLite symbol database. MakeDatabase builds a fresh empty
 * one from the schema script before each test, so AddSymbol, which writes rows through the same
 * relative file name, has to run after it. Each test adds symbols with chosen category, group,
 * fills and rotations, puts their ids in a TreeView, deglosses it and compares results; Flags
 * packs the seven options into one string so a whole row can be asserted at once.
 */
using System;
using System.Collections.Generic;
using System.Data.SQLite;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using NUnit.Framework;
using SignWriterStudio.SWEditor;

namespace SWEditorTests
{
    /// <summary>
    /// Degloss over a symbol database made from the shipped schema in a fresh working folder.
    /// </summary>
    [TestFixture]
    public class DeglossTests
    {
        [SetUp]
        public void MakeDatabase()
        {
            // Codes restart at 1 in each test; the first test depends on its third symbol getting
            // code 3.
            nextCode = 1;
            string folder = Path.Combine(Path.GetTempPath(), "swseditor-" + Guid.NewGuid().ToString("N"));
            Directory.CreateDirectory(folder);
            // The relative data source "ISWA2010.dat" resolves against this folder, so each test
            // gets its own database.
            Directory.SetCurrentDirectory(folder);
            using (var conn = new SQLiteConnection("data source=ISWA2010.dat"))
            {
                conn.Open();
                new SQLiteCommand(File.ReadAllText(Path.Combine(TestContext.CurrentContext.TestDirectory, "ISWA2010.sql")), conn).ExecuteNonQuery();
            }
        }

        private static int nextCode;

        /// <summary>
        /// Adds a symbol with its own base symbol and returns its id, written as the tree names it; the
        /// rotation part of the id is the code, which keeps every id apart.
        /// </summary>
        private static string AddSymbol(int category, int group, int symbol, int variation, int fills, int rotations)
        {
            // The id is zero padded by field; for example, the third call AddSymbol(2, 9, 2, 1, 6,
            // 16) gives code 3 and id 02-09-002-01-01-03.
            int code = nextCode++;
            string id = string.Format("{0:00}-{1:00}-{2:000}-{3:00}-01-{4:00}", category, group, symbol, variation, code);
            using (var conn = new SQLiteConnection("data source=ISWA2010.dat"))
            {
                conn.Open();
                // The group code is category * 100 + group, for example 205 for category 2 group
                // 5, and several symbols share it, hence OR IGNORE.
                Run(conn, "INSERT OR IGNORE INTO symbolgroup (sg_code, sg_cat_num, sg_grp_num) VALUES (@p0, @p1, @p2)", category * 100 + group, category, group);
                // Placeholder @p0 is used twice, so bs_code and bs_sym_code both equal the code,
                // and the symbol row's base code is the code too; that is why BS_Code equals Code
                // in the results.
                Run(conn, "INSERT INTO basesymbol (bs_code, bs_sym_code, bs_sg_code, bs_bas_num, bs_var_num, bs_fills, bs_rots) VALUES (@p0, @p0, @p1, @p2, @p3, @p4, @p5)", code, category * 100 + group, symbol, variation, fills, rotations);
                Run(conn, "INSERT INTO symbol (sym_code, sym_id, sym_fill, sym_rot, sym_bs_code) VALUES (@p0, @p1, 1, 1, @p0)", code, id);
            }
            return id;
        }

        private static void Run(SQLiteConnection conn, string sql, params object[] values)
        {
            using (var cmd = new SQLiteCommand(sql, conn))
            {
                for (int i = 0; i < values.Length; i++)
                {
                    // Values bind by position: the first value is @p0, the second @p1, and so on.
                    cmd.Parameters.AddWithValue("@p" + i, values[i]);
                }
                cmd.ExecuteNonQuery();
            }
        }

        private static List<DeglossResult> Degloss(params string[] ids)
        {
            var tv = new TreeView();
            foreach (string id in ids)
            {
                tv.Nodes.Add(id, id);
            }
            return new DeglossChoosers().GetDeglossed(tv);
        }

        private static string Flags(DeglossResult r)
        {
            // Order is wall, wall image, floor, floor image, flip, VP3VP7, arrow, each 1 or 0 and
            // comma separated.
            return string.Join(",", new[] { r.ShowWallPlane, r.ShowWallPlaneImage, r.ShowFloorPlane, r.ShowFloorPlaneImage, r.ShowFlip, r.ShowVP3VP7, r.UseArrowChooser }.Select(b => b ? "1" : "0"));
        }

        [Test]
        public void HandSymbolsAreDeglossedInTreeOrderAndOthersDropped()
        {
            string first = AddSymbol(2, 1, 1, 1, 4, -8);
            string movement = AddSymbol(1, 1, 1, 1, 4, 16);
            string nested = AddSymbol(2, 9, 2, 1, 6, 16);
            string last = AddSymbol(2, 5, 1, 1, 1, 8);
            var tv = new TreeView();
            TreeNode root = tv.Nodes.Add(first, first);
            root.Nodes.Add(movement, movement).Nodes.Add(nested, nested);
            // This name is a well-formed id with no row, so the symbol is not valid and is
            // dropped; the node text is never read.
            root.Nodes.Add("02-07-099-01-01-01", "unknown");
            tv.Nodes.Add(last, last);
            List<DeglossResult> results = new DeglossChoosers().GetDeglossed(tv);
            Assert.AreEqual(new[] { first, nested, last }, results.Select(r => r.ID).ToArray());
            // Tracing the first: group 1 gives 1,0,0,0, rotations -8 give no flip and no side
            // views, fills 4 with -8 give the arrow.
            Assert.AreEqual(new[] { "1,0,0,0,0,0,1", "0,0,1,0,1,1,1", "1,1,1,1,0,1,0" }, results.Select(Flags).ToArray());
            Assert.AreEqual(3, results[1].Code);
            Assert.AreEqual(3, results[1].BS_Code);
        }

        [Test]
        public void TheArrowChooserNeedsFillsAndRotationsAndLeavesOutFiveGroupTwoSymbols()
        {
            var results = Degloss(
                AddSymbol(2, 1, 1, 1, 3, 16), AddSymbol(2, 1, 1, 1, 6, -16), AddSymbol(2, 1, 1, 1, 5, 8), AddSymbol(2, 1, 1, 1, 4, 4),
                AddSymbol(2, 2, 1, 1, 4, 8), AddSymbol(2, 2, 3, 1, 4, 8), AddSymbol(2, 2, 6, 1, 4, 8), AddSymbol(2, 2, 9, 1, 4, 8),
                AddSymbol(2, 2, 10, 1, 4, 8), AddSymbol(2, 2, 11, 1, 4, 8));
            Assert.AreEqual(new[] { true, true, false, false, true, false, false, false, false, false }, results.Select(r => r.UseArrowChooser).ToArray());
        }

        [Test]
        public void ThePlanesFollowTheGroup()
        {
            var results = Degloss(
                AddSymbol(2, 4, 1, 1, 1, 1), AddSymbol(2, 6, 1, 1, 1, 1), AddSymbol(2, 3, 7, 2, 1, 1), AddSymbol(2, 3, 8, 4, 1, 1),
                AddSymbol(2, 3, 7, 1, 1, 1), AddSymbol(2, 5, 8, 4, 1, 1), AddSymbol(2, 9, 1, 1, 1, 1));
            // Substring keeps only the four plane flags; the group 5 symbol 8 variation 4 fails
            // the group 3 test and gets 1111.
            Assert.AreEqual(new[] { "1000", "1000", "1100", "1100", "1111", "1111", "0010" },
                results.Select(r => Flags(r).Replace(",", "").Substring(0, 4)).ToArray());
        }

        [Test]
        public void FlipAndTheSideViewsFollowTheRotationCount()
        {
            var results = Degloss(AddSymbol(2, 1, 1, 1, 1, 16), AddSymbol(2, 1, 1, 1, 1, -16), AddSymbol(2, 1, 1, 1, 1, 8), AddSymbol(2, 1, 1, 1, 1, -8), AddSymbol(2, 1, 1, 1, 1, 4));
            Assert.AreEqual(new[] { true, true, false, false, true }, results.Select(r => r.ShowFlip).ToArray());
            Assert.AreEqual(new[] { true, false, true, false, true }, results.Select(r => r.ShowVP3VP7).ToArray());
        }
    }
}
