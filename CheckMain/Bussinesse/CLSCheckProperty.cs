/*
 * Maps one row of the Property table to an object and back through OleDb. The ID constructor calls
 * LoadData, which fills a fresh typed DS table and copies each non-null column into the backing
 * fields. Save writes every property back, inserting when IDProperty is 0 and updating that row
 * otherwise. After an insert it takes the new key from Connection.LastID. MaxID queries the whole
 * table and does not depend on any loaded row. Each method builds its own command on
 * Connection.OLEDBCN, and no connection is kept in a field between calls.
 */
using System.Linq;
using CheckMain.Bussinesse;
using System.Data.OleDb;
using CheckSettings;

namespace CheckMain.Bussinesse
{
    /// <summary>
    /// Print layout of one cheque field: position, size, font, colours, border and rotation. It is
    /// a row of the Property table, keyed by IDProperty.
    /// </summary>
    class CLSCheckProperty
    {
        /// <summary>
        /// Leaves IDProperty at 0 and every field at its declared default, so the first Save
        /// inserts a row.
        /// </summary>
        public CLSCheckProperty()
        {
        }
        /// <summary>
        /// When no row has this ID, all fields keep their defaults and IDProperty stays 0. A later
        /// Save then inserts a new row instead of updating the requested one.
        /// </summary>
        public CLSCheckProperty(int ID)
        {
            LoadData(ID);
        }

        /// <summary>
        /// Read-only. LoadData and the first Save set it, so an object built with the empty
        /// constructor inserts on its first Save only.
        /// </summary>
        int _IDProperty = 0;
        public int IDProperty
        {
            get
            {
                return _IDProperty;
            }
        }

        /// <summary>
        /// Empty until set or loaded. A null Name column also leaves it empty.
        /// </summary>
        string _Name = "";
        public string Name
        {
            get
            {
                return _Name;
            }
            set
            {
                _Name = value;
            }
        }

        int _Width = 0;
        public int Width
        {
            get
            {
                return _Width;
            }
            set
            {
                _Width = value;
            }
        }

        int _Height = 0;
        public int Height
        {
            get
            {
                return _Height;
            }
            set
            {
                _Height = value;
            }
        }

        /// <summary>
        /// Position and size are plain integers with no unit conversion or bounds check in this
        /// class. They reach the database exactly as set.
        /// </summary>
        int _X = 0;
        public int X
        {
            get
            {
                return _X;
            }
            set
            {
                _X = value;
            }
        }


        int _Y = 0;
        public int Y
        {
            get
            {
                return _Y;
            }
            set
            {
                _Y = value;
            }
        }

        /// <summary>
        /// The only flag that defaults to true. A new field, or a row whose Visible column is null,
        /// therefore counts as shown.
        /// </summary>
        bool _Visible = true;
        public bool Visible
        {
            get
            {
                return _Visible;
            }
            set
            {
                _Visible = value;
            }
        }

        string _FontType = "";
        public string FontType
        {
            get
            {
                return _FontType;
            }
            set
            {
                _FontType = value;
            }
        }
        /// <summary>
        /// Stays 0 until set or loaded, and nothing here requires a positive size.
        /// </summary>
        int _Fontsize = 0;
        public int FontSize
        {
            get
            {
                return _Fontsize;
            }
            set
            {
                _Fontsize = value;
            }
        }


        /// <summary>
        /// FontU, FontB, FontI and FontS are independent, so any combination of them can be true at
        /// once.
        /// </summary>
        bool _FontU = false;
        public bool FontU
        {
            get
            {
                return _FontU;
            }
            set
            {
                _FontU = value;
            }
        }

        bool _FontB = false;
        public bool FontB
        {
            get
            {
                return _FontB;
            }
            set
            {
                _FontB = value;
            }
        }
        bool _FontI = false;
        public bool FontI
        {
            get
            {
                return _FontI;
            }
            set
            {
                _FontI = value;
            }
        }
        bool _FontS = false;
        public bool FontS
        {
            get
            {
                return _FontS;
            }
            set
            {
                _FontS = value;
            }
        }

