/*
 * Turns the grid control's COM events into ordinary .NET events. When code attaches a handler on a
 * COM object of the control, the ComEventInterface attribute routes the call to
 * _IvsFlexGridEvents_EventProvider. On first use the provider finds the control's connection point
 * for _IvsFlexGridEvents, then advises one sink per handler and keeps the sink together with its
 * cookie. Detaching searches the sinks for an equal delegate, and Dispose unadvises whatever is
 * left. The connection point and the sink list are shared state, and every change to them happens
 * under one lock on the provider.
 */
namespace VSFlex6DAO
{
    using System;
    using System.Collections.Generic;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// The control's _IvsFlexGridEvents as .NET events. On a COM object of the control the
    /// runtime hands each handler to _IvsFlexGridEvents_EventProvider.
    /// </summary>
    [ComEventInterface(typeof(_IvsFlexGridEvents), typeof(_IvsFlexGridEvents_EventProvider))]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    [ComVisible(false)]
    public interface _IvsFlexGridEvents_Event
    {
        /// <summary>
        /// Each event carries the name of a method of _IvsFlexGridEvents and uses the delegate
        /// named after it. In the provider, its accessors write and read the sink field with that
        /// same name.
        /// </summary>
        event _IvsFlexGridEvents_SelChangeEventHandler SelChange;
        event _IvsFlexGridEvents_RowColChangeEventHandler RowColChange;
        event _IvsFlexGridEvents_EnterCellEventHandler EnterCell;
        event _IvsFlexGridEvents_LeaveCellEventHandler LeaveCell;
        event _IvsFlexGridEvents_ScrollEventHandler Scroll;
        event _IvsFlexGridEvents_CompareEventHandler Compare;
        event _IvsFlexGridEvents_AfterUserResizeEventHandler AfterUserResize;
        event _IvsFlexGridEvents_CollapsedEventHandler Collapsed;
        event _IvsFlexGridEvents_AfterEditEventHandler AfterEdit;
        event _IvsFlexGridEvents_BeforeEditEventHandler BeforeEdit;
        event _IvsFlexGridEvents_KeyPressEditEventHandler KeyPressEdit;
        event _IvsFlexGridEvents_ValidateEditEventHandler ValidateEdit;
        event _IvsFlexGridEvents_BeforeDataRefreshEventHandler BeforeDataRefresh;
        event _IvsFlexGridEvents_AfterDataRefreshEventHandler AfterDataRefresh;
        event _IvsFlexGridEvents_DrawCellEventHandler DrawCell;
        event _IvsFlexGridEvents_OLEStartDragEventHandler OLEStartDrag;
        event _IvsFlexGridEvents_OLEGiveFeedbackEventHandler OLEGiveFeedback;
        event _IvsFlexGridEvents_OLESetDataEventHandler OLESetData;
        event _IvsFlexGridEvents_OLECompleteDragEventHandler OLECompleteDrag;
        event _IvsFlexGridEvents_OLEDragOverEventHandler OLEDragOver;
        event _IvsFlexGridEvents_OLEDragDropEventHandler OLEDragDrop;
        event _IvsFlexGridEvents_KeyDownEditEventHandler KeyDownEdit;
        event _IvsFlexGridEvents_KeyUpEditEventHandler KeyUpEdit;
        event _IvsFlexGridEvents_BeforePageBreakEventHandler BeforePageBreak;
        event _IvsFlexGridEvents_GetHeaderRowEventHandler GetHeaderRow;
        event _IvsFlexGridEvents_ErrorEventHandler Error;
        event _IvsFlexGridEvents_BeforeUserResizeEventHandler BeforeUserResize;
        event _IvsFlexGridEvents_BeforeSortEventHandler BeforeSort;
        event _IvsFlexGridEvents_AfterSortEventHandler AfterSort;
        event _IvsFlexGridEvents_BeforeMoveColumnEventHandler BeforeMoveColumn;
        event _IvsFlexGridEvents_AfterMoveColumnEventHandler AfterMoveColumn;
        event _IvsFlexGridEvents_CellButtonClickEventHandler CellButtonClick;
        event _IvsFlexGridEvents_BeforeMouseDownEventHandler BeforeMouseDown;
        event _IvsFlexGridEvents_ChangeEditEventHandler ChangeEdit;
        event _IvsFlexGridEvents_BeforeScrollTipEventHandler BeforeScrollTip;
        event _IvsFlexGridEvents_ClickEventHandler Click;
        event _IvsFlexGridEvents_DblClickEventHandler DblClick;
        event _IvsFlexGridEvents_KeyDownEventHandler KeyDown;
        event _IvsFlexGridEvents_KeyPressEventHandler KeyPress;
        event _IvsFlexGridEvents_KeyUpEventHandler KeyUp;
        event _IvsFlexGridEvents_MouseDownEventHandler MouseDown;
        event _IvsFlexGridEvents_MouseMoveEventHandler MouseMove;
        event _IvsFlexGridEvents_MouseUpEventHandler MouseUp;
        event _IvsFlexGridEvents_BeforeRowColChangeEventHandler BeforeRowColChange;
        event _IvsFlexGridEvents_AfterRowColChangeEventHandler AfterRowColChange;
        event _IvsFlexGridEvents_StartEditEventHandler StartEdit;
    }

