/*
 * Declares the interop types for the grid control, its string helper and a data object. Each
 * interface marked with CoClass is tied to a class that can be created, so the interface itself
 * can be used with new. vsFlexGrid joins the grid's method interface with its event interface, so
 * one reference gives both calls and events.
 */
namespace VSFlex6DAO
{
    using System.Runtime.InteropServices;

    [ComImport, Guid("C5DE3F83-3376-11D2-BAA4-04F205C10000"), CoClass(typeof(vsFlexGridClass))]
    public interface vsFlexGrid : IvsFlexGrid, _IvsFlexGridEvents_Event
    {
    }

    [ComImport, Guid("C5DE3F85-3376-11D2-BAA4-04F205C10000"), CoClass(typeof(vsFlexStringClass))]
    public interface vsFlexString : IvsFlexString
    {
    }

    /// <summary>
    /// As an IDispatch interface, each call goes through Invoke by DispId rather than by slot
    /// order, so these DispIds must match the server's even though they skip 2 and 3.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch)]
    public interface IvsDataObject
    {
        [DispId(1)]
        void Clear();
        [DispId(4)]
        bool get_GetFormat(short Format);
        [DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_Files(short Index);
        [DispId(6)]
        void SetData([MarshalAs(UnmanagedType.Struct)] object Value, [Optional, MarshalAs(UnmanagedType.Struct)] object Format);
    }

    [CoClass(typeof(vsDataObjectClass))]
    public interface vsDataObject : IvsDataObject
    {
    }

    public enum AlignmentSettings
    {
    }

    public enum CollapsedSettings
    {
    }

    public enum ArchiveSettings
    {
    }

    public enum ArchiveInfoSettings
    {
    }

    public enum DataTypeSettings
    {
    }

    public enum CellPropertySettings
    {
    }
}
