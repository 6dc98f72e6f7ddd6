/*
 * Declares one of the grid control's dual COM interfaces as a managed interface, so .NET code
 * holding the control's COM object can cast it to IvsFlexGrid and call into it. Indexed properties
 * appear as get_, set_ and let_ methods that share one DispId. The row or column number comes
 * first and the new value last. VARIANT arguments map to object, text to BSTR strings, and
 * enum-typed arguments carry the integers defined in Enums.cs. The managed side holds no state:
 * every call is forwarded to the control's object.
 */
namespace VSFlex6DAO
{
    using System;
    using System.Runtime.InteropServices;
    using stdole;

    /// <summary>
    /// The Guid must equal the interface ID the COM object answers a QueryInterface for, or the
    /// cast to IvsFlexGrid fails. Without an InterfaceType override, a dual interface is called
    /// through its vtable. Each member's slot therefore follows its place in this declaration, and
    /// moving, adding or removing a member shifts every later call onto the wrong slot.
    /// </summary>
    [ComImport, Guid("C5DE3F83-3376-11D2-BAA4-04F205C10000"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvsFlexGrid
    {
        /// <summary>
        /// Picture and font arguments are marshalled as COM interface pointers of the stdole
        /// IPictureDisp and IFontDisp types, so a managed caller must pass objects that implement
        /// those interfaces.
        /// </summary>
        [DispId(49)]
        void let_CellPicture([In, MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")] IPictureDisp pVal);
        [DispId(-522)]
        void let_MouseIcon([In, MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IPictureDisp")] IPictureDisp pVal);
        [DispId(-512)]
        void let_Font([In, MarshalAs(UnmanagedType.Interface), ComAliasName("stdole.IFontDisp")] IFontDisp pVal);
        /// <summary>
        /// A get_ and set_ pair with the same DispId are two halves of one indexed property:
        /// ColWidth(Col) here and RowHeight(Row) below, each a 32-bit int.
        /// </summary>
        [DispId(120)]
        int get_ColWidth(int Col);
        [DispId(120)]
        void set_ColWidth(int Col, [In] int pVal);
        [DispId(121)]
        int get_RowHeight(int Row);
        [DispId(121)]
        void set_RowHeight(int Row, [In] int pVal);
        [DispId(122)]
        bool get_MergeRow(int Row);
        [DispId(122)]
        void set_MergeRow(int Row, [In] bool pVal);
        [DispId(123)]
        bool get_MergeCol(int Col);
        [DispId(123)]
        void set_MergeCol(int Col, [In] bool pVal);
        /// <summary>
        /// RowPosition and ColPosition have only a setter; p1 is the value written for the given
        /// row or column.
        /// </summary>
        [DispId(124)]
        void set_RowPosition(int Row, [In] int p1);
        [DispId(125)]
        void set_ColPosition(int Col, [In] int p1);
        /// <summary>
        /// RowData and ColData hold one VARIANT per row or column. MarshalAs Struct sends the
        /// object across as a VARIANT, so the managed type of the value stored decides the VARIANT
        /// type the control receives.
        /// </summary>
        [DispId(126)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_RowData(int Row);
        [DispId(126)]
        void set_RowData(int Row, [In, MarshalAs(UnmanagedType.Struct)] object pVal);
        [DispId(127)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ColData(int Col);
        [DispId(127)]
        void set_ColData(int Col, [In, MarshalAs(UnmanagedType.Struct)] object pVal);
        /// <summary>
        /// Optional VARIANT parameters such as Row may be left out by a caller. The argument then
        /// reaches the control marked as missing, not as 0 or null.
        /// </summary>
        [DispId(128)]
        void AddItem([MarshalAs(UnmanagedType.BStr)] string Item, [MarshalAs(UnmanagedType.Struct), Optional] object Row);
        [DispId(129)]
        void RemoveItem([MarshalAs(UnmanagedType.Struct), Optional] object Row);
        /// <summary>
        /// TextMatrix addresses a cell by row and column number and moves its text as a BSTR.
        /// get_ValueMatrix below reads the same coordinates as a double and has no setter.
        /// </summary>
        [DispId(130)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_TextMatrix(int Row, int Col);
        [DispId(130)]
        void set_TextMatrix(int Row, int Col, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [DispId(131)]
        void Clear([MarshalAs(UnmanagedType.Struct), Optional] object Where, [MarshalAs(UnmanagedType.Struct), Optional] object What);
        [DispId(132)]
        void EditCell();
        [DispId(133)]
        double get_ValueMatrix(int Row, int Col);
        [DispId(134)]
        bool get_IsSubtotal(int Row);
        [DispId(134)]
        void set_IsSubtotal(int Row, [In] bool pVal);
        /// <summary>
        /// Only the aggregate is required, as a SubtotalSettings value. Every other argument is an
        /// optional VARIANT, so any subset of grouping, total, format, colour, font and caption
        /// options can be passed and the rest omitted.
        /// </summary>
        [DispId(135)]
        void Subtotal(SubtotalSettings Function, [MarshalAs(UnmanagedType.Struct), Optional] object GroupOn, [MarshalAs(UnmanagedType.Struct), Optional] object TotalOn, [MarshalAs(UnmanagedType.Struct), Optional] object Format, [MarshalAs(UnmanagedType.Struct), Optional] object BackColor, [MarshalAs(UnmanagedType.Struct), Optional] object ForeColor, [MarshalAs(UnmanagedType.Struct), Optional] object FontBold, [MarshalAs(UnmanagedType.Struct), Optional] object Caption, [MarshalAs(UnmanagedType.Struct), Optional] object MatchFrom, [MarshalAs(UnmanagedType.Struct), Optional] object TotalOnly);
        /// <summary>
        /// IDispatch callers find a member by its DispId, so each number here must equal the
        /// control's own. Negative ones such as Refresh's come from the range COM reserves for
        /// standard members.
        /// </summary>
        [DispId(-550)]
        void Refresh();
        [DispId(137)]
        void Outline(short Level);
        [DispId(138)]
        AlignmentSettings get_FixedAlignment(int Col);
        [DispId(138)]
        void set_FixedAlignment(int Col, [In] AlignmentSettings pVal);
        [DispId(139)]
        bool get_RowIsVisible(int Row);
        [DispId(140)]
        bool get_ColIsVisible(int Col);
        [DispId(141)]
        int get_RowPos(int Row);
        [DispId(142)]
        int get_ColPos(int Col);
        [DispId(0x8f)]
        bool get_IsSelected(int Row);
        [DispId(0x8f)]
        void set_IsSelected(int Row, [In] bool pVal);
        [DispId(0x90)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_TextArray(int Index);
        [DispId(0x90)]
        void set_TextArray(int Index, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [DispId(0x91)]
        CollapsedSettings get_IsCollapsed(int Row);
        [DispId(0x91)]
        void set_IsCollapsed(int Row, [In] CollapsedSettings pVal);
        [DispId(0x92)]
        void Select(int Row, int Col, [MarshalAs(UnmanagedType.Struct), Optional] object RowSel, [MarshalAs(UnmanagedType.Struct), Optional] object ColSel);
        [DispId(0x93)]
        void AutoSize(int Col1, [MarshalAs(UnmanagedType.Struct), Optional] object Col2, [MarshalAs(UnmanagedType.Struct), Optional] object Equal, [MarshalAs(UnmanagedType.Struct), Optional] object ExtraSpace);
        [DispId(0x94)]
        void DataRefresh();
        /// <summary>
        /// The colour goes as an OLE_COLOR in a uint, and each of the six edge and line values goes
        /// as a 16-bit short.
        /// </summary>
        [DispId(0x95)]
        void CellBorder([ComAliasName("stdole.OLE_COLOR")] uint Color, short Left, short Top, short Right, short Bottom, short Vertical, short Horizontal);
        [DispId(150)]
        void OLEDrag();
        /// <summary>
        /// The file is named as a BSTR, and a SaveLoadSettings value selects what is saved;
        /// LoadGrid below mirrors this with LoadWhat.
        /// </summary>
        [DispId(0x97)]
        void SaveGrid([MarshalAs(UnmanagedType.BStr)] string FileName, SaveLoadSettings SaveWhat, [MarshalAs(UnmanagedType.Struct), Optional] object FixedCells);
        [DispId(0x98)]
        void LoadGrid([MarshalAs(UnmanagedType.BStr)] string FileName, SaveLoadSettings LoadWhat, [MarshalAs(UnmanagedType.Struct), Optional] object FixedCells);
        [DispId(0x99)]
        void Archive([MarshalAs(UnmanagedType.BStr)] string ArcFileName, [MarshalAs(UnmanagedType.BStr)] string FileName, ArchiveSettings Action);
        [DispId(0x9a)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_ArchiveInfo([MarshalAs(UnmanagedType.BStr)] string ArcFileName, ArchiveInfoSettings InfoType, [MarshalAs(UnmanagedType.Struct), Optional] object Index);
        [DispId(0x9b)]
        SortSettings get_ColSort(int Col);
        [DispId(0x9b)]
        void set_ColSort(int Col, [In] SortSettings pVal);
        [DispId(0x9c)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColFormat(int Col);
        [DispId(0x9c)]
        void set_ColFormat(int Col, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [DispId(0x9d)]
        DataTypeSettings get_ColDataType(int Col);
        [DispId(0x9d)]
        void set_ColDataType(int Col, [In] DataTypeSettings pVal);
        /// <summary>
        /// Cell has three accessors on DispId 0x9e. Row1, Col1, Row2 and Col2 are optional
        /// VARIANTs, and in let_Cell and set_Cell the value to store comes last, after them, so a
        /// caller passing a value must still fill or skip those positions.
        /// </summary>
        [DispId(0x9e)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Cell(CellPropertySettings Setting, [MarshalAs(UnmanagedType.Struct), Optional] object Row1, [MarshalAs(UnmanagedType.Struct), Optional] object Col1, [MarshalAs(UnmanagedType.Struct), Optional] object Row2, [MarshalAs(UnmanagedType.Struct), Optional] object Col2);
        [DispId(0x9e)]
        void let_Cell(CellPropertySettings Setting, [MarshalAs(UnmanagedType.Struct), Optional] object Row1, [MarshalAs(UnmanagedType.Struct), Optional] object Col1, [MarshalAs(UnmanagedType.Struct), Optional] object Row2, [MarshalAs(UnmanagedType.Struct), Optional] object Col2, [In, MarshalAs(UnmanagedType.Struct)] object pVal);
        [DispId(0x9e)]
        void set_Cell(CellPropertySettings Setting, [MarshalAs(UnmanagedType.Struct), Optional] object Row1, [MarshalAs(UnmanagedType.Struct), Optional] object Col1, [MarshalAs(UnmanagedType.Struct), Optional] object Row2, [MarshalAs(UnmanagedType.Struct), Optional] object Col2, [In, MarshalAs(UnmanagedType.Struct)] object pVal);
        [DispId(0x9f)]
        RowStatusSettings get_RowStatus(int Row);
        [DispId(0x9f)]
        void set_RowStatus(int Row, [In] RowStatusSettings pVal);
        /// <summary>
        /// The item sought is passed as a VARIANT, and the starting row and column are optional;
        /// the row found comes back as an int.
        /// </summary>
        [DispId(160)]
        int get_FindRow([MarshalAs(UnmanagedType.Struct)] object Item, [MarshalAs(UnmanagedType.Struct), Optional] object Row, [MarshalAs(UnmanagedType.Struct), Optional] object Col);
        [DispId(0xa1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ComboItem([MarshalAs(UnmanagedType.Struct), Optional] object Index);
        [DispId(0xa2)]
        int get_ComboData([MarshalAs(UnmanagedType.Struct), Optional] object Index);
        [DispId(0xa3)]
        void BindToArray([MarshalAs(UnmanagedType.Struct)] object VariantArray, [MarshalAs(UnmanagedType.Struct), Optional] object RowDim, [MarshalAs(UnmanagedType.Struct), Optional] object ColDim, [MarshalAs(UnmanagedType.Struct), Optional] object PageDim, [MarshalAs(UnmanagedType.Struct), Optional] object CurrentPage);
        [DispId(0xa4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColEditMask(int Col);
        [DispId(0xa4)]
        void set_ColEditMask(int Col, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [DispId(0xa5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_ColComboList(int Col);
        [DispId(0xa5)]
        void set_ColComboList(int Col, [MarshalAs(UnmanagedType.BStr), In] string pVal);
        [DispId(0xa6)]
        short get_RowOutlineLevel(int Row);
        [DispId(0xa6)]
        void set_RowOutlineLevel(int Row, [In] short pVal);
        [DispId(0xa8)]
        int get_SelectedRow(int Index);
        [DispId(0xab)]
        bool get_RowHidden(int Row);
        [DispId(0xab)]
        void set_RowHidden(int Row, [In] bool pVal);
        [DispId(0xac)]
        bool get_ColHidden(int Col);
        [DispId(0xac)]
        void set_ColHidden(int Col, [In] bool pVal);
        /// <summary>
        /// The four corners come back through ref ints. The caller must pass variables, and
        /// whatever they hold before the call is passed in as well as overwritten.
        /// </summary>
        [DispId(0xaf)]
        void GetMergedRange(int Row, int Col, ref int R1, ref int C1, ref int R2, ref int C2);
        /// <summary>
        /// FHidden only hides About from type-library browsers; the method stays callable like any
        /// other member.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FHidden), DispId(-552)]
        void About();
    }

}