    /// <summary>
    /// Connects handlers to the control's _IvsFlexGridEvents connection point: each handler added
    /// gets a sink of its own, advised on that point; removing the handler unadvises its sink,
    /// and with no sink left the point is let go.
    /// </summary>
    internal sealed class _IvsFlexGridEvents_EventProvider : _IvsFlexGridEvents_Event, IDisposable
    {
        /// <summary>
        /// Kept for the provider's lifetime; the connection point is looked up from it again
        /// whenever the provider restarts from no sinks.
        /// </summary>
        private readonly IConnectionPointContainer m_ConnectionPointContainer;
        /// <summary>
        /// Null before the first add and again after LetGo. Dispose tests this field to learn
        /// whether any sinks are advised.
        /// </summary>
        private IConnectionPoint m_ConnectionPoint;
        /// <summary>
        /// Every advised sink in the order added. The list is created right after the connection
        /// point is found, and set to null with it in LetGo.
        /// </summary>
        private List<_IvsFlexGridEvents_SinkHelper> m_aEventSinkHelpers;

        /// <summary>
        /// For a COM object, the cast queries for IConnectionPointContainer, so an object without
        /// it fails here with InvalidCastException rather than at the first add.
        /// </summary>
        public _IvsFlexGridEvents_EventProvider(object pointContainer)
        {
            m_ConnectionPointContainer = (IConnectionPointContainer)pointContainer;
        }

        /// <summary>
        /// setHandler stores the caller's delegate in one field of the new sink; each event
        /// accessor below passes a lambda naming its own field.
        /// </summary>
        private void Advise(Action<_IvsFlexGridEvents_SinkHelper> setHandler)
        {
            lock (this)
            {
                // This runs on the first add, or the first add after the last remove or Dispose.
                // The connection point is looked up by the GUID of _IvsFlexGridEvents, and a fresh
                // list is started.
                if (m_ConnectionPoint == null)
                {
                    Guid events = typeof(_IvsFlexGridEvents).GUID;
                    m_ConnectionPointContainer.FindConnectionPoint(ref events, out m_ConnectionPoint);
                    m_aEventSinkHelpers = new List<_IvsFlexGridEvents_SinkHelper>();
                }
                // A new sink is made for every add, even of a delegate already added. Adding the
                // same handler twice therefore advises two sinks, and the handler runs once for
                // each of them.
                _IvsFlexGridEvents_SinkHelper sink = new _IvsFlexGridEvents_SinkHelper();
                // The cookie from Advise is stored on the sink; it is the only key Unadvise
                // accepts later. If Advise throws, the sink is never added to the list, so the
                // list holds only sinks the connection point accepted.
                m_ConnectionPoint.Advise(sink, out sink.m_dwCookie);
                setHandler(sink);
                m_aEventSinkHelpers.Add(sink);
            }
        }

        /// <summary>
        /// handlerOf picks out, from each sink, the field that the matching add accessor filled, so
        /// the search runs over the field for one event only.
        /// </summary>
        private void Unadvise(Delegate handler, Func<_IvsFlexGridEvents_SinkHelper, Delegate> handlerOf)
        {
            lock (this)
            {
                // A null list means nothing has been added since construction, the last LetGo or
                // Dispose, so the remove is ignored.
                if (m_aEventSinkHelpers == null) return;
                // Delegate equality compares target, method and invocation list, so a new delegate
                // made from the same method and object still matches. Find returns the first match
                // only, so a handler added twice needs two removes.
                _IvsFlexGridEvents_SinkHelper sink = m_aEventSinkHelpers.Find(s => handlerOf(s) == handler);
                // Removing a handler that was never added, or was already removed, is ignored
                // rather than reported.
                if (sink == null) return;
                m_aEventSinkHelpers.Remove(sink);
                m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                // When the last sink goes, the connection point is released; the next add repeats
                // the lookup through FindConnectionPoint.
                if (m_aEventSinkHelpers.Count == 0) LetGo();
            }
        }

