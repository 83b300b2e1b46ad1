/*
 * Declares managed views of COM dual interfaces on an external automation server. They cover
 * documents, duplicate-address lookup, drag and drop, print layouts, printing and data fields, so
 * .NET code can call the server through runtime-callable wrappers. No member has a managed body:
 * each method and accessor is an InternalCall that the runtime forwards to the native object,
 * either through the vtable slot given by declaration order or by DispId through IDispatch.
 * Objects pass between the interfaces as arguments and results: layout groups come from
 * IAutoDrucken, print and import calls take an AutoDataSet, and IAutoField hands out edit objects
 * and field info. Strings cross as BSTRs and object values as VARIANTs.
 */
namespace BpNT
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// With no InterfaceType attribute the runtime treats this as a dual interface, so the
    /// declaration order below fixes which native vtable slot each call uses; inserting, removing
    /// or reordering a member silently sends calls to a different native method, while TypeLibType
    /// is only descriptive metadata.
    /// </summary>
    [ComImport, Guid("C1CD9B68-815E-4E63-8CDB-97F6123EC97D"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDokument3 : IAutoDokument2
    {
        /// <summary>
        /// DispIds must match the server's type library and need not be consecutive; here 1, 3 and
        /// 4 are used and 2 is not.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
        void Append();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
        void Edit();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        void Post();
        /// <summary>
        /// The data set is passed as a COM interface pointer, so the server works on the same
        /// underlying native object the caller holds.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        void InitDB([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet MasterData);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
        void SetDokData([In] DokumentImportArt ImportArt, [In, MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// The stream crosses as a bare IUnknown, so the declaration does not restrict which COM
        /// interfaces the passed object implements; [In] on the ref parameter marshals the pointer
        /// only toward the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
        void SetDokDataStream([In, MarshalAs(UnmanagedType.IUnknown)] ref object InputStream, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Ext);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
        void GetDokData([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// With [In, Out] on a ref parameter, the variable is updated after the call with whatever
        /// reference the server wrote back, which may be a different object from the one supplied.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
        void GetDokDataStream([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object OutputStream);
        /// <summary>
        /// 0x191 and 0x192 are 401 and 402; DispIds only need to be unique within one interface, so
        /// the same 401 in IAutoDruckLayout3 does not clash. The returned BSTR is converted to a
        /// managed string and freed by the marshaller.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x191)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDokDataEx([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x192)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetDokDataStreamEx([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object OutputStream);
    }

    [ComImport, Guid("54212F22-E562-47BC-8FF8-E474A019F513"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDoublette : IAutoBase
    {
        /// <summary>
        /// For COM interfaces a bool return is marshaled by default as VARIANT_BOOL, where -1 means
        /// true and 0 false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
        bool FindFirstDoublette([In] int Land, [In, MarshalAs(UnmanagedType.BStr)] string PLZ, [In, MarshalAs(UnmanagedType.BStr)] string Ort, [In, MarshalAs(UnmanagedType.BStr)] string Str);
        /// <summary>
        /// Unlike FindFirstDoublette this takes no PLZ argument, so Ort and Str move up one
        /// position; callers switching between the two must not keep the same argument order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
        bool FindNextDoublette([In] int Land, [In, MarshalAs(UnmanagedType.BStr)] string Ort, [In, MarshalAs(UnmanagedType.BStr)] string Str);
    }

    [ComImport, Guid("BD8ED192-9B4D-11D3-AEAA-004005232B30"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDragDrop : IAutoBase
    {
        /// <summary>
        /// 0x3e8 and 0x3e9 are 1000 and 1001, the DispIds used for Application and Parent in each
        /// interface here that exposes them.
        /// </summary>
        [DispId(0x3e8)]
        IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x3e9)]
        IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    [ComImport, Guid("6647FE31-F4AB-43CC-8B5B-6279DBC50BAC"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDruckLayout : IAutoBase
    {
        [DispId(0x3e8)]
        IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x3e9)]
        IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// 0xca, 0xcb and 0xcc are DispIds 202, 203 and 204.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xca)]
        void Delete();
        [DispId(0xcb)]
        string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcb)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        /// <summary>
        /// aDirect crosses as a VARIANT_BOOL alongside the data set's interface pointer.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcc)]
        void doPrintDirect([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet aAutoDataSet, [In] bool aDirect);
    }

    /// <summary>
    /// The runtime does not place base-interface members in a ComImport interface's own vtable, so
    /// Application through doPrintDirect are declared again in the base's order and with the base's
    /// DispIds, ahead of the new PrintingHWND slot.
    /// </summary>
    [ComImport, Guid("198E3253-FE95-483A-AD64-9310FC2635F7"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDruckLayout2 : IAutoDruckLayout
    {
        [DispId(0x3e8)]
        IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x3e9)]
        IAutoBase Parent
        {
            [DispId(0x3e9), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xca)]
        void Delete();
        [DispId(0xcb)]
        string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcb)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcc)]
        void doPrintDirect([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet aAutoDataSet, [In] bool aDirect);
        /// <summary>
        /// Read-only; 0x12d is DispId 301, and the window handle arrives as a 32-bit unsigned
        /// integer.
        /// </summary>
        [DispId(0x12d)]
        uint PrintingHWND
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x12d)]
            get;
        }
    }

    /// <summary>
    /// Repeats every member of IAutoDruckLayout2 in the same order, then appends doFaxDirect and
    /// PrinterName as new slots.
    /// </summary>
    [ComImport, Guid("42ABAED9-E0F0-4C1E-B50E-2871905BD323"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDruckLayout3 : IAutoDruckLayout2
    {
        [DispId(0x3e8)]
        IAutoApplication Application
        {
            [DispId(0x3e8), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x3e9)]
        IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xca)]
        void Delete();
        [DispId(0xcb)]
        string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcb)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0xcc), MethodImpl(MethodImplOptions.InternalCall)]
        void doPrintDirect([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet aAutoDataSet, [In] bool aDirect);
        [DispId(0x12d)]
        uint PrintingHWND
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x12d)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x191)]
        void doFaxDirect([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet aAutoDataSet, [In] bool aDirect);
        /// <summary>
        /// PrinterName has only a setter, so reading it from C# is a compile error; 0x193 is DispId
        /// 403, and 0x192 is not used in this interface.
        /// </summary>
        [DispId(0x193)]
        string PrinterName
        {
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x193)]
            set;
        }
    }

    /// <summary>
    /// Declares only Delete, doPrintDirect and doFaxDirect, so through this interface type these
    /// three fill its own vtable slots in that order; the other members are reached by calling
    /// through the base interface types.
    /// </summary>
    [ComImport, Guid("163A2357-DFEB-488E-989B-68E3254F9B7E"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDruckLayout4 : IAutoDruckLayout3
    {
        [DispId(0xca), MethodImpl(MethodImplOptions.InternalCall)]
        void Delete();
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xcc)]
        void doPrintDirect([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet aAutoDataSet, [In] bool aDirect);
        [DispId(0x191), MethodImpl(MethodImplOptions.InternalCall)]
        void doFaxDirect([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet aAutoDataSet, [In] bool aDirect);
    }

    [ComImport, Guid("77A19B21-6732-444D-844F-299FCF056BDD"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDrucken : IAutoBase
    {
        /// <summary>
        /// The two BSTR arguments select the group, and the returned interface pointer is wrapped
        /// in a runtime-callable wrapper typed as AutoDruckenLayoutGroup.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0xc9)]
        [return: MarshalAs(UnmanagedType.Interface)]
        AutoDruckenLayoutGroup OpenLayoutGroup([In, MarshalAs(UnmanagedType.BStr)] string aModul, [In, MarshalAs(UnmanagedType.BStr)] string aGroup);
    }

    [ComImport, Guid("EB61CC51-A6FA-11D2-B95E-004005232B30"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoField : IAutoBase
    {
        [DispId(0x3e8)]
        IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e8)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        [DispId(0x3e9)]
        IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x3e9)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// Marshaled as a VARIANT in both directions; on set the runtime picks the VARIANT type
        /// from the managed value, so an int becomes VT_I4 and a string VT_BSTR.
        /// </summary>
        [DispId(1)]
        object Value
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [param: In, MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(1)]
            set;
        }

        [DispId(2)]
        string Name
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(3)]
        string Info
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(3)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(4)]
        bool AsBoolean
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(4)]
            set;
        }

        /// <summary>
        /// Marshaled as COM CURRENCY, a 64-bit integer scaled by 10,000, so 12.5m crosses as 125000
        /// and only four decimal places survive; values beyond about ±922 trillion overflow in
        /// conversion.
        /// </summary>
        [DispId(5)]
        decimal AsCurrency
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
            [return: MarshalAs(UnmanagedType.Currency)]
            get;
            [param: In, MarshalAs(UnmanagedType.Currency)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(5)]
            set;
        }

        /// <summary>
        /// With no MarshalAs, DateTime crosses as an OLE Automation DATE, a double whose integer
        /// part counts days and whose fraction is the time of day, so a fraction of 0.25 means
        /// 06:00.
        /// </summary>
        [DispId(6)]
        DateTime AsDateTime
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(6)]
            set;
        }

        [DispId(7)]
        double AsFloat
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(7)]
            set;
        }

        [DispId(8)]
        int AsInteger
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            get;
            [param: In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(8)]
            set;
        }

        [DispId(9)]
        string AsString
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: MarshalAs(UnmanagedType.BStr), In]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(9)]
            set;
        }

        /// <summary>
        /// Uses the same VARIANT marshaling as Value but a separate DispId, 10, so the server
        /// dispatches the two independently.
        /// </summary>
        [DispId(10)]
        object AsVariant
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [param: In, MarshalAs(UnmanagedType.Struct)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(10)]
            set;
        }

        [DispId(0xb)]
        string Text
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0xb)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In, MarshalAs(UnmanagedType.BStr)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0xb)]
            set;
        }

        /// <summary>
        /// Read-only; it has a getter and no setter, so setting a field to null has to go through
        /// another member.
        /// </summary>
        [DispId(0xc)]
        bool IsNull
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0xc)]
            get;
        }

        [MethodImpl(MethodImplOptions.InternalCall), DispId(13)]
        void Clear();
        [DispId(14)]
        bool IsCalcField
        {
            [DispId(14), MethodImpl(MethodImplOptions.InternalCall)]
            get;
        }

        [DispId(15)]
        string FieldType
        {
            [DispId(15), MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }

        [DispId(0x10), MethodImpl(MethodImplOptions.InternalCall)]
        void LoadImage([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x11)]
        void LoadMemo([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// The result is typed only as IAutoBase; casting it to a more specific interface makes the
        /// wrapper call QueryInterface, which throws InvalidCastException if the object does not
        /// support that interface.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall), DispId(0x12)]
        [return: MarshalAs(UnmanagedType.Interface)]
        IAutoBase GetEditObject([In] EditTyp Typ);
        /// <summary>
        /// Read-only; the info object is returned as an interface pointer wrapped for managed use.
        /// </summary>
        [DispId(0x13)]
        AutoFieldInfo FieldInfo
        {
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0x13)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }
}
