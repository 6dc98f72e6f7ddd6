namespace VSFlex6DAO
{
 
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;


    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_OLEStartDragEventHandler([MarshalAs(UnmanagedType.Interface)] ref VSFlex6DAO.vsDataObject Data, [In, Out] ref int AllowedEffects);

    /// <remarks>Raised when the current cell selection changes.</remarks>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_RowColChangeEventHandler();

    /// <remarks>Raised when the grid is scrolled.</remarks>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_ScrollEventHandler();

    /// <remarks>Raised when the selected cell range changes.</remarks>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_SelChangeEventHandler();

    /// <remarks>Raised when cell editing begins.</remarks>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_StartEditEventHandler([In] System.Int32 Row, [In] System.Int32 Col, [In, Out]ref System.Boolean Cancel);

    /// <remarks>Raised when the edited cell's contents are about to be validated.</remarks>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_ValidateEditEventHandler([In] System.Int32 Row, [In] System.Int32 Col, [In, Out]ref System.Boolean Cancel);

    /// <summary>
    /// Object that holds OLE data in a clipboard, or in a drag-and-drop operation.
    /// </summary>
    [ComImport]
    [Guid("C5DE3F82-3376-11D2-BAA4-04F205C10000")]
    [TypeLibType(TypeLibTypeFlags.FCanCreate)]
    [ClassInterface(ClassInterfaceType.None)]
    public class vsDataObjectClass : IvsDataObject, vsDataObject
    {
        /// <summary>Clears the contents of the data object.</summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        public virtual extern void Clear();
        /// <summary>Returns True if the object contains data of the specified clipboard format.</summary>
        /// <param name="Format">Clipboard format.</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        public virtual extern bool get_GetFormat(System.Int16 Format);
        /// <summary>Returns a list of files, if the data object was captured from a file drag operation.</summary>
        /// <param name="Index">Index of string within the array.</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern System.String get_Files(System.Int16 Index);
        /// <summary>Sets the object's data.</summary>
        /// <param name="Value">Specifies the value to insert into the object.</param>
        /// <param name="Format">Specifies the clipboard format to use for the data.</param>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        public virtual extern void SetData([MarshalAs(UnmanagedType.Struct)] object Value, [Optional] [MarshalAs(UnmanagedType.Struct)] object Format);
    }
}
