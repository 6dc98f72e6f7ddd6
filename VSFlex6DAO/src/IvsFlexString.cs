/*
 * Declares a second dual COM interface of the control. Its indexed properties MatchLength,
 * MatchString, TagStart, TagLength and TagString each take an optional VARIANT index. InternalCall
 * and SpecialName mark the members as runtime-bound property accessors, so each call is forwarded
 * to the control's COM object and nothing is kept on the managed side.
 */
namespace VSFlex6DAO
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("C5DE3F85-3376-11D2-BAA4-04F205C10000"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IvsFlexString
    {
        [DispId(7), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        int get_MatchLength([Optional, MarshalAs(UnmanagedType.Struct)] object MatchIndex);
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_MatchString([Optional, MarshalAs(UnmanagedType.Struct)] object MatchIndex);
        /// <summary>
        /// MatchString and TagString use one DispId for getter and setter, so each is a single
        /// read-write property. The index goes first and the new text last, as a BSTR.
        /// </summary>
        [DispId(8), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_MatchString([Optional, MarshalAs(UnmanagedType.Struct)] object MatchIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [DispId(11), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        int get_TagStart([Optional, MarshalAs(UnmanagedType.Struct)] object TagIndex);
        [DispId(12), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        int get_TagLength([Optional, MarshalAs(UnmanagedType.Struct)] object TagIndex);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        [return: MarshalAs(UnmanagedType.BStr)]
        string get_TagString([Optional, MarshalAs(UnmanagedType.Struct)] object TagIndex);
        [DispId(13), MethodImpl(MethodImplOptions.InternalCall), SpecialName]
        void set_TagString([Optional, MarshalAs(UnmanagedType.Struct)] object TagIndex, [In, MarshalAs(UnmanagedType.BStr)] string pVal);
        [DispId(-552), MethodImpl(MethodImplOptions.InternalCall), TypeLibFunc(TypeLibFuncFlags.FHidden)]
        void About();
    }
}