        /// <summary>
        /// Called only while the lock is held, from Unadvise and Dispose. ReleaseComObject runs
        /// only when the point is a runtime-wrapped COM object, and nulling both fields returns the
        /// provider to its state before the first add.
        /// </summary>
        private void LetGo()
        {
            if (Marshal.IsComObject(m_ConnectionPoint)) Marshal.ReleaseComObject(m_ConnectionPoint);
            m_ConnectionPoint = null;
            m_aEventSinkHelpers = null;
        }

        /// <summary>
        /// Takes the same lock as Advise and Unadvise. When no point is held it returns at once, so
        /// a second call does nothing, and a handler added afterwards starts over with a fresh
        /// lookup.
        /// </summary>
        public void Dispose()
        {
            lock (this)
            {
                if (m_ConnectionPoint == null) return;
                // Sinks are unadvised here without being removed one at a time; LetGo drops the
                // whole list afterwards.
                foreach (_IvsFlexGridEvents_SinkHelper sink in m_aEventSinkHelpers)
                    m_ConnectionPoint.Unadvise(sink.m_dwCookie);
                LetGo();
            }
        }

        /// <summary>
        /// Every event below follows this pattern. add advises a new sink holding the handler in
        /// its own field, and remove searches that field across the list to unadvise the matching
        /// sink.
        /// </summary>
        public event _IvsFlexGridEvents_SelChangeEventHandler SelChange
        {
            add { Advise(sink => sink.m_SelChangeDelegate = value); }
            remove { Unadvise(value, sink => sink.m_SelChangeDelegate); }
        }

        public event _IvsFlexGridEvents_RowColChangeEventHandler RowColChange
        {
            add { Advise(sink => sink.m_RowColChangeDelegate = value); }
            remove { Unadvise(value, sink => sink.m_RowColChangeDelegate); }
        }

        public event _IvsFlexGridEvents_EnterCellEventHandler EnterCell
        {
            add { Advise(sink => sink.m_EnterCellDelegate = value); }
            remove { Unadvise(value, sink => sink.m_EnterCellDelegate); }
        }

        public event _IvsFlexGridEvents_LeaveCellEventHandler LeaveCell
        {
            add { Advise(sink => sink.m_LeaveCellDelegate = value); }
            remove { Unadvise(value, sink => sink.m_LeaveCellDelegate); }
        }

        public event _IvsFlexGridEvents_ScrollEventHandler Scroll
        {
            add { Advise(sink => sink.m_ScrollDelegate = value); }
            remove { Unadvise(value, sink => sink.m_ScrollDelegate); }
        }

        /// <summary>
        /// The control calls the advised sink, not the provider. The provider's only job for
        /// Compare, as for the rest, is to create, advise and unadvise that sink.
        /// </summary>
        public event _IvsFlexGridEvents_CompareEventHandler Compare
        {
            add { Advise(sink => sink.m_CompareDelegate = value); }
            remove { Unadvise(value, sink => sink.m_CompareDelegate); }
        }

        public event _IvsFlexGridEvents_AfterUserResizeEventHandler AfterUserResize
        {
            add { Advise(sink => sink.m_AfterUserResizeDelegate = value); }
            remove { Unadvise(value, sink => sink.m_AfterUserResizeDelegate); }
        }

        public event _IvsFlexGridEvents_CollapsedEventHandler Collapsed
        {
            add { Advise(sink => sink.m_CollapsedDelegate = value); }
            remove { Unadvise(value, sink => sink.m_CollapsedDelegate); }
        }

        public event _IvsFlexGridEvents_AfterEditEventHandler AfterEdit
        {
            add { Advise(sink => sink.m_AfterEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_AfterEditDelegate); }
        }

        /// <summary>
        /// Two BeforeEdit handlers become two advised sinks, each called separately through the
        /// connection point, not one multicast delegate on a single sink.
        /// </summary>
        public event _IvsFlexGridEvents_BeforeEditEventHandler BeforeEdit
        {
            add { Advise(sink => sink.m_BeforeEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeEditDelegate); }
        }

        public event _IvsFlexGridEvents_KeyPressEditEventHandler KeyPressEdit
        {
            add { Advise(sink => sink.m_KeyPressEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_KeyPressEditDelegate); }
        }

