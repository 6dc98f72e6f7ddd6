/*
 * Tests the provider that turns .NET event handlers into COM connection-point sinks. A fake
 * control serves as both the container and its only connection point. The first test shows that
 * each handler gets its own sink with its own cookie, that calls and ref results pass through, and
 * that removing a handler unadvises only its sink. The second test shows that unknown handlers are
 * ignored, that the last removal lets the point go, and that Dispose can run twice.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices.ComTypes;
using VSFlex6DAO;
using Xunit;

public class EventProviderTests
{
    /// <summary>Plays the grid control: one connection point, which calls every sink advised on it.</summary>
    private sealed class Control : IConnectionPointContainer, IConnectionPoint
    {
        /// <summary>
        /// Sorted by cookie, so Keys come out ascending and can be compared with arrays such as {1,
        /// 2}.
        /// </summary>
        public readonly SortedDictionary<int, _IvsFlexGridEvents> Sinks = new SortedDictionary<int, _IvsFlexGridEvents>();
        public readonly List<Guid> PointsFound = new List<Guid>();
        /// <summary>
        /// Pre-incremented in Advise, so cookies start at 1 and are never 0.
        /// </summary>
        private int lastCookie;

        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP)
        {
            PointsFound.Add(riid);
            ppCP = this;
        }

        public void Advise(object pUnkSink, out int pdwCookie)
        {
            pdwCookie = ++lastCookie;
            Sinks.Add(pdwCookie, (_IvsFlexGridEvents)pUnkSink);
        }

        public void Unadvise(int dwCookie)
        {
            // Remove returns false for an unknown or already removed cookie. That makes any double
            // unadvise, such as one from a second Dispose, fail the test.
            Assert.True(Sinks.Remove(dwCookie), "unadvised a cookie that was not advised");
        }

        public void Raise(Action<_IvsFlexGridEvents> call)
        {
            // Sinks are copied to a list first, so a handler that adds or removes handlers during
            // the call cannot change the dictionary while it is being enumerated.
            foreach (_IvsFlexGridEvents sink in Sinks.Values.ToList()) call(sink);
        }

        /// <summary>
        /// The provider is not expected to call these, so any call throws and fails the test.
        /// </summary>
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) => throw new NotSupportedException();
        public void GetConnectionInterface(out Guid pIID) => throw new NotSupportedException();
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) => throw new NotSupportedException();
        public void EnumConnections(out IEnumConnections ppEnum) => throw new NotSupportedException();
    }

    [Fact]
    public void HandlersGetSinksOfTheirOwnThatBringTheControlsCallsToThem()
    {
        Control control = new Control();
        _IvsFlexGridEvents_Event grid = new _IvsFlexGridEvents_EventProvider(control);
        int editedRow = 0, editedCol = 0, clicks = 0;
        _IvsFlexGridEvents_BeforeEditEventHandler beforeEdit = (int row, int col, ref bool cancel) =>
        {
            editedRow = row;
            editedCol = col;
            cancel = true;
        };

        grid.BeforeEdit += beforeEdit;
        Assert.Equal(new[] { typeof(_IvsFlexGridEvents).GUID }, control.PointsFound);
        Assert.Equal(new[] { 1 }, control.Sinks.Keys);
        bool cancelled = false;
        // cancelled starts false. Finding it true afterwards proves the handler's write to the ref
        // parameter came back through the sink.
        control.Raise(sink => sink.BeforeEdit(3, 4, ref cancelled));
        Assert.Equal((3, 4, true), (editedRow, editedCol, cancelled));

        grid.Click += () => clicks++;
        // A handler for a different event gets a second sink with cookie 2, not a share of sink 1.
        Assert.Equal(new[] { 1, 2 }, control.Sinks.Keys);
        grid.BeforeEdit -= beforeEdit;
        Assert.Equal(new[] { 2 }, control.Sinks.Keys);
        control.Raise(sink => sink.Click());
        Assert.Equal(1, clicks);
    }

    [Fact]
    public void RemovingTheLastHandlerOrDisposingLetsThePointGo()
    {
        Control control = new Control();
        _IvsFlexGridEvents_EventProvider provider = new _IvsFlexGridEvents_EventProvider(control);
        _IvsFlexGridEvents_Event grid = provider;
        _IvsFlexGridEvents_ScrollEventHandler scroll = () => { };

        // Removing a handler before any was added must neither throw nor unadvise.
        grid.Scroll -= scroll;
        grid.Scroll += scroll;
        // A new lambda is a different delegate, so nothing matches and the sink stays.
        grid.Scroll -= () => { };
        Assert.Single(control.Sinks);
        grid.Scroll -= scroll;
        Assert.Empty(control.Sinks);

        grid.Scroll += scroll;
        grid.SelChange += () => { };
        Assert.Equal(2, control.PointsFound.Count);
        provider.Dispose();
        Assert.Empty(control.Sinks);
        // A second Dispose must neither throw nor call Unadvise again.
        provider.Dispose();
    }
}