        /// <summary>
        /// Kept as a raw integer and passed through LoadData and Save unchanged.
        /// </summary>
        int _Textdirection = 0;
        public int TextDirection
        {
            get
            {
                return _Textdirection;
            }
            set
            {
                _Textdirection = value;
            }
        }
        /// <summary>
        /// The three colours are kept as the raw column text. Nothing in this class parses or
        /// checks them.
        /// </summary>
        string _Forecolor = "";
        public string ForeColor
        {
            get
            {
                return _Forecolor;
            }
            set
            {
                _Forecolor = value;
            }
        }
        string _Backcolor = "";
        public string BackColor
        {
            get
            {
                return _Backcolor;
            }
            set
            {
                _Backcolor = value;
            }
        }
        string _Bordercolor = "";
        public string BorderColor
        {
            get
            {
                return _Bordercolor;
            }
            set
            {
                _Bordercolor = value;
            }
        }

        /// <summary>
        /// TypeBorder and Rotate are raw integers with no range check.
        /// </summary>
        int _TypeBorder = 0;
        public int TypeBorder
        {
            get
            {
                return _TypeBorder;
            }
            set
            {
                _TypeBorder = value;
            }
        }
        int _Rotate = 0;
        public int Rotate
        {
            get
            {
                return _Rotate;
            }
            set
            {
                _Rotate = value;
            }
        }

