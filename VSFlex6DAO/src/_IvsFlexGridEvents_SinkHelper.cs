#pragma warning disable 1591

namespace VSFlex6DAO
{
    /// <summary>
    /// TypeLibType FHidden marks the type as hidden if it is exported to a type library.
    /// ClassInterface None stops COM interop from producing a class interface, so COM clients reach
    /// an instance only through the interfaces it implements, here _IvsFlexGridEvents. The class is
    /// sealed and its constructor is internal, so only code in this assembly can create one.
    /// </summary>
    [global::System.Runtime.InteropServices.TypeLibTypeAttribute(global::System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [global::System.Runtime.InteropServices.ClassInterfaceAttribute(global::System.Runtime.InteropServices.ClassInterfaceType.None)]
    public sealed class _IvsFlexGridEvents_SinkHelper : global::VSFlex6DAO._IvsFlexGridEvents
    {
        
        /// <summary>
        /// Each m_...Delegate field holds the handler for the interface method with the matching
        /// name. The fields are public and are assigned directly by whoever holds the sink. A field
        /// can hold a multicast delegate built with +=, and then all of its targets run in list
        /// order on every call.
        /// </summary>
        public _IvsFlexGridEvents_SelChangeEventHandler m_SelChangeDelegate;
        
        public _IvsFlexGridEvents_RowColChangeEventHandler m_RowColChangeDelegate;
        
        public _IvsFlexGridEvents_EnterCellEventHandler m_EnterCellDelegate;
        
        public _IvsFlexGridEvents_LeaveCellEventHandler m_LeaveCellDelegate;
        
        public _IvsFlexGridEvents_ScrollEventHandler m_ScrollDelegate;
        
        /// <summary>
        /// When several handlers are combined here, each one sees the c left by the one before it,
        /// and the last write is what returns to the caller.
        /// </summary>
        public _IvsFlexGridEvents_CompareEventHandler m_CompareDelegate;
        
        public _IvsFlexGridEvents_AfterUserResizeEventHandler m_AfterUserResizeDelegate;
        
        public _IvsFlexGridEvents_CollapsedEventHandler m_CollapsedDelegate;
        
        public _IvsFlexGridEvents_AfterEditEventHandler m_AfterEditDelegate;
        
        public _IvsFlexGridEvents_BeforeEditEventHandler m_BeforeEditDelegate;
        
        public _IvsFlexGridEvents_KeyPressEditEventHandler m_KeyPressEditDelegate;
        
        public _IvsFlexGridEvents_ValidateEditEventHandler m_ValidateEditDelegate;
        
        public _IvsFlexGridEvents_BeforeDataRefreshEventHandler m_BeforeDataRefreshDelegate;
        
        public _IvsFlexGridEvents_AfterDataRefreshEventHandler m_AfterDataRefreshDelegate;
        
        /// <summary>
        /// Receives seven int values and one ref bool, in the same order DrawCell was given them.
        /// </summary>
        public _IvsFlexGridEvents_DrawCellEventHandler m_DrawCellDelegate;
        
        public _IvsFlexGridEvents_OLEStartDragEventHandler m_OLEStartDragDelegate;
        
        public _IvsFlexGridEvents_OLEGiveFeedbackEventHandler m_OLEGiveFeedbackDelegate;
        
        public _IvsFlexGridEvents_OLESetDataEventHandler m_OLESetDataDelegate;
        
        public _IvsFlexGridEvents_OLECompleteDragEventHandler m_OLECompleteDragDelegate;
        
        public _IvsFlexGridEvents_OLEDragOverEventHandler m_OLEDragOverDelegate;
        
        public _IvsFlexGridEvents_OLEDragDropEventHandler m_OLEDragDropDelegate;
        
        public _IvsFlexGridEvents_KeyDownEditEventHandler m_KeyDownEditDelegate;
        
        public _IvsFlexGridEvents_KeyUpEditEventHandler m_KeyUpEditDelegate;
        
        public _IvsFlexGridEvents_BeforePageBreakEventHandler m_BeforePageBreakDelegate;
        
        public _IvsFlexGridEvents_GetHeaderRowEventHandler m_GetHeaderRowDelegate;
        
        public _IvsFlexGridEvents_ErrorEventHandler m_ErrorDelegate;
        
        public _IvsFlexGridEvents_BeforeUserResizeEventHandler m_BeforeUserResizeDelegate;
        
        public _IvsFlexGridEvents_BeforeSortEventHandler m_BeforeSortDelegate;
        
        public _IvsFlexGridEvents_AfterSortEventHandler m_AfterSortDelegate;
        
        public _IvsFlexGridEvents_BeforeMoveColumnEventHandler m_BeforeMoveColumnDelegate;
        
        public _IvsFlexGridEvents_AfterMoveColumnEventHandler m_AfterMoveColumnDelegate;
        
        public _IvsFlexGridEvents_CellButtonClickEventHandler m_CellButtonClickDelegate;
        
        public _IvsFlexGridEvents_BeforeMouseDownEventHandler m_BeforeMouseDownDelegate;
        
        public _IvsFlexGridEvents_ChangeEditEventHandler m_ChangeEditDelegate;
        
        public _IvsFlexGridEvents_BeforeScrollTipEventHandler m_BeforeScrollTipDelegate;
        
        public _IvsFlexGridEvents_ClickEventHandler m_ClickDelegate;
        
        public _IvsFlexGridEvents_DblClickEventHandler m_DblClickDelegate;
        
        public _IvsFlexGridEvents_KeyDownEventHandler m_KeyDownDelegate;
        
        public _IvsFlexGridEvents_KeyPressEventHandler m_KeyPressDelegate;
        
        public _IvsFlexGridEvents_KeyUpEventHandler m_KeyUpDelegate;
        
        public _IvsFlexGridEvents_MouseDownEventHandler m_MouseDownDelegate;
        
        public _IvsFlexGridEvents_MouseMoveEventHandler m_MouseMoveDelegate;
        
        public _IvsFlexGridEvents_MouseUpEventHandler m_MouseUpDelegate;
        
        public _IvsFlexGridEvents_BeforeRowColChangeEventHandler m_BeforeRowColChangeDelegate;
        
        public _IvsFlexGridEvents_AfterRowColChangeEventHandler m_AfterRowColChangeDelegate;
        
        public _IvsFlexGridEvents_StartEditEventHandler m_StartEditDelegate;
        
        /// <summary>
        /// Set to zero by the constructor and never read or written by any method of this class.
        /// Because it is public, code elsewhere can store a value in it.
        /// </summary>
        public int m_dwCookie;
        
        /// <summary>
        /// With no handler assigned, the event is dropped. With a handler assigned, any exception
        /// the handler throws propagates out of this method to whoever raised the event, and later
        /// targets of a multicast delegate do not run.
        /// </summary>
        public void SelChange()
        {
            if ((this.m_SelChangeDelegate != null))
            {
                this.m_SelChangeDelegate();
                return;
            }
        }
        
        public void RowColChange()
        {
            if ((this.m_RowColChangeDelegate != null))
            {
                this.m_RowColChangeDelegate();
                return;
            }
        }
        
        public void EnterCell()
        {
            if ((this.m_EnterCellDelegate != null))
            {
                this.m_EnterCellDelegate();
                return;
            }
        }
        
        public void LeaveCell()
        {
            if ((this.m_LeaveCellDelegate != null))
            {
                this.m_LeaveCellDelegate();
                return;
            }
        }
        
        public void Scroll()
        {
            if ((this.m_ScrollDelegate != null))
            {
                this.m_ScrollDelegate();
                return;
            }
        }
        
        /// <summary>
        /// c is passed by reference, so the handler can change it. If c arrives as 0 and the
        /// handler sets it to -1, the caller reads -1 after the return. With no handler, c comes
        /// back exactly as it arrived.
        /// </summary>
        public void Compare(int a, int b, ref short c)
        {
            if ((this.m_CompareDelegate != null))
            {
                this.m_CompareDelegate(a, b, ref c);
                return;
            }
        }
        
        public void AfterUserResize(int a, int b)
        {
            if ((this.m_AfterUserResizeDelegate != null))
            {
                this.m_AfterUserResizeDelegate(a, b);
                return;
            }
        }
        
        /// <summary>
        /// Takes no arguments, like SelChange and the other parameterless methods, so it can only
        /// signal that the call happened.
        /// </summary>
        public void Collapsed()
        {
            if ((this.m_CollapsedDelegate != null))
            {
                this.m_CollapsedDelegate();
                return;
            }
        }
        
        public void AfterEdit(int a, int b)
        {
            if ((this.m_AfterEditDelegate != null))
            {
                this.m_AfterEditDelegate(a, b);
                return;
            }
        }
        
        /// <summary>
        /// The ref bool c is the only output. For example, if c arrives false and the handler sets
        /// it to true, the caller holds true afterward. With a multicast delegate, a later target
        /// can overwrite the value an earlier one wrote.
        /// </summary>
        public void BeforeEdit(int a, int b, ref bool c)
        {
            if ((this.m_BeforeEditDelegate != null))
            {
                this.m_BeforeEditDelegate(a, b, ref c);
                return;
            }
        }
        
        public void KeyPressEdit(int a, int b, ref short c)
        {
            if ((this.m_KeyPressEditDelegate != null))
            {
                this.m_KeyPressEditDelegate(a, b, ref c);
                return;
            }
        }
        
        public void ValidateEdit(int a, int b, ref bool c)
        {
            if ((this.m_ValidateEditDelegate != null))
            {
                this.m_ValidateEditDelegate(a, b, ref c);
                return;
            }
        }
        
        /// <summary>
        /// a is the only argument and is passed by ref, so a handler's write to it is the method's
        /// sole effect on the caller.
        /// </summary>
        public void BeforeDataRefresh(ref bool a)
        {
            if ((this.m_BeforeDataRefreshDelegate != null))
            {
                this.m_BeforeDataRefreshDelegate(ref a);
                return;
            }
        }
        
        public void AfterDataRefresh()
        {
            if ((this.m_AfterDataRefreshDelegate != null))
            {
                this.m_AfterDataRefreshDelegate();
                return;
            }
        }
        
        /// <summary>
        /// The seven int arguments are passed by value and only h by reference. A handler can
        /// change h for the caller, but changes it makes to a through g stay inside the handler.
        /// </summary>
        public void DrawCell(int a, int b, int c, int d, int e, int f, int g, ref bool h)
        {
            if ((this.m_DrawCellDelegate != null))
            {
                this.m_DrawCellDelegate(a, b, c, d, e, f, g, ref h);
                return;
            }
        }
        
        /// <summary>
        /// Both a, a vsDataObject reference, and the int b are passed by reference. The handler may
        /// therefore hand back a different object in a, not only alter the one it was given, and
        /// the caller sees the replacement.
        /// </summary>
        public void OLEStartDrag(ref global::VSFlex6DAO.vsDataObject a, ref int b)
        {
            if ((this.m_OLEStartDragDelegate != null))
            {
                this.m_OLEStartDragDelegate(ref a, ref b);
                return;
            }
        }
        
        /// <summary>
        /// Both arguments are ref, so the handler can return new values in a and in b during the
        /// same call.
        /// </summary>
        public void OLEGiveFeedback(ref int a, ref bool b)
        {
            if ((this.m_OLEGiveFeedbackDelegate != null))
            {
                this.m_OLEGiveFeedbackDelegate(ref a, ref b);
                return;
            }
        }
        
        public void OLESetData(ref global::VSFlex6DAO.vsDataObject a, ref short b)
        {
            if ((this.m_OLESetDataDelegate != null))
            {
                this.m_OLESetDataDelegate(ref a, ref b);
                return;
            }
        }
        
        /// <summary>
        /// The lone ref int a is passed through, so whatever the handler leaves in it is what the
        /// caller reads.
        /// </summary>
        public void OLECompleteDrag(ref int a)
        {
            if ((this.m_OLECompleteDragDelegate != null))
            {
                this.m_OLECompleteDragDelegate(ref a);
                return;
            }
        }
        
        /// <summary>
        /// Mixes value and ref parameters. The handler can write back a, b and g, while c, d, e and
        /// f are copies whose changes stay inside the handler.
        /// </summary>
        public void OLEDragOver(ref global::VSFlex6DAO.vsDataObject a, ref int b, short c, short d, float e, float f, ref short g)
        {
            if ((this.m_OLEDragOverDelegate != null))
            {
                this.m_OLEDragOverDelegate(ref a, ref b, c, d, e, f, ref g);
                return;
            }
        }
        
        /// <summary>
        /// Has the same shape as OLEDragOver without g, so only a and b come back to the caller.
        /// </summary>
        public void OLEDragDrop(ref global::VSFlex6DAO.vsDataObject a, ref int b, short c, short d, float e, float f)
        {
            if ((this.m_OLEDragDropDelegate != null))
            {
                this.m_OLEDragDropDelegate(ref a, ref b, c, d, e, f);
                return;
            }
        }
        
        /// <summary>
        /// c is ref and d is by value. A handler that sets c to 0 returns 0 to the caller, while
        /// writing to d has no effect outside the handler.
        /// </summary>
        public void KeyDownEdit(int a, int b, ref short c, short d)
        {
            if ((this.m_KeyDownEditDelegate != null))
            {
                this.m_KeyDownEditDelegate(a, b, ref c, d);
                return;
            }
        }
        
        /// <summary>
        /// Uses the same pattern as KeyDownEdit but its own delegate field, so hooking one of the
        /// two does not hook the other.
        /// </summary>
        public void KeyUpEdit(int a, int b, ref short c, short d)
        {
            if ((this.m_KeyUpEditDelegate != null))
            {
                this.m_KeyUpEditDelegate(a, b, ref c, d);
                return;
            }
        }
        
        public void BeforePageBreak(int a, ref bool b)
        {
            if ((this.m_BeforePageBreakDelegate != null))
            {
                this.m_BeforePageBreakDelegate(a, ref b);
                return;
            }
        }
        
        /// <summary>
        /// b comes back through the ref. If no handler is set, b returns unchanged, so the caller
        /// gets back the value it passed in.
        /// </summary>
        public void GetHeaderRow(int a, ref int b)
        {
            if ((this.m_GetHeaderRowDelegate != null))
            {
                this.m_GetHeaderRowDelegate(a, ref b);
                return;
            }
        }
        
        /// <summary>
        /// a comes in by value and b by ref, so the handler can answer only through b.
        /// </summary>
        public void Error(int a, ref bool b)
        {
            if ((this.m_ErrorDelegate != null))
            {
                this.m_ErrorDelegate(a, ref b);
                return;
            }
        }
        
        public void BeforeUserResize(int a, int b, ref bool c)
        {
            if ((this.m_BeforeUserResizeDelegate != null))
            {
                this.m_BeforeUserResizeDelegate(a, b, ref c);
                return;
            }
        }
        
        /// <summary>
        /// BeforeSort and AfterSort share a signature, an int plus a ref short. Each uses its own
        /// delegate field, so assigning one does not make the other fire.
        /// </summary>
        public void BeforeSort(int a, ref short b)
        {
            if ((this.m_BeforeSortDelegate != null))
            {
                this.m_BeforeSortDelegate(a, ref b);
                return;
            }
        }
        
        public void AfterSort(int a, ref short b)
        {
            if ((this.m_AfterSortDelegate != null))
            {
                this.m_AfterSortDelegate(a, ref b);
                return;
            }
        }
        
        /// <summary>
        /// BeforeMoveColumn and AfterMoveColumn both pass b by ref, so a handler on either can
        /// change b for its caller.
        /// </summary>
        public void BeforeMoveColumn(int a, ref int b)
        {
            if ((this.m_BeforeMoveColumnDelegate != null))
            {
                this.m_BeforeMoveColumnDelegate(a, ref b);
                return;
            }
        }
        
        public void AfterMoveColumn(int a, ref int b)
        {
            if ((this.m_AfterMoveColumnDelegate != null))
            {
                this.m_AfterMoveColumnDelegate(a, ref b);
                return;
            }
        }
        
        public void CellButtonClick(int a, int b)
        {
            if ((this.m_CellButtonClickDelegate != null))
            {
                this.m_CellButtonClickDelegate(a, b);
                return;
            }
        }
        
        /// <summary>
        /// The two shorts and two floats are copies, and only e travels back to the caller.
        /// </summary>
        public void BeforeMouseDown(short a, short b, float c, float d, ref bool e)
        {
            if ((this.m_BeforeMouseDownDelegate != null))
            {
                this.m_BeforeMouseDownDelegate(a, b, c, d, ref e);
                return;
            }
        }
        
        public void ChangeEdit()
        {
            if ((this.m_ChangeEditDelegate != null))
            {
                this.m_ChangeEditDelegate();
                return;
            }
        }
        
        /// <summary>
        /// a is passed by value, so this method has no way to hand data back to its caller.
        /// </summary>
        public void BeforeScrollTip(int a)
        {
            if ((this.m_BeforeScrollTipDelegate != null))
            {
                this.m_BeforeScrollTipDelegate(a);
                return;
            }
        }
        
        public void Click()
        {
            if ((this.m_ClickDelegate != null))
            {
                this.m_ClickDelegate();
                return;
            }
        }
        
        public void DblClick()
        {
            if ((this.m_DblClickDelegate != null))
            {
                this.m_DblClickDelegate();
                return;
            }
        }
        
        /// <summary>
        /// Unlike KeyDownEdit, this method has no leading int arguments. a is ref and b is by
        /// value.
        /// </summary>
        public void KeyDown(ref short a, short b)
        {
            if ((this.m_KeyDownDelegate != null))
            {
                this.m_KeyDownDelegate(ref a, b);
                return;
            }
        }
        
        /// <summary>
        /// If a arrives as some key value and the handler overwrites it, the caller sees the new
        /// value. With no handler, a is returned untouched.
        /// </summary>
        public void KeyPress(ref short a)
        {
            if ((this.m_KeyPressDelegate != null))
            {
                this.m_KeyPressDelegate(ref a);
                return;
            }
        }
        
        public void KeyUp(ref short a, short b)
        {
            if ((this.m_KeyUpDelegate != null))
            {
                this.m_KeyUpDelegate(ref a, b);
                return;
            }
        }
        
        /// <summary>
        /// Has no ref parameters, so a handler cannot pass anything back. The same holds for
        /// MouseMove and MouseUp below.
        /// </summary>
        public void MouseDown(short a, short b, float c, float d)
        {
            if ((this.m_MouseDownDelegate != null))
            {
                this.m_MouseDownDelegate(a, b, c, d);
                return;
            }
        }
        
        public void MouseMove(short a, short b, float c, float d)
        {
            if ((this.m_MouseMoveDelegate != null))
            {
                this.m_MouseMoveDelegate(a, b, c, d);
                return;
            }
        }
        
        public void MouseUp(short a, short b, float c, float d)
        {
            if ((this.m_MouseUpDelegate != null))
            {
                this.m_MouseUpDelegate(a, b, c, d);
                return;
            }
        }
        
        /// <summary>
        /// Takes four ints by value and e by ref. AfterRowColChange below takes the same four ints
        /// but has no ref parameter, so nothing flows back from it.
        /// </summary>
        public void BeforeRowColChange(int a, int b, int c, int d, ref bool e)
        {
            if ((this.m_BeforeRowColChangeDelegate != null))
            {
                this.m_BeforeRowColChangeDelegate(a, b, c, d, ref e);
                return;
            }
        }
        
        public void AfterRowColChange(int a, int b, int c, int d)
        {
            if ((this.m_AfterRowColChangeDelegate != null))
            {
                this.m_AfterRowColChangeDelegate(a, b, c, d);
                return;
            }
        }
        
        /// <summary>
        /// Like BeforeEdit, the handler can only answer through the ref bool c. The two methods use
        /// separate delegate fields.
        /// </summary>
        public void StartEdit(int a, int b, ref bool c)
        {
            if ((this.m_StartEditDelegate != null))
            {
                this.m_StartEditDelegate(a, b, ref c);
                return;
            }
        }
        
        /// <summary>
        /// Writes null to each delegate field and zero to m_dwCookie, which are also the values the
        /// runtime gives these fields by default. A new sink therefore drops every event until some
        /// delegate is assigned.
        /// </summary>
        internal _IvsFlexGridEvents_SinkHelper()
        {
            this.m_dwCookie = 0;
            this.m_SelChangeDelegate = null;
            this.m_RowColChangeDelegate = null;
            this.m_EnterCellDelegate = null;
            this.m_LeaveCellDelegate = null;
            this.m_ScrollDelegate = null;
            this.m_CompareDelegate = null;
            this.m_AfterUserResizeDelegate = null;
            this.m_CollapsedDelegate = null;
            this.m_AfterEditDelegate = null;
            this.m_BeforeEditDelegate = null;
            this.m_KeyPressEditDelegate = null;
            this.m_ValidateEditDelegate = null;
            this.m_BeforeDataRefreshDelegate = null;
            this.m_AfterDataRefreshDelegate = null;
            this.m_DrawCellDelegate = null;
            this.m_OLEStartDragDelegate = null;
            this.m_OLEGiveFeedbackDelegate = null;
            this.m_OLESetDataDelegate = null;
            this.m_OLECompleteDragDelegate = null;
            this.m_OLEDragOverDelegate = null;
            this.m_OLEDragDropDelegate = null;
            this.m_KeyDownEditDelegate = null;
            this.m_KeyUpEditDelegate = null;
            this.m_BeforePageBreakDelegate = null;
            this.m_GetHeaderRowDelegate = null;
            this.m_ErrorDelegate = null;
            this.m_BeforeUserResizeDelegate = null;
            this.m_BeforeSortDelegate = null;
            this.m_AfterSortDelegate = null;
            this.m_BeforeMoveColumnDelegate = null;
            this.m_AfterMoveColumnDelegate = null;
            this.m_CellButtonClickDelegate = null;
            this.m_BeforeMouseDownDelegate = null;
            this.m_ChangeEditDelegate = null;
            this.m_BeforeScrollTipDelegate = null;
            this.m_ClickDelegate = null;
            this.m_DblClickDelegate = null;
            this.m_KeyDownDelegate = null;
            this.m_KeyPressDelegate = null;
            this.m_KeyUpDelegate = null;
            this.m_MouseDownDelegate = null;
            this.m_MouseMoveDelegate = null;
            this.m_MouseUpDelegate = null;
            this.m_BeforeRowColChangeDelegate = null;
            this.m_AfterRowColChangeDelegate = null;
            this.m_StartEditDelegate = null;
        }
    }
}
