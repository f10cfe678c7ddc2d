/*
 * Turns the symbols named in a TreeView into a list of settings for the degloss choosers.
 * GetDeglossed gathers every node's Name depth-first and passes the ids to Degloss. Degloss keeps
 * only ids that give a valid SWSymbol of category 2. For each kept symbol it calls SetPlanes,
 * which writes the instance's six Show flags from the symbol's group, symbol, variation and
 * rotations. Degloss then copies those flags into a new DeglossResult, so the flags are shared
 * scratch state and SetPlanes must run before each copy.
 */
using SignWriterStudio.SWS;
using System.Collections.Generic;
using System.Windows.Forms;

namespace SignWriterStudio.SWEditor
{
    public class DeglossChoosers
    {
        /// <summary>
        /// The six Show fields are overwritten for each symbol, so after GetDeglossed returns, the
        /// public properties hold the values set for the last symbol processed.
        /// </summary>
        private bool _ShowWP;

        private bool _ShowWPI;

        private bool _ShowFP;

        private bool _ShowFPI;

        private bool _ShowFlip;

        private bool _ShowVP3VP7;

        public bool ShowWP
        {
            get
            {
                return this._ShowWP;
            }
            set
            {
                this._ShowWP = value;
            }
        }

        public bool ShowWPI
        {
            get
            {
                return this._ShowWPI;
            }
            set
            {
                this._ShowWPI = value;
            }
        }

        public bool ShowFP
        {
            get
            {
                return this._ShowFP;
            }
            set
            {
                this._ShowFP = value;
            }
        }

        public bool ShowFPI
        {
            get
            {
                return this._ShowFPI;
            }
            set
            {
                this._ShowFPI = value;
            }
        }

        public bool ShowFlip
        {
            get
            {
                return this._ShowFlip;
            }
            set
            {
                this._ShowFlip = value;
            }
        }

        public bool ShowVP3VP7
        {
            get
            {
                return this._ShowVP3VP7;
            }
            set
            {
                this._ShowVP3VP7 = value;
            }
        }

        public DeglossChoosers()
        {
        }

        /// <summary>
        /// Input order is kept and duplicate ids give duplicate results. An empty list, or one with
        /// no valid category 2 ids, returns an empty list.
        /// </summary>
        private List<DeglossResult> Degloss(List<string> SymbolList)
        {
            SWSymbol symbol;
            List<DeglossResult> deglossResults = new List<DeglossResult>();
            foreach (string id in SymbolList)
            {
                // Each id is tried as a fresh SWSymbol, and anything that fails IsValid is dropped
                // here without any error.
                symbol = new SWSymbol()
                {
                    Id = id
                };
                if (symbol.IsValid && symbol.Category == 2) {
                    DeglossResult deglossResult = new DeglossResult()
                    {
                        Code = symbol.Code,
                        BS_Code = symbol.BaseGroup,
                        ID = symbol.Id,
                        UseArrowChooser = DeglossChoosers.UseArrowChooser(symbol)
                    };
                    // This must come before the copies below, because SetPlanes passes its answer
                    // only through this instance's Show properties.
                    this.SetPlanes(symbol.Code);
                    deglossResult.ShowWallPlane = this.ShowWP;
                    deglossResult.ShowWallPlaneImage = this.ShowWPI;
                    deglossResult.ShowFloorPlane = this.ShowFP;
                    deglossResult.ShowFloorPlaneImage = this.ShowFPI;
                    deglossResult.ShowFlip = this.ShowFlip;
                    deglossResult.ShowVP3VP7 = this.ShowVP3VP7;
                    deglossResults.Add(deglossResult);
                } 
            }
            return deglossResults;
        }

        /// <summary>
        /// Reads only node names from the tree and does not change it.
        /// </summary>
        public List<DeglossResult> GetDeglossed(TreeView tv)
        {
            return this.Degloss(this.GetSymbolList(tv));
        }