        public event _IvsFlexGridEvents_ValidateEditEventHandler ValidateEdit
        {
            add { Advise(sink => sink.m_ValidateEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_ValidateEditDelegate); }
        }

        public event _IvsFlexGridEvents_BeforeDataRefreshEventHandler BeforeDataRefresh
        {
            add { Advise(sink => sink.m_BeforeDataRefreshDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeDataRefreshDelegate); }
        }

        public event _IvsFlexGridEvents_AfterDataRefreshEventHandler AfterDataRefresh
        {
            add { Advise(sink => sink.m_AfterDataRefreshDelegate = value); }
            remove { Unadvise(value, sink => sink.m_AfterDataRefreshDelegate); }
        }

        public event _IvsFlexGridEvents_DrawCellEventHandler DrawCell
        {
            add { Advise(sink => sink.m_DrawCellDelegate = value); }
            remove { Unadvise(value, sink => sink.m_DrawCellDelegate); }
        }

        /// <summary>
        /// Handlers of different events all go into the same list and share one connection point.
        /// Removing the last handler of one event keeps the point while handlers of any other event
        /// remain.
        /// </summary>
        public event _IvsFlexGridEvents_OLEStartDragEventHandler OLEStartDrag
        {
            add { Advise(sink => sink.m_OLEStartDragDelegate = value); }
            remove { Unadvise(value, sink => sink.m_OLEStartDragDelegate); }
        }

        public event _IvsFlexGridEvents_OLEGiveFeedbackEventHandler OLEGiveFeedback
        {
            add { Advise(sink => sink.m_OLEGiveFeedbackDelegate = value); }
            remove { Unadvise(value, sink => sink.m_OLEGiveFeedbackDelegate); }
        }

        public event _IvsFlexGridEvents_OLESetDataEventHandler OLESetData
        {
            add { Advise(sink => sink.m_OLESetDataDelegate = value); }
            remove { Unadvise(value, sink => sink.m_OLESetDataDelegate); }
        }

        public event _IvsFlexGridEvents_OLECompleteDragEventHandler OLECompleteDrag
        {
            add { Advise(sink => sink.m_OLECompleteDragDelegate = value); }
            remove { Unadvise(value, sink => sink.m_OLECompleteDragDelegate); }
        }

        public event _IvsFlexGridEvents_OLEDragOverEventHandler OLEDragOver
        {
            add { Advise(sink => sink.m_OLEDragOverDelegate = value); }
            remove { Unadvise(value, sink => sink.m_OLEDragOverDelegate); }
        }

        public event _IvsFlexGridEvents_OLEDragDropEventHandler OLEDragDrop
        {
            add { Advise(sink => sink.m_OLEDragDropDelegate = value); }
            remove { Unadvise(value, sink => sink.m_OLEDragDropDelegate); }
        }

        public event _IvsFlexGridEvents_KeyDownEditEventHandler KeyDownEdit
        {
            add { Advise(sink => sink.m_KeyDownEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_KeyDownEditDelegate); }
        }

        public event _IvsFlexGridEvents_KeyUpEditEventHandler KeyUpEdit
        {
            add { Advise(sink => sink.m_KeyUpEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_KeyUpEditDelegate); }
        }

        public event _IvsFlexGridEvents_BeforePageBreakEventHandler BeforePageBreak
        {
            add { Advise(sink => sink.m_BeforePageBreakDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforePageBreakDelegate); }
        }

        public event _IvsFlexGridEvents_GetHeaderRowEventHandler GetHeaderRow
        {
            add { Advise(sink => sink.m_GetHeaderRowDelegate = value); }
            remove { Unadvise(value, sink => sink.m_GetHeaderRowDelegate); }
        }

        /// <summary>
        /// Removing an Error handler searches only the Error field, so the same method attached to
        /// another event stays attached.
        /// </summary>
        public event _IvsFlexGridEvents_ErrorEventHandler Error
        {
            add { Advise(sink => sink.m_ErrorDelegate = value); }
            remove { Unadvise(value, sink => sink.m_ErrorDelegate); }
        }

        public event _IvsFlexGridEvents_BeforeUserResizeEventHandler BeforeUserResize
        {
            add { Advise(sink => sink.m_BeforeUserResizeDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeUserResizeDelegate); }
        }

        public event _IvsFlexGridEvents_BeforeSortEventHandler BeforeSort
        {
            add { Advise(sink => sink.m_BeforeSortDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeSortDelegate); }
        }

        public event _IvsFlexGridEvents_AfterSortEventHandler AfterSort
        {
            add { Advise(sink => sink.m_AfterSortDelegate = value); }
            remove { Unadvise(value, sink => sink.m_AfterSortDelegate); }
        }