        /// <summary>
        /// Copies the first matching row. Null columns keep the defaults declared above. Returns
        /// false when no row matches and leaves IDProperty at 0. The constructor discards this
        /// result, so callers have to check IDProperty to tell that a row was missing.
        /// </summary>
        bool LoadData(int ID)
        {
            // The ID goes in as a parameter rather than as text in the SQL.
            OleDbCommand cmd = new OleDbCommand("Select * from Property where IDProperty=@IDProperty", Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@IDProperty", ID);
            OleDbDataAdapter da = new OleDbDataAdapter(cmd);
            DS ds = new DS();
            // A new DS is filled on every call, so nothing from an earlier load is reused.
            da.Fill(ds.Property);

            if (ds.Property.Count > 0)
            {
                // The key is copied first and without a null guard. From here on, Save takes the
                // update branch for this row.
                _IDProperty = ds.Property[0].IDProperty;

                if (!ds.Property[0].IsNameNull())
                {
                    this.Name = ds.Property[0].Name;
                }
                if (!ds.Property[0].IsHeightNull())
                {
                    this.Height = ds.Property[0].Height;
                }
                if (!ds.Property[0].IsWidthNull())
                {
                    this.Width = ds.Property[0].Width;
                }
                if (!ds.Property[0].IsXNull())
                {
                    this.X = ds.Property[0].X;
                }
                if (!ds.Property[0].IsYNull())
                {
                    this.Y = ds.Property[0].Y;
                }
                if (!ds.Property[0].IsVisibleNull())
                {
                    this.Visible = ds.Property[0].Visible;
                }
                if (!ds.Property[0].IsFontTypeNull())
                {
                    this.FontType = ds.Property[0].FontType;
                }


                if (!ds.Property[0].IsFontSizeNull())
                {
                    this.FontSize = ds.Property[0].FontSize;
                }

                if (!ds.Property[0].IsFontUNull())
                {
                    this.FontU = ds.Property[0].FontU;
                }

                if (!ds.Property[0].IsFontBNull())
                {
                    this.FontB = ds.Property[0].FontB;
                }

                if (!ds.Property[0].IsFontINull())
                {
                    this.FontI = ds.Property[0].FontI;
                }
                if (!ds.Property[0].IsFontSNull())
                {
                    this.FontS = ds.Property[0].FontS;
                }

                if (!ds.Property[0].IsTextDirectionNull())
                {
                    this.TextDirection = ds.Property[0].TextDirection;
                }
                if (!ds.Property[0].IsForeColorNull())
                {
                    this.ForeColor = ds.Property[0].ForeColor;
                }
                if (!ds.Property[0].IsBackcolorNull())
                {
                    this.BackColor = ds.Property[0].Backcolor;
                }
                if (!ds.Property[0].IsBorderColorNull())
                {
                    this.BorderColor = ds.Property[0].BorderColor;
                }
                if (!ds.Property[0].IsTypeBorderNull())
                {
                    this.TypeBorder = ds.Property[0].TypeBorder;
                }
                if (!ds.Property[0].IsRotateNull())
                {
                    this.Rotate = ds.Property[0].Rotate;
                }

                // Reached only when at least one row was read. If several rows matched, the rest
                // are ignored.
                return true;
            }
            return false;
        }


        public bool Save()
        {
            // Parameters are added before the branch so that both statements share them. OleDb
            // binds by position, so this order must match the column order in the insert and the
            // Set list in the update.
            OleDbCommand cmd = new OleDbCommand("", Connection.OLEDBCN());
            cmd.Parameters.AddWithValue("@Name", Name);
            cmd.Parameters.AddWithValue("@Height", Height);
            cmd.Parameters.AddWithValue("@Width", Width);
            cmd.Parameters.AddWithValue("@X", X);
            cmd.Parameters.AddWithValue("@Y", Y);
            cmd.Parameters.AddWithValue("@Visible", Visible);
            cmd.Parameters.AddWithValue("@FontType", FontType);
            cmd.Parameters.AddWithValue("@FontSize", FontSize);
            cmd.Parameters.AddWithValue("@FontU", FontU);
            cmd.Parameters.AddWithValue("@FontB", FontB);
            cmd.Parameters.AddWithValue("@FontI", FontI);
            cmd.Parameters.AddWithValue("@FontS", FontS);
            cmd.Parameters.AddWithValue("@TextDirection", TextDirection);
            cmd.Parameters.AddWithValue("@ForeColor", ForeColor);
            cmd.Parameters.AddWithValue("@BackColor", BackColor);
            cmd.Parameters.AddWithValue("@BorderColor", BorderColor);
            cmd.Parameters.AddWithValue("@TypeBorder", TypeBorder);
            cmd.Parameters.AddWithValue("@Rotate", Rotate);
            // An IDProperty of 0 selects the insert.
            if (this.IDProperty == 0)
            {

                cmd.CommandText = "Insert into Property ([Name],[Height],[Width],[X],[Y],[Visible],[FontType],[FontSize],[FontU],[FontB],[FontI],[FontS],[TextDirection],[ForeColor],[BackColor],[BorderColor],[TypeBorder],[Rotate])";
                cmd.CommandText += "values (@Name,@Height,@Width,@X,@Y,@Visible,@FontType,@FontSize,@FontU,@FontB,@FontI,@FontS,@TextDirection,@ForeColor,@BackColor,@BorderColor,@TypeBorder,@Rotate)";
                cmd.ExecuteNonQuery();
                // Storing the new key means a second Save on the same object updates this row
                // rather than inserting a duplicate.
                _IDProperty = CheckSettings.Connection.LastID();
                return true;
            }
            else
            {
                // Added after the 18 shared parameters so that it lines up with the Where
                // placeholder, which comes last in the update.
                cmd.Parameters.AddWithValue("@IDProperty", IDProperty);
                cmd.CommandText = "Update Property set [Name]=@Name,[Height]=@Height,[Width]=@Width,[X]=@X,[Y]=@Y,[Visible]=@Visible,[FontType]=@FontType,[FontSize]=@FontSize,[FontU]=@FontU,[FontB]=@FontB,[FontI]=@FontI,[FontS]=@FontS,[TextDirection]=@TextDirection,[ForeColor]=@ForeColor,[BackColor]=@BackColor,[BorderColor]=@BorderColor,[TypeBorder]=@TypeBorder,[Rotate]=@Rotate Where [IDProperty]=@IDProperty";
                cmd.ExecuteNonQuery();
                // The affected-row count from ExecuteNonQuery is discarded. The method returns
                // true whenever no exception is thrown, even if no row had this IDProperty.
                return true;
            }
        }

        /// <summary>
        /// Returns the largest IDProperty in the table, parsed from the text form of the scalar
        /// result.
        /// </summary>
        public int MaxID()
        {
            // Reads the whole table, so the result does not depend on this object's IDProperty or
            // fields.
            OleDbCommand cmd = new OleDbCommand("", Connection.OLEDBCN());
            cmd.CommandText = "select Max (IDProperty) from [Property]";
            // On an empty table MAX returns DBNull, which ToString turns into "".
            string max = cmd.ExecuteScalar().ToString();
            // If the largest key is 42, the text is "42" and 42 is returned. An empty table gives
            // "" and returns 0. int.Parse throws if the text is not a whole number.
            if (max == "0" || max == "")
            {
                return 0;
            }
            else
            {
                return int.Parse(max);
            }
        }


        public bool Delete()
        {
            return true;
        }
    }
}
