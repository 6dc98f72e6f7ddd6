/*
 * Wraps a COM grid class so managed code can drive it. Every method is an extern stub with no
 * managed body, so the runtime turns each call into a COM call on the wrapped instance. Strings
 * are marshalled as BSTR and object arguments as VARIANT. Indexed grid properties appear as
 * get_/set_/let_ methods, and methods that share a DispId read and write the same COM property.
 * Optional VARIANT parameters let callers leave arguments out. The events at the end deliver
 * notifications the COM object raises through the source interface named on the class.
 */
namespace VSFlex6DAO {
    using System.Runtime.InteropServices;
    
    /// <summary>
    /// These attributes make the class a runtime-callable wrapper, not a managed implementation.
    /// ComImport plus the Guid identify the COM class, so `new vsFlexGridClass()` asks COM to
    /// create an instance of it, and FCanCreate marks it as creatable. ClassInterfaceType.None
    /// stops the runtime from generating a class interface, so members are reached through the
    /// implemented interfaces or these public stubs. The ComSourceInterfaces string is a
    /// null-separated list of event interfaces, and the attribute's string form requires it to end
    /// in a double null.
    /// </summary>
    [System.Runtime.InteropServices.ComImportAttribute()]
    [System.Runtime.InteropServices.GuidAttribute("C5DE3F86-3376-11D2-BAA4-04F205C10000")]
    [System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FCanCreate)]
    [System.Runtime.InteropServices.ComSourceInterfacesAttribute("VSFlex6DAO._IvsFlexGridEvents\0\0")]
    [System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class vsFlexGridClass : IvsFlexGrid, vsFlexGrid, _IvsFlexGridEvents_Event {
        
        /// <summary>
        /// Sends a picture as an IPictureDisp interface pointer rather than a VARIANT, because of
        /// MarshalAs Interface. The let_ prefix names the plain property-put form, which COM keeps
        /// apart from a put-by-reference set_ form. Only the put is declared in this class, so the
        /// current picture cannot be read back through it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(49)]
        public virtual extern void let_CellPicture([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.IPictureDisp")] stdole.IPictureDisp pVal);
        
        /// <summary>
        /// Uses the same interface-pointer marshalling as let_CellPicture. The negative DispId lies
        /// in the range OLE reserves for stock properties and methods, unlike the positive ids used
        /// by the grid-specific members further down.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(-522)]
        public virtual extern void let_MouseIcon([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.IPictureDisp")] stdole.IPictureDisp pVal);
        
        /// <summary>
        /// Passes an IFontDisp interface pointer with the same let_ pattern. DispId -512 is also in
        /// the stock range. Only a put is declared here, so reading the font back is not possible
        /// through this class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(-512)]
        public virtual extern void let_Font([System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Interface)] [System.Runtime.InteropServices.ComAliasNameAttribute("stdole.IFontDisp")] stdole.IFontDisp pVal);
        
        /// <summary>
        /// Returns column Col's width as a 32-bit int. It shares DispId 120 with set_ColWidth, so
        /// the two are the read and write halves of one indexed COM property. C# has no syntax for
        /// indexed COM properties, so callers write get_ColWidth(c) instead of an indexer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(120)]
        public virtual extern int get_ColWidth(int Col);
        
        /// <summary>
        /// Takes the column index first and the new width last. COM property puts always carry the
        /// value as their final argument. [In] means the value travels only to the COM side, and
        /// with the shared DispId 120, set_ColWidth(2, w) and get_ColWidth(2) address the same
        /// column.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(120)]
        public virtual extern void set_ColWidth(int Col, [System.Runtime.InteropServices.InAttribute()] int pVal);
        
        /// <summary>
        /// Returns row Row's height as an int. It is paired with set_RowHeight through DispId 121,
        /// in the same way the ColWidth pair is.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(121)]
        public virtual extern int get_RowHeight(int Row);
        
        /// <summary>
        /// Writes the height for a row. As with set_ColWidth, the index comes first and the value
        /// last.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(121)]
        public virtual extern void set_RowHeight(int Row, [System.Runtime.InteropServices.InAttribute()] int pVal);
        
        /// <summary>
        /// Returns a per-row bool. In COM interop a bool parameter or return defaults to
        /// VARIANT_BOOL, so the COM side's 0 or -1 arrives as false or true.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(122)]
        public virtual extern bool get_MergeRow(int Row);
        
        /// <summary>
        /// Writes the per-row bool read by get_MergeRow through DispId 122. true is sent as
        /// VARIANT_BOOL -1.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(122)]
        public virtual extern void set_MergeRow(int Row, [System.Runtime.InteropServices.InAttribute()] bool pVal);
        
        /// <summary>
        /// Returns the column counterpart of get_MergeRow, keyed by Col and sharing DispId 123 with
        /// set_MergeCol.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(123)]
        public virtual extern bool get_MergeCol(int Col);
        
        /// <summary>
        /// Writes the per-column merge flag. The bool is marshalled the same way as in
        /// set_MergeRow.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(123)]
        public virtual extern void set_MergeCol(int Col, [System.Runtime.InteropServices.InAttribute()] bool pVal);
        
        /// <summary>
        /// Only a set_ accessor carries DispId 124, so this int per row is write-only from this
        /// class. Its value parameter is named p1 rather than pVal, but it still sits last as the
        /// put value.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(124)]
        public virtual extern void set_RowPosition(int Row, [System.Runtime.InteropServices.InAttribute()] int p1);
        
        /// <summary>
        /// Is the column twin of set_RowPosition, also write-only here, using DispId 125.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(125)]
        public virtual extern void set_ColPosition(int Col, [System.Runtime.InteropServices.InAttribute()] int p1);
        
        /// <summary>
        /// Returns a VARIANT as object, so the caller gets a boxed .NET value whose runtime type
        /// depends on what is stored. Standard marshalling turns VT_EMPTY into null and VT_NULL
        /// into DBNull.Value, so callers should test for both before casting.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(126)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_RowData(int Row);
        
        /// <summary>
        /// Converts any object to a VARIANT for storage against a row. Passing null sends VT_EMPTY,
        /// and DBNull.Value sends VT_NULL. A boxed int, string or double becomes the matching
        /// VARIANT type.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(126)]
        public virtual extern void set_RowData(int Row, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object pVal);
        
        /// <summary>
        /// Is the per-column counterpart of get_RowData and shares DispId 127 with set_ColData. The
        /// returned object needs the same null and DBNull checks.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(127)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_ColData(int Col);
        
        /// <summary>
        /// Stores a VARIANT against column Col. The value is converted from object in the same way
        /// as in set_RowData.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(127)]
        public virtual extern void set_ColData(int Col, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object pVal);
        
        /// <summary>
        /// Takes Item as a BSTR. Row is an optional VARIANT rather than an int so that it can carry
        /// a missing state: if a C# caller omits it, Type.Missing is passed and the COM side sees a
        /// missing parameter instead of a number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(128)]
        public virtual extern void AddItem([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string Item, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row);
        
        /// <summary>
        /// Makes the only argument an optional VARIANT, so RemoveItem() with no arguments is legal
        /// from C# and sends a missing parameter. Supplying a boxed int sends a row number.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(129)]
        public virtual extern void RemoveItem([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row);
        
        /// <summary>
        /// Reads the text at a row and column as a BSTR converted to string. A null BSTR, if the
        /// COM side returns one, arrives as null, so string methods on the result should allow for
        /// it.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(130)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_TextMatrix(int Row, int Col);
        
        /// <summary>
        /// Writes a cell's text, addressed by the same two indexes as get_TextMatrix, with the
        /// value last. The managed string is converted to a BSTR for the duration of the call.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(130)]
        public virtual extern void set_TextMatrix(int Row, int Col, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// Takes two optional VARIANT arguments. Calling Clear() from C# sends a missing value for
        /// both, and named arguments such as Clear(What: x) fill just one.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(131)]
        public virtual extern void Clear([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Where, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object What);
        
        /// <summary>
        /// Takes no arguments and returns nothing. Any failure HRESULT from the COM call surfaces
        /// as a .NET exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(132)]
        public virtual extern void EditCell();
        
        /// <summary>
        /// Returns a double for a row and column. DispId 133 has only this getter, so the value is
        /// read-only through this class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(133)]
        public virtual extern double get_ValueMatrix(int Row, int Col);
        
        /// <summary>
        /// Reads a per-row bool, paired with set_IsSubtotal through DispId 134.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(134)]
        public virtual extern bool get_IsSubtotal(int Row);
        
        /// <summary>
        /// Writes the bool read by get_IsSubtotal for the given row.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(134)]
        public virtual extern void set_IsSubtotal(int Row, [System.Runtime.InteropServices.InAttribute()] bool pVal);
        
        /// <summary>
        /// Takes one required enum, marshalled as its underlying integer, followed by nine optional
        /// VARIANTs. C# named arguments let a caller pass, for example, only GroupOn, TotalOn and
        /// Caption, and every other optional parameter is then sent as missing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(135)]
        public virtual extern void Subtotal(SubtotalSettings Function, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object GroupOn, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object TotalOn, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Format, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object BackColor, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object ForeColor, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object FontBold, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Caption, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object MatchFrom, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object TotalOnly);
        
        /// <summary>
        /// Has no parameters. DispId -550 is in the stock-member range, like MouseIcon and Font.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-550)]
        public virtual extern void Refresh();
        
        /// <summary>
        /// Takes a 16-bit short. An int must be cast, and an unchecked cast keeps only the low 16
        /// bits, so (short)70000 becomes 4464 (70000 - 65536).
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(137)]
        public virtual extern void Outline(short Level);
        
        /// <summary>
        /// Returns an AlignmentSettings enum value for a column. It shares DispId 138 with
        /// set_FixedAlignment.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(138)]
        public virtual extern AlignmentSettings get_FixedAlignment(int Col);
        
        /// <summary>
        /// Writes the alignment for column Col. The enum goes across as its integer value, so a
        /// value cast from an out-of-range integer is still sent.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(138)]
        public virtual extern void set_FixedAlignment(int Col, [System.Runtime.InteropServices.InAttribute()] AlignmentSettings pVal);
        
        /// <summary>
        /// Returns a per-row bool. DispId 139 has only a getter here, so the flag is read-only.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(139)]
        public virtual extern bool get_RowIsVisible(int Row);
        
        /// <summary>
        /// Is the column counterpart of get_RowIsVisible. It is also read-only, on DispId 140.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(140)]
        public virtual extern bool get_ColIsVisible(int Col);
        
        /// <summary>
        /// Returns an int per row. DispId 141 has no setter in this class.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(141)]
        public virtual extern int get_RowPos(int Row);
        
        /// <summary>
        /// Returns an int per column on DispId 142, read-only like get_RowPos.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(142)]
        public virtual extern int get_ColPos(int Col);
        
        /// <summary>
        /// Reads a per-row bool that shares DispId 143 with set_IsSelected.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(143)]
        public virtual extern bool get_IsSelected(int Row);
        
        /// <summary>
        /// Writes the per-row flag read by get_IsSelected. The bool is sent as VARIANT_BOOL.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(143)]
        public virtual extern void set_IsSelected(int Row, [System.Runtime.InteropServices.InAttribute()] bool pVal);
        
        /// <summary>
        /// Reads text keyed by a single int Index instead of the row and column pair that
        /// get_TextMatrix takes. The result is a BSTR converted to string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(144)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_TextArray(int Index);
        
        /// <summary>
        /// Writes text keyed by the same single Index, with the BSTR value last.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(144)]
        public virtual extern void set_TextArray(int Index, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// Returns a CollapsedSettings value for a row. It shares DispId 145 with set_IsCollapsed.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(145)]
        public virtual extern CollapsedSettings get_IsCollapsed(int Row);
        
        /// <summary>
        /// Writes the CollapsedSettings value for row Row.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(145)]
        public virtual extern void set_IsCollapsed(int Row, [System.Runtime.InteropServices.InAttribute()] CollapsedSettings pVal);
        
        /// <summary>
        /// Requires Row and Col as ints. RowSel and ColSel are optional VARIANTs, so Select(r, c)
        /// sends them as missing and leaves their handling to the COM object.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(146)]
        public virtual extern void Select(int Row, int Col, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object RowSel, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object ColSel);
        
        /// <summary>
        /// Requires only Col1. Col2, Equal and ExtraSpace are optional VARIANTs: a boxed bool
        /// passed as Equal becomes VT_BOOL, and a boxed int becomes VT_I4.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(147)]
        public virtual extern void AutoSize(int Col1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col2, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Equal, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object ExtraSpace);
        
        /// <summary>
        /// Has no parameters and shares the extern-stub pattern. An error HRESULT is rethrown as an
        /// exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(148)]
        public virtual extern void DataRefresh();
        
        /// <summary>
        /// Types Color as a uint tagged with the OLE_COLOR alias, so a System.Drawing.Color must
        /// first be converted, for example with ColorTranslator.ToOle. Six 16-bit shorts follow,
        /// and each needs a cast from int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(149)]
        public virtual extern void CellBorder([System.Runtime.InteropServices.ComAliasNameAttribute("stdole.OLE_COLOR")] uint Color, short Left, short Top, short Right, short Bottom, short Vertical, short Horizontal);
        
        /// <summary>
        /// Has no parameters and returns nothing.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(150)]
        public virtual extern void OLEDrag();
        
        /// <summary>
        /// Sends FileName as a BSTR and SaveWhat as an enum integer. FixedCells is optional, and a
        /// failing HRESULT from the COM side is thrown as a .NET exception.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(151)]
        public virtual extern void SaveGrid([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, SaveLoadSettings SaveWhat, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object FixedCells);
        
        /// <summary>
        /// Has the same parameter shape as SaveGrid. LoadWhat uses the SaveLoadSettings enum, and
        /// FixedCells is an optional VARIANT.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(152)]
        public virtual extern void LoadGrid([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, SaveLoadSettings LoadWhat, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object FixedCells);
        
        /// <summary>
        /// Takes two BSTR file names and an ArchiveSettings enum. All three are required.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(153)]
        public virtual extern void Archive([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArcFileName, [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string FileName, ArchiveSettings Action);
        
        /// <summary>
        /// Is a read-only indexed property (getter only on DispId 154) with two required arguments
        /// and an optional Index. It returns a VARIANT as object, so the caller must check the
        /// runtime type before casting.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(154)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_ArchiveInfo([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArcFileName, ArchiveInfoSettings InfoType, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Returns a SortSettings value per column. It shares DispId 155 with set_ColSort.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(155)]
        public virtual extern SortSettings get_ColSort(int Col);
        
        /// <summary>
        /// Writes the SortSettings value for a column, with the enum sent as its integer.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(155)]
        public virtual extern void set_ColSort(int Col, [System.Runtime.InteropServices.InAttribute()] SortSettings pVal);
        
        /// <summary>
        /// Reads a per-column string through DispId 156, converted from BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(156)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ColFormat(int Col);
        
        /// <summary>
        /// Writes the per-column string read by get_ColFormat.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(156)]
        public virtual extern void set_ColFormat(int Col, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// Returns a DataTypeSettings value per column, paired with set_ColDataType.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(157)]
        public virtual extern DataTypeSettings get_ColDataType(int Col);
        
        /// <summary>
        /// Writes the DataTypeSettings value for column Col.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(157)]
        public virtual extern void set_ColDataType(int Col, [System.Runtime.InteropServices.InAttribute()] DataTypeSettings pVal);
        
        /// <summary>
        /// Reads through DispId 158 with a CellPropertySettings selector and four optional VARIANT
        /// coordinates. Omitted coordinates are sent as missing. The object result's runtime type
        /// depends on the selector and on what the COM side returns.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(158)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)]
        public virtual extern object get_Cell(CellPropertySettings Setting, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row2, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col2);
        
        /// <summary>
        /// Shares DispId 158 with get_Cell and set_Cell. let_ is the plain property-put form and
        /// set_ the put-by-reference form, which COM tells apart by the invoke flag. pVal comes
        /// after the optional coordinates, so a positional call must fill those with values or
        /// Type.Missing, or use named arguments.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(158)]
        public virtual extern void let_Cell(CellPropertySettings Setting, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row2, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col2, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object pVal);
        
        /// <summary>
        /// Has the same signature as let_Cell but is the put-by-reference form of DispId 158. The
        /// last argument is the value, and the four coordinates before it are optional VARIANTs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(158)]
        public virtual extern void set_Cell(CellPropertySettings Setting, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col1, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row2, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col2, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object pVal);
        
        /// <summary>
        /// Returns a RowStatusSettings value for a row. It shares DispId 159 with set_RowStatus.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(159)]
        public virtual extern RowStatusSettings get_RowStatus(int Row);
        
        /// <summary>
        /// Writes the RowStatusSettings value for row Row.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(159)]
        public virtual extern void set_RowStatus(int Row, [System.Runtime.InteropServices.InAttribute()] RowStatusSettings pVal);
        
        /// <summary>
        /// Is read-only, with the search value Item as a required VARIANT. Row and Col are optional
        /// VARIANTs, and the result comes back as a plain int.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(160)]
        public virtual extern int get_FindRow([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Item, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Row, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Col);
        
        /// <summary>
        /// Takes only an optional Index, so get_ComboItem() with no arguments is legal and sends a
        /// missing parameter. The BSTR result is converted to string.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(161)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ComboItem([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Has the same optional Index as get_ComboItem but returns an int. The getter is the only
        /// accessor on DispId 162.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(162)]
        public virtual extern int get_ComboData([System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object Index);
        
        /// <summary>
        /// Takes VariantArray as a VARIANT. A .NET array boxed in object is marshalled as a
        /// SAFEARRAY inside that VARIANT. The four dimension and page arguments are optional
        /// VARIANTs.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(163)]
        public virtual extern void BindToArray([System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object VariantArray, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object RowDim, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object ColDim, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object PageDim, [System.Runtime.InteropServices.OptionalAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.Struct)] object CurrentPage);
        
        /// <summary>
        /// Reads a per-column string on DispId 164.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(164)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ColEditMask(int Col);
        
        /// <summary>
        /// Writes the per-column string on DispId 164, with the BSTR value last.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(164)]
        public virtual extern void set_ColEditMask(int Col, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// Reads a per-column string on DispId 165, converted from BSTR.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(165)]
        [return: System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string get_ColComboList(int Col);
        
        /// <summary>
        /// Writes the per-column string read by get_ColComboList.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(165)]
        public virtual extern void set_ColComboList(int Col, [System.Runtime.InteropServices.InAttribute()] [System.Runtime.InteropServices.MarshalAsAttribute(System.Runtime.InteropServices.UnmanagedType.BStr)] string pVal);
        
        /// <summary>
        /// Returns a 16-bit short per row. It shares DispId 166 with set_RowOutlineLevel.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(166)]
        public virtual extern short get_RowOutlineLevel(int Row);
        
        /// <summary>
        /// Takes a short value, so an int level needs a cast, which an unchecked context truncates
        /// to the low 16 bits.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(166)]
        public virtual extern void set_RowOutlineLevel(int Row, [System.Runtime.InteropServices.InAttribute()] short pVal);
        
        /// <summary>
        /// Returns an int for a given Index. Only a getter exists on DispId 168.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(168)]
        public virtual extern int get_SelectedRow(int Index);
        
        /// <summary>
        /// Reads a per-row bool on DispId 171.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(171)]
        public virtual extern bool get_RowHidden(int Row);
        
        /// <summary>
        /// Writes the per-row bool read by get_RowHidden.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(171)]
        public virtual extern void set_RowHidden(int Row, [System.Runtime.InteropServices.InAttribute()] bool pVal);
        
        /// <summary>
        /// Reads a per-column bool on DispId 172.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(172)]
        public virtual extern bool get_ColHidden(int Col);
        
        /// <summary>
        /// Writes the per-column bool read by get_ColHidden.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialNameAttribute()]
        [System.Runtime.InteropServices.DispIdAttribute(172)]
        public virtual extern void set_ColHidden(int Col, [System.Runtime.InteropServices.InAttribute()] bool pVal);
        
        /// <summary>
        /// Takes Row and Col by value and four ints by ref, which are marshalled as pointers the
        /// COM side can write through. C# requires R1, C1, R2 and C2 to be assigned before the
        /// call, and their values after it are whatever the COM side left in them.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(175)]
        public virtual extern void GetMergedRange(int Row, int Col, ref int R1, ref int C1, ref int R2, ref int C2);
        
        /// <summary>
        /// Uses a DispId in the stock range. FHidden marks it hidden in the type library, which
        /// affects browsers of that library, but the method stays callable from code.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispIdAttribute(-552)]
        [System.Runtime.InteropServices.TypeLibFuncAttribute(System.Runtime.InteropServices.TypeLibFuncFlags.FHidden)]
        public virtual extern void About();
        
        /// <summary>
        /// The method: target puts InternalCall on the event's add and remove accessors, so
        /// subscribing runs in the runtime. The runtime connects the handler to the COM source
        /// interface named on the class, and the delegate type sets the handler's parameters.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_SelChangeEventHandler SelChange;
        
        /// <summary>
        /// Is wired in the same way as SelChange. The delegate type follows the
        /// _IvsFlexGridEvents_&lt;Name&gt;EventHandler pattern that every event here uses.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_RowColChangeEventHandler RowColChange;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_EnterCellEventHandler EnterCell;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_LeaveCellEventHandler LeaveCell;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_ScrollEventHandler Scroll;
        
        /// <summary>
        /// Takes a handler type defined with the event interface. If that delegate has ref
        /// parameters, a handler can pass values back to the COM side through them.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_CompareEventHandler Compare;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_AfterUserResizeEventHandler AfterUserResize;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_CollapsedEventHandler Collapsed;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_AfterEditEventHandler AfterEdit;
        
        /// <summary>
        /// Is a Before-prefixed event wired like the others, with add and remove handled by the
        /// runtime rather than by managed code.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeEditEventHandler BeforeEdit;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_KeyPressEditEventHandler KeyPressEdit;
        
        /// <summary>
        /// Gets its parameters only from _IvsFlexGridEvents_ValidateEditEventHandler. Managed code
        /// here adds nothing between the COM event and the handler.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_ValidateEditEventHandler ValidateEdit;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeDataRefreshEventHandler BeforeDataRefresh;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_AfterDataRefreshEventHandler AfterDataRefresh;
        
        /// <summary>
        /// Raises its handler each time the COM object fires this event, so slow handlers run
        /// inside the COM object's call.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_DrawCellEventHandler DrawCell;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_OLEStartDragEventHandler OLEStartDrag;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_OLEGiveFeedbackEventHandler OLEGiveFeedback;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_OLESetDataEventHandler OLESetData;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_OLECompleteDragEventHandler OLECompleteDrag;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_OLEDragOverEventHandler OLEDragOver;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_OLEDragDropEventHandler OLEDragDrop;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_KeyDownEditEventHandler KeyDownEdit;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_KeyUpEditEventHandler KeyUpEdit;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforePageBreakEventHandler BeforePageBreak;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_GetHeaderRowEventHandler GetHeaderRow;
        
        /// <summary>
        /// Receives an error notification through the same connection as every other event here.
        /// Handlers are attached and removed with += and -=.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_ErrorEventHandler Error;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeUserResizeEventHandler BeforeUserResize;
        
        /// <summary>
        /// Is paired by name with AfterSort, and each has its own delegate type and
        /// runtime-implemented accessors.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeSortEventHandler BeforeSort;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_AfterSortEventHandler AfterSort;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeMoveColumnEventHandler BeforeMoveColumn;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_AfterMoveColumnEventHandler AfterMoveColumn;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_CellButtonClickEventHandler CellButtonClick;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeMouseDownEventHandler BeforeMouseDown;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_ChangeEditEventHandler ChangeEdit;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeScrollTipEventHandler BeforeScrollTip;
        
        /// <summary>
        /// Shares the source interface with the other events, so adding a handler uses the same
        /// connection to that interface.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_ClickEventHandler Click;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_DblClickEventHandler DblClick;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_KeyDownEventHandler KeyDown;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_KeyPressEventHandler KeyPress;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_KeyUpEventHandler KeyUp;
        
        /// <summary>
        /// Gets its handler's arguments from _IvsFlexGridEvents_MouseDownEventHandler, and
        /// MouseMove and MouseUp are wired the same way.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_MouseDownEventHandler MouseDown;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_MouseMoveEventHandler MouseMove;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_MouseUpEventHandler MouseUp;
        
        /// <summary>
        /// Is wired like AfterRowColChange, and both are declared with runtime-implemented add and
        /// remove.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_BeforeRowColChangeEventHandler BeforeRowColChange;
        
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_AfterRowColChangeEventHandler AfterRowColChange;
        
        /// <summary>
        /// Is the last of the event declarations. Like the rest, it has no managed body and relies
        /// on the runtime's connection to the COM event source.
        /// </summary>
        [method: System.Runtime.CompilerServices.MethodImplAttribute(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern event _IvsFlexGridEvents_StartEditEventHandler StartEdit;
    }
}
