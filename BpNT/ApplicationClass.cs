/*
 * Wraps one COM session object behind the Application interfaces. Every member is an extern call
 * with no managed body, so nothing is checked or cached on this side. Strings cross as BSTRs, and
 * the numbered DispIds fix which member a late-bound call by name reaches.
 */
namespace BpNT
{
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// COM coclass wrapper of the application object: "new" asks COM for the object registered
    /// under this class identifier, and each extern member forwards to it.
    /// </summary>
    [ComImport, Guid("03FFF9E7-5997-4EF0-949A-F7547272ACFC"), ClassInterface(ClassInterfaceType.None)]
    public class ApplicationClass : IAutoApplication, Application
    {
        /// <summary>
        /// Each of the four strings goes in as an In-only BSTR, so nothing is copied back to the
        /// caller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        public virtual extern void Init([In, MarshalAs(UnmanagedType.BStr)] string Firma, [In, MarshalAs(UnmanagedType.BStr)] string Zusatz, [In, MarshalAs(UnmanagedType.BStr)] string Benutzer, [In, MarshalAs(UnmanagedType.BStr)] string Kennwort);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        public virtual extern void SelectMand([In, MarshalAs(UnmanagedType.BStr)] string Mandant);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        public virtual extern void LogOff();
        /// <summary>
        /// The returned BSTR is turned into a managed string by the marshaler.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetVersion();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetVersionEx();
        /// <summary>
        /// UnmanagedType.Struct makes each out value a VARIANT. Each one therefore arrives as a
        /// boxed object whose type depends on the variant, so cast it before use.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        public virtual extern void GetKundendaten([MarshalAs(UnmanagedType.Struct)] out object Kundennummer, [MarshalAs(UnmanagedType.Struct)] out object Firmenname, [MarshalAs(UnmanagedType.Struct)] out object Postleitzahl);
        /// <summary>
        /// The getter returns the COM collection, whose string indexer yields typed AutoDataSetInfo
        /// entries.
        /// </summary>
        [DispId(7)]
        public virtual extern AutoDataSetInfos DataSetInfos
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// The getter and setter share DispId 8, forming one COM property get/put pair. The int
        /// passes through unchecked.
        /// </summary>
        [DispId(8)]
        public virtual extern int RequestTimeOut
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            set;
        }
        [DispId(9)]
        public virtual extern int RequestRetryCount
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            set;
        }
    }
}