        public event _IvsFlexGridEvents_BeforeMoveColumnEventHandler BeforeMoveColumn
        {
            add { Advise(sink => sink.m_BeforeMoveColumnDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeMoveColumnDelegate); }
        }

        public event _IvsFlexGridEvents_AfterMoveColumnEventHandler AfterMoveColumn
        {
            add { Advise(sink => sink.m_AfterMoveColumnDelegate = value); }
            remove { Unadvise(value, sink => sink.m_AfterMoveColumnDelegate); }
        }

        public event _IvsFlexGridEvents_CellButtonClickEventHandler CellButtonClick
        {
            add { Advise(sink => sink.m_CellButtonClickDelegate = value); }
            remove { Unadvise(value, sink => sink.m_CellButtonClickDelegate); }
        }

        public event _IvsFlexGridEvents_BeforeMouseDownEventHandler BeforeMouseDown
        {
            add { Advise(sink => sink.m_BeforeMouseDownDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeMouseDownDelegate); }
        }

        public event _IvsFlexGridEvents_ChangeEditEventHandler ChangeEdit
        {
            add { Advise(sink => sink.m_ChangeEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_ChangeEditDelegate); }
        }

        public event _IvsFlexGridEvents_BeforeScrollTipEventHandler BeforeScrollTip
        {
            add { Advise(sink => sink.m_BeforeScrollTipDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeScrollTipDelegate); }
        }

        public event _IvsFlexGridEvents_ClickEventHandler Click
        {
            add { Advise(sink => sink.m_ClickDelegate = value); }
            remove { Unadvise(value, sink => sink.m_ClickDelegate); }
        }

        public event _IvsFlexGridEvents_DblClickEventHandler DblClick
        {
            add { Advise(sink => sink.m_DblClickDelegate = value); }
            remove { Unadvise(value, sink => sink.m_DblClickDelegate); }
        }

        public event _IvsFlexGridEvents_KeyDownEventHandler KeyDown
        {
            add { Advise(sink => sink.m_KeyDownDelegate = value); }
            remove { Unadvise(value, sink => sink.m_KeyDownDelegate); }
        }

        public event _IvsFlexGridEvents_KeyPressEventHandler KeyPress
        {
            add { Advise(sink => sink.m_KeyPressDelegate = value); }
            remove { Unadvise(value, sink => sink.m_KeyPressDelegate); }
        }

        public event _IvsFlexGridEvents_KeyUpEventHandler KeyUp
        {
            add { Advise(sink => sink.m_KeyUpDelegate = value); }
            remove { Unadvise(value, sink => sink.m_KeyUpDelegate); }
        }

        public event _IvsFlexGridEvents_MouseDownEventHandler MouseDown
        {
            add { Advise(sink => sink.m_MouseDownDelegate = value); }
            remove { Unadvise(value, sink => sink.m_MouseDownDelegate); }
        }

        public event _IvsFlexGridEvents_MouseMoveEventHandler MouseMove
        {
            add { Advise(sink => sink.m_MouseMoveDelegate = value); }
            remove { Unadvise(value, sink => sink.m_MouseMoveDelegate); }
        }

        public event _IvsFlexGridEvents_MouseUpEventHandler MouseUp
        {
            add { Advise(sink => sink.m_MouseUpDelegate = value); }
            remove { Unadvise(value, sink => sink.m_MouseUpDelegate); }
        }

        public event _IvsFlexGridEvents_BeforeRowColChangeEventHandler BeforeRowColChange
        {
            add { Advise(sink => sink.m_BeforeRowColChangeDelegate = value); }
            remove { Unadvise(value, sink => sink.m_BeforeRowColChangeDelegate); }
        }

        public event _IvsFlexGridEvents_AfterRowColChangeEventHandler AfterRowColChange
        {
            add { Advise(sink => sink.m_AfterRowColChangeDelegate = value); }
            remove { Unadvise(value, sink => sink.m_AfterRowColChangeDelegate); }
        }

        /// <summary>
        /// As with every accessor here, add and remove run under the provider lock, so the list and
        /// the connection point change one call at a time, even when handlers are attached and
        /// detached from different threads.
        /// </summary>
        public event _IvsFlexGridEvents_StartEditEventHandler StartEdit
        {
            add { Advise(sink => sink.m_StartEditDelegate = value); }
            remove { Unadvise(value, sink => sink.m_StartEditDelegate); }
        }
    }
}
