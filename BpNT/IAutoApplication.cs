/*
 * Declares IAutoBase, the memberless root of these interfaces, and the dual interface
 * IAutoApplication. Application is a coclass interface on the same GUID whose CoClass attribute
 * lets new Application() create ApplicationClass.
 */
namespace BpNT
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The common base of every automation interface. It declares no members of its own.
    /// </summary>
    [ComImport, Guid("6E6E1C68-5DFC-47D1-801A-F4CCB4D01202"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoBase
    {
    }

    /// <summary>
    /// The application object: login (Init, SelectMand, LogOff), version and customer data, and the
    /// table descriptions of the selected client in DataSetInfos.
    /// </summary>
    [ComImport, Guid("4EE7561E-1092-44A4-94B4-CA29B8C141BC"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoApplication : IAutoBase
    {
        /// <summary>
        /// Init sends four BSTRs, and a null string arrives as a null BSTR. A failing HRESULT is
        /// thrown as an exception rather than returned.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void Init([In, MarshalAs(UnmanagedType.BStr)] string Firma, [In, MarshalAs(UnmanagedType.BStr)] string Zusatz, [In, MarshalAs(UnmanagedType.BStr)] string Benutzer, [In, MarshalAs(UnmanagedType.BStr)] string Kennwort);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        void SelectMand([In, MarshalAs(UnmanagedType.BStr)] string Mandant);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void LogOff();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetVersion();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetVersionEx();
        /// <summary>
        /// GetKundendaten returns its three values as out VARIANTs, so each arrives as a boxed
        /// object, or as null for VT_EMPTY, and the caller must convert it.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        void GetKundendaten([MarshalAs(UnmanagedType.Struct)] out object Kundennummer, [MarshalAs(UnmanagedType.Struct)] out object Firmenname, [MarshalAs(UnmanagedType.Struct)] out object Postleitzahl);
        /// <summary>
        /// DataSetInfos returns an AutoDataSetInfos wrapper, or null if the server returns no
        /// pointer.
        /// </summary>
        [DispId(7)]
        AutoDataSetInfos DataSetInfos
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// RequestTimeOut and RequestRetryCount are plain 32-bit ints, read and written with no
        /// conversion; int needs no MarshalAs.
        /// </summary>
        [DispId(8)]
        int RequestTimeOut
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            set;
        }
        [DispId(9)]
        int RequestRetryCount
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            set;
        }
    }

    /// <summary>
    /// "New BpNT.Application" creates an ApplicationClass through this coclass interface.
    /// </summary>
    [ComImport, Guid("4EE7561E-1092-44A4-94B4-CA29B8C141BC"), CoClass(typeof(ApplicationClass))]
    public interface Application : IAutoApplication
    {
    }
}