        /// <summary>
        /// Pre-order walk: each parent's Name is appended before its children's, at every depth, so
        /// the list follows the tree's visible top-to-bottom order.
        /// </summary>
        private void GetNodeSymbolList(TreeNodeCollection Nodes, List<string> SymbolList)
        {
            foreach (TreeNode node in Nodes)
            {
                SymbolList.Add(node.Name);
                if (node.Nodes.Count > 0) {
                    this.GetNodeSymbolList(node.Nodes, SymbolList);
                }
            }
        }

        private List<string> GetSymbolList(TreeView TV)
        {

            var SymbolList = new List<string>();
            this.GetNodeSymbolList(TV.Nodes, SymbolList);
            return SymbolList;
        }

        /// <summary>
        /// True only for category 2 symbols with 3, 4 or 6 fills and 8 or 16 rotations of either
        /// sign. For example, fills 4 and rotations -8 in group 1 gives true. Group 2 symbols 3, 6,
        /// 9, 10 and 11 always give false, even when they meet the fill and rotation test.
        /// </summary>
        private static bool UseArrowChooser(SWSymbol symbol)
        {
            int fills = symbol.Fills();
            int rotations = symbol.Rotations();
            int category = symbol.Category;
            if (category == 2 && (fills == 3 || fills == 4 || fills == 6) && (rotations == 8 || rotations == -8 || rotations == 16 || rotations == -16))
            {
                if (symbol.Group == 2 && (symbol.Symbol == 3 || symbol.Symbol == 6 || symbol.Symbol == 9 || symbol.Symbol == 10 || symbol.Symbol == 11))
                {
                    return false;
                }
                return true;
            }
            return false;
        }

        /// <summary>
        /// Rebuilds the symbol from its numeric code, then sets the wall and floor flags from the
        /// group. In category 2 it also sets the Flip and VP3VP7 flags from the rotation count.
        /// </summary>
        private void SetPlanes(int code)
        {
            var symbol = new SWSymbol()
            {
                Code = code
            };
            int rotations = symbol.Rotations();
            var category = symbol.Category;
            int group = symbol.Group;
            switch (category)
            {
                case 2:
                    {
                        switch (group)
                        {
                            // These groups show the wall plane without its image and hide the
                            // floor plane.
                            case 1:
                            case 2:
                            case 4:
                            case 7:
                            case 8:
                            case 10:
                                {
                                    this.ShowWallPlane(true, false);
                                    this.ShowFloorPlane(false, false);
                                    break;
                                }
                            case 3:
                            case 5:
                                {
                                    // The group == 3 test is needed because case 5 shares this
                                    // block. Since && binds tighter than ||, the test reads as
                                    // (symbol 7 with variation 2 or 3) or (symbol 8 with variation
                                    // 4). Those symbols get the wall plane and its image but no
                                    // floor plane.
                                    if (group == 3 && (symbol.Symbol == 7 && (symbol.Variation == 2 || symbol.Variation == 3) || symbol.Symbol == 8 && symbol.Variation == 4))
                                    {
                                        this.ShowWallPlane(true, true);
                                        this.ShowFloorPlane(false, false);
                                        break;
                                    }
                                    else
                                    {
                                        // Every other group 3 or 5 symbol shows both planes, each
                                        // with its image.
                                        this.ShowWallPlane(true, true);
                                        this.ShowFloorPlane(true, true);
                                        break;
                                    }
                                }
                            // Group 6 gets the same result as the groups in the first list.
                            case 6:
                                {
                                    this.ShowWallPlane(true, false);
                                    this.ShowFloorPlane(false, false);
                                    break;
                                }
                            // Group 9 is the one case that shows only the floor plane, without its
                            // image.
                            case 9:
                                {
                                    this.ShowWallPlane(false, false);
                                    this.ShowFloorPlane(true, false);
                                    break;
                                }
                        }
                        // Flip is offered only for rotations of 16, -16 or 4. For example, 8 gives
                        // false and -16 gives true.
                        if (rotations != 16 && rotations != -16 && rotations != 4)
                        {
                            this.ShowFlip = false;
                        }
                        else {
                            this.ShowFlip = true;
                        }
                        // VP3VP7 is hidden only for the negative rotation counts -16 and -8. For
                        // example, 8 or 16 gives true and -8 gives false. This break ends the
                        // outer switch, so control never falls into the default block.
                        if (rotations != -16 && rotations != -8)
                        {
                            this.ShowVP3VP7 = true;
                            break;
                        }
                        else
                        {
                            this.ShowVP3VP7 = false;
                            break;
                        }
                    }
                // Any category other than 2 hides both planes and their images.
                default:
                    {
                        this.ShowWallPlane(false, false);
                        this.ShowFloorPlane(false, false);
                        break;
                    }
            }
        }

