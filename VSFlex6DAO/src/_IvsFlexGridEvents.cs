/*
 * Declares the outgoing event interface the grid control calls on a listener, together with one
 * delegate type per event. The control raises an event by invoking a DispId on a sink that
 * implements _IvsFlexGridEvents. The provider in _IvsFlexGridEvents_Event.cs stores a delegate of
 * the matching type on each sink it advises. Parameters passed by ref are the ones a listener can
 * change: a handler's assignment to Cancel, Cmp, KeyAscii, KeyCode, Effect and the like is handed
 * back to the caller when the handler returns.
 */
namespace VSFlex6DAO
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// InterfaceIsIDispatch means callers reach these members only through IDispatch::Invoke by
    /// DispId. So the DispId of each member, not its position in the list, must match what the
    /// control raises.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("C5DE3F84-3376-11D2-BAA4-04F205C10000"), TypeLibType(TypeLibTypeFlags.FDispatchable)]
    public interface _IvsFlexGridEvents
    {
        /// <summary>
        /// PreserveSig keeps each signature exactly as declared, with no HRESULT return turned into
        /// an exception.
        /// </summary>
        [DispId(1), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void SelChange();
        [DispId(2), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void RowColChange();
        [DispId(3), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void EnterCell();
        [DispId(4), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void LeaveCell();
        [DispId(5), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Scroll();
        /// <summary>
        /// Row1 and Row2 arrive by value; the only result path back is Cmp, a 16-bit short.
        /// </summary>
        [DispId(6), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Compare(int Row1, int Row2, ref short Cmp);
        [DispId(7), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterUserResize(int Row, int Col);
        [DispId(8), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Collapsed();
        [DispId(9), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterEdit(int Row, int Col);
        /// <summary>
        /// The Before events here carry a ref bool such as Cancel. The value a handler leaves in it
        /// is what goes back to the caller after the call returns.
        /// </summary>
        [DispId(10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeEdit(int Row, int Col, ref bool Cancel);
        [DispId(11), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyPressEdit(int Row, int Col, ref short KeyAscii);
        [DispId(12), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ValidateEdit(int Row, int Col, ref bool Cancel);
        [DispId(13), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeDataRefresh(ref bool Cancel);
        [DispId(14), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterDataRefresh();
        /// <summary>
        /// The device context arrives as a 32-bit int hDC, followed by Row, Col and four int
        /// coordinates. Done is the one by-reference argument, so it is the only way the handler
        /// reports back.
        /// </summary>
        [DispId(15), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DrawCell(int hDC, int Row, int Col, int Left, int Top, int Right, int Bottom, ref bool Done);
        /// <summary>
        /// The OLE events pass the data object as a vsDataObject interface pointer by reference,
        /// and effects as ref ints. A handler may therefore replace the object or change the effect
        /// value seen by the caller.
        /// </summary>
        [DispId(0x10), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEStartDrag([MarshalAs(UnmanagedType.Interface)] ref vsDataObject Data, ref int AllowedEffects);
        [DispId(0x11), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEGiveFeedback(ref int Effect, ref bool DefaultCursors);
        [DispId(0x12), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLESetData([MarshalAs(UnmanagedType.Interface)] ref vsDataObject Data, ref short DataFormat);
        [DispId(0x13), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLECompleteDrag(ref int Effect);
        [DispId(20), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEDragOver([MarshalAs(UnmanagedType.Interface)] ref vsDataObject Data, ref int Effect, short Button, short Shift, float X, float Y, ref short State);
        [DispId(0x15), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void OLEDragDrop([MarshalAs(UnmanagedType.Interface)] ref vsDataObject Data, ref int Effect, short Button, short Shift, float X, float Y);
        [DispId(0x16), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyDownEdit(int Row, int Col, ref short KeyCode, short Shift);
        [DispId(0x17), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyUpEdit(int Row, int Col, ref short KeyCode, short Shift);
        [DispId(0x18), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforePageBreak(int Row, ref bool BreakOK);
        [DispId(0x19), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void GetHeaderRow(int Row, ref int HeaderRow);
        [DispId(0x1a), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Error(int ErrorCode, ref bool ShowMsgBox);
        [DispId(0x1b), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeUserResize(int Row, int Col, ref bool Cancel);
        [DispId(0x1c), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeSort(int Col, ref short Order);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(0x1d)]
        void AfterSort(int Col, ref short Order);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall), DispId(30)]
        void BeforeMoveColumn(int Col, ref int Position);
        [DispId(0x1f), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterMoveColumn(int Col, ref int Position);
        [DispId(0x20), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void CellButtonClick(int Row, int Col);
        [DispId(0x21), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeMouseDown(short Button, short Shift, float X, float Y, ref bool Cancel);
        [DispId(0x22), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void ChangeEdit();
        [DispId(0x23), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeScrollTip(int Row);
        /// <summary>
        /// Click through MouseUp use negative DispIds from the range COM reserves for standard
        /// control events, unlike the positive numbers of the grid's own events above.
        /// </summary>
        [DispId(-600), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void Click();
        [DispId(-601), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void DblClick();
        [DispId(-602), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyDown(ref short KeyCode, short Shift);
        [DispId(-603), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyPress(ref short KeyAscii);
        [DispId(-604), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void KeyUp(ref short KeyCode, short Shift);
        [DispId(-605), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseDown(short Button, short Shift, float X, float Y);
        [DispId(-606), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseMove(short Button, short Shift, float X, float Y);
        [DispId(-607), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void MouseUp(short Button, short Shift, float X, float Y);
        /// <summary>
        /// These three take DispIds 0x24 to 0x26, continuing from BeforeScrollTip's 0x23 although
        /// declared after the standard events. Because binding is by DispId, their place in the
        /// list does not matter.
        /// </summary>
        [DispId(0x24), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void BeforeRowColChange(int OldRow, int OldCol, int NewRow, int NewCol, ref bool Cancel);
        [DispId(0x25), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void AfterRowColChange(int OldRow, int OldCol, int NewRow, int NewCol);
        [DispId(0x26), MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall)]
        void StartEdit(int Row, int Col, ref bool Cancel);
    }

    /// <summary>
    /// Each delegate repeats the parameter list of the interface method with the matching name,
    /// including every ref. The events of _IvsFlexGridEvents_Event are typed with them.
    /// ComVisible(false) keeps these managed-only types out of what the assembly exposes to COM.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_AfterDataRefreshEventHandler();

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_AfterEditEventHandler(int Row, int Col);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_AfterMoveColumnEventHandler(int Col, ref int Position);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_AfterRowColChangeEventHandler(int OldRow, int OldCol, int NewRow, int NewCol);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_AfterSortEventHandler(int Col, ref short Order);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_AfterUserResizeEventHandler(int Row, int Col);

    /// <summary>
    /// Cancel stays a ref bool as in the interface. With a by-value bool, a handler's assignment
    /// would stay local to the handler.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeDataRefreshEventHandler(ref bool Cancel);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeEditEventHandler(int Row, int Col, ref bool Cancel);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeMouseDownEventHandler(short Button, short Shift, float X, float Y, ref bool Cancel);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeMoveColumnEventHandler(int Col, ref int Position);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforePageBreakEventHandler(int Row, ref bool BreakOK);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeRowColChangeEventHandler(int OldRow, int OldCol, int NewRow, int NewCol, ref bool Cancel);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeScrollTipEventHandler(int Row);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeSortEventHandler(int Col, ref short Order);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_BeforeUserResizeEventHandler(int Row, int Col, ref bool Cancel);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_CellButtonClickEventHandler(int Row, int Col);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_ChangeEditEventHandler();

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_ClickEventHandler();

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_CollapsedEventHandler();

    /// <summary>
    /// Cmp keeps its ref and its short width; a handler must write its result into it, since the
    /// delegate returns void.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_CompareEventHandler(int Row1, int Row2, ref short Cmp);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_DblClickEventHandler();

    /// <summary>
    /// The parameter order and the int types match DrawCell in the interface, so a handler receives
    /// the device context first and Done last.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_DrawCellEventHandler(int hDC, int Row, int Col, int Left, int Top, int Right, int Bottom, ref bool Done);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_EnterCellEventHandler();

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_ErrorEventHandler(int ErrorCode, ref bool ShowMsgBox);

    /// <summary>
    /// HeaderRow is the ref int here, while Row is only an input.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_GetHeaderRowEventHandler(int Row, ref int HeaderRow);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_KeyDownEditEventHandler(int Row, int Col, ref short KeyCode, short Shift);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_KeyDownEventHandler(ref short KeyCode, short Shift);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_KeyPressEditEventHandler(int Row, int Col, ref short KeyAscii);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_KeyPressEventHandler(ref short KeyAscii);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_KeyUpEditEventHandler(int Row, int Col, ref short KeyCode, short Shift);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_KeyUpEventHandler(ref short KeyCode, short Shift);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_LeaveCellEventHandler();

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_MouseDownEventHandler(short Button, short Shift, float X, float Y);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_MouseMoveEventHandler(short Button, short Shift, float X, float Y);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_MouseUpEventHandler(short Button, short Shift, float X, float Y);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_OLECompleteDragEventHandler(ref int Effect);

    /// <summary>
    /// Data keeps the by-reference interface form of OLEDragDrop, so a handler can replace the data
    /// object as it can in the interface method.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_OLEDragDropEventHandler([MarshalAs(UnmanagedType.Interface)] ref vsDataObject Data, ref int Effect, short Button, short Shift, float X, float Y);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_OLEDragOverEventHandler([MarshalAs(UnmanagedType.Interface)] ref vsDataObject Data, ref int Effect, short Button, short Shift, float X, float Y, ref short State);

    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_OLEGiveFeedbackEventHandler(ref int Effect, ref bool DefaultCursors);

    /// <summary>
    /// The data object and DataFormat are both by reference here, unlike OLECompleteDrag above,
    /// which passes only Effect.
    /// </summary>
    [ComVisible(false)]
    public delegate void _IvsFlexGridEvents_OLESetDataEventHandler([MarshalAs(UnmanagedType.Interface)] ref vsDataObject Data, ref short DataFormat);
}