        /// <summary>
        /// The first argument shows or hides the floor plane and the second its image. Wall plane
        /// flags are not touched.
        /// </summary>
        private void ShowFloorPlane(bool FP, bool FPI)
        {
            this.ShowFP = FP;
            this.ShowFPI = FPI;
        }

        /// <summary>
        /// The first argument shows or hides the wall plane and the second its image. Floor plane
        /// flags are not touched.
        /// </summary>
        private void ShowWallPlane(bool WP, bool WPI)
        {
            this.ShowWP = WP;
            this.ShowWPI = WPI;
        }
    }

    /// <summary>
    /// One entry per category 2 symbol found by Degloss. It holds the symbol's Code, its BaseGroup
    /// in BS_Code, its Id, and the chooser flags copied at the time the entry was made.
    /// </summary>
    public class DeglossResult
    {
        private int _Code;

        private int _BS_Code;

        private string _ID;

        private bool _UseArrowChooser;

        private bool _ShowWallPlane;

        private bool _ShowWallPlaneImage;

        private bool _ShowFloorPlane;

        private bool _ShowFloorPlaneImage;

        private bool _ShowFlip;

        private bool _ShowVP3VP7;

        /// <summary>
        /// Holds the value Degloss takes from SWSymbol.BaseGroup, not from Code.
        /// </summary>
        public int BS_Code
        {

            get 
            {
                return this._BS_Code;
            }
            set
            {
                this._BS_Code = value;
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
            }
        }

        /// <summary>
        /// Holds the TreeView node name that produced this entry.
        /// </summary>
        public string ID
        {
            get
            {
                return this._ID;
            }
            set
            {
                this._ID = value;
            }
        }

        public bool ShowFlip
        {
            get
            {
                return this._ShowFlip;
            }
            set
            {
                this._ShowFlip = value;
            }
        }

        public bool ShowFloorPlane
        {
            get
            {
                return this._ShowFloorPlane;
            }
            set
            {
                this._ShowFloorPlane = value;
            }
        }

        public bool ShowFloorPlaneImage
        {
            get
            {
                return this._ShowFloorPlaneImage;
            }
            set
            {
                this._ShowFloorPlaneImage = value;
            }
        }

        public bool ShowVP3VP7
        {
            get
            {
                return this._ShowVP3VP7;
            }
            set
            {
                this._ShowVP3VP7 = value;
            }
        }

        public bool ShowWallPlane
        {
            get
            {
                return this._ShowWallPlane;
            }
            set
            {
                this._ShowWallPlane = value;
            }
        }

        public bool ShowWallPlaneImage
        {
            get
            {
                return this._ShowWallPlaneImage;
            }
            set
            {
                this._ShowWallPlaneImage = value;
            }
        }

        /// <summary>
        /// Holds the result of DeglossChoosers.UseArrowChooser, computed separately from the plane
        /// flags.
        /// </summary>
        public bool UseArrowChooser
        {
            get
            {
                return this._UseArrowChooser;
            }
            set
            {
                this._UseArrowChooser = value;
            }
        }

        public DeglossResult()
        {
        }
    }
}
