/*
 * Declares versions IAutoAppObject5 to IAutoAppObject9 of the application-object dual interface
 * and the AutoAppObject coclass interface through which .NET code creates the object. Each version
 * derives from the one before, redeclares inherited members with new, and then appends its own.
 * Version 5 adds ProgrammEinrichtung, ProgrammWartung, AddUser and AddMandant; 6 adds
 * HatZahlungsverkehrMitBetragUndKtoNr; 7 adds an indexer over PropPropertys; 8 adds LastErrorObj;
 * and 9 adds three bank-account conversions. Early-bound calls go through the vtable of the
 * reference's interface type, so the declaration order in each interface must match the server's
 * layout for that IID.
 */
namespace BpNT
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Casting a wrapper to IAutoAppObject5 makes the runtime query the object for this GUID. If
    /// the object refuses it, the cast throws InvalidCastException, so each version is usable only
    /// on an object that answers its IID.
    /// </summary>
    [ComImport, Guid("36DC7001-E2AC-4B4E-95E6-FB71733D8F4A"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoAppObject5 : IAutoAppObject4
    {
        /// <summary>
        /// 0x3e8 and 0x3e9 are 1000 and 1001, the same DispIds that IAutoField3 and IAutoDataSet
        /// give Application and Parent.
        /// </summary>
        [DispId(0x3e8)]
        new IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// new hides the base member: a call through an IAutoAppObject5 reference uses this
        /// interface's slot, a call through an IAutoAppObject4 reference uses the base's, and both
        /// reach the same object.
        /// </summary>
        [DispId(0x3e9)]
        new IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// GetAppProcessId returns a 32-bit unsigned value. Storing it in an int needs an unchecked
        /// cast once it exceeds 2,147,483,647; for example, 3,000,000,000 becomes -1,294,967,296.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new uint GetAppProcessId();
        /// <summary>
        /// GetAppVar sends the AppVariablen enum as its underlying integer and returns a plain int;
        /// a value the enum does not name is still sent unchanged.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(301)]
        new int GetAppVar([In] AppVariablen Variable);
        /// <summary>
        /// SetAccess takes the path as a BSTR and Kind as an unsigned 32-bit value; both are [In]
        /// only, so nothing is copied back.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new void SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);
        /// <summary>
        /// The bool argument is sent as VARIANT_BOOL, so true arrives as -1 and false as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void SetDebugLLToFile([In] bool aValue);
        /// <summary>
        /// The four members without new, starting with ProgrammEinrichtung, are the ones
        /// IAutoAppObject5 adds; they take their own DispIds 601 to 604.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        void ProgrammEinrichtung();
        /// <summary>
        /// AddUser has DispId 603 yet sits between 601 and 602. The vtable follows declaration
        /// order, not DispIds, so the order 601, 603, 604, 602 has to stay as it is for early-bound
        /// calls.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(603)]
        AutoDataSet AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);
        /// <summary>
        /// AddMandant takes four BSTRs and two 32-bit ints and returns the AutoDataSet coclass
        /// interface, whose IID is IAutoDataSet14's. A null pointer from the server comes back as
        /// null.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(604)]
        AutoDataSet AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);
        /// <summary>
        /// ProgrammWartung takes one BSTR and returns nothing; a server-side failure reaches the
        /// caller as an exception, because no member here uses PreserveSig.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(602)]
        void ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);
    }

    /// <summary>
    /// IAutoAppObject6 repeats every member of version 5 with new and adds one bool method at
    /// DispId 701.
    /// </summary>
    [ComImport, Guid("F7D52F64-6867-4FE1-872A-C967EC6743AF"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoAppObject6 : IAutoAppObject5
    {
        [DispId(0x3e8)]
        new IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(0x3e9)]
        new IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new uint GetAppProcessId();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(301)]
        new int GetAppVar([In] AppVariablen Variable);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new void SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void SetDebugLLToFile([In] bool aValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        new void ProgrammEinrichtung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(603)]
        new AutoDataSet AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(604)]
        new AutoDataSet AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(602)]
        new void ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);
        /// <summary>
        /// The bool result comes back as VARIANT_BOOL and is converted, so callers see only true or
        /// false.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(701)]
        bool HatZahlungsverkehrMitBetragUndKtoNr();
    }

    /// <summary>
    /// IAutoAppObject7 repeats version 6's members and then adds an indexer keyed by PropPropertys.
    /// </summary>
    [ComImport, Guid("D85C45BB-7029-4005-AB08-FE31A30274BF"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoAppObject7 : IAutoAppObject6
    {
        [DispId(0x3e8)]
        new IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(0x3e9)]
        new IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new uint GetAppProcessId();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(301)]
        new int GetAppVar([In] AppVariablen Variable);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new void SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void SetDebugLLToFile([In] bool aValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        new void ProgrammEinrichtung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(603)]
        new AutoDataSet AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(604)]
        new AutoDataSet AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(602)]
        new void ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(701)]
        new bool HatZahlungsverkehrMitBetragUndKtoNr();
        /// <summary>
        /// The indexer has no DispId attribute, and C# gives it the name Item. Early-bound calls
        /// reach it by its vtable slot; the enum key passes as its underlying integer, and the
        /// value is a VARIANT in both directions.
        /// </summary>
        object this[[In] PropPropertys Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
    }

    /// <summary>
    /// IAutoAppObject8 repeats version 7, including the indexer with new, and appends LastErrorObj.
    /// </summary>
    [ComImport, Guid("7E3EBBF3-7D6E-40CD-AF78-0CD7FADFBADD"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoAppObject8 : IAutoAppObject7
    {
        [DispId(0x3e8)]
        new IAutoApplication Application
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [DispId(0x3e9)]
        new IAutoBase Parent
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new uint GetAppProcessId();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(301)]
        new int GetAppVar([In] AppVariablen Variable);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new void SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void SetDebugLLToFile([In] bool aValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        new void ProgrammEinrichtung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(603)]
        new AutoDataSet AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(604)]
        new AutoDataSet AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(602)]
        new void ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(701)]
        new bool HatZahlungsverkehrMitBetragUndKtoNr();
        new object this[[In] PropPropertys Index]
        {
            [MethodImpl(MethodImplOptions.InternalCall)]
            [return: MarshalAs(UnmanagedType.Struct)]
            get;
            [MethodImpl(MethodImplOptions.InternalCall)]
            [param: In]
            [param: MarshalAs(UnmanagedType.Struct)]
            set;
        }
        /// <summary>
        /// LastErrorObj returns the BpException interface at DispId 201, the same number
        /// IAutoDataSet6 uses for IDString; DispIds only need to be unique within one interface.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(201)]
        BpException LastErrorObj();
    }

    /// <summary>
    /// IAutoAppObject9 redeclares the methods of version 8 in DispId order 1, 301, 401, 501, 601 to
    /// 604, 201, 701. It has no Application, Parent or indexer declarations of its own, and then
    /// appends the three members at 1101 to 1103.
    /// </summary>
    [ComImport, Guid("9E8BB26E-CC0B-4B36-9B3F-C2EA1E8FB92F"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoAppObject9 : IAutoAppObject8
    {
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new uint GetAppProcessId();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(301)]
        new int GetAppVar([In] AppVariablen Variable);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new void SetAccess([MarshalAs(UnmanagedType.BStr), In] string FullPath, [In] uint Kind);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void SetDebugLLToFile([In] bool aValue);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        new void ProgrammEinrichtung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(602)]
        new void ProgrammWartung([MarshalAs(UnmanagedType.BStr), In] string aMandantNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(603)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new AutoDataSet AddUser([MarshalAs(UnmanagedType.BStr), In] string User, [MarshalAs(UnmanagedType.BStr), In] string Password);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(604)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new AutoDataSet AddMandant([MarshalAs(UnmanagedType.BStr), In] string Mandantennummer, [MarshalAs(UnmanagedType.BStr), In] string KuBez, [MarshalAs(UnmanagedType.BStr), In] string Name2, [MarshalAs(UnmanagedType.BStr), In] string Kontenplan, [In] int FiBuPeriode, [In] int FiBuWJahr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(201)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new BpException LastErrorObj();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(701)]
        new bool HatZahlungsverkehrMitBetragUndKtoNr();
        /// <summary>
        /// IBANToBLZKto sends the IBAN as a BSTR. It receives BLZ, Kto and Message as out BSTRs,
        /// which the server allocates and the marshaller frees after copying them into strings; the
        /// bool result comes back alongside.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1101)]
        bool IBANToBLZKto([MarshalAs(UnmanagedType.BStr), In] string IBAN, [MarshalAs(UnmanagedType.BStr), Out] out string BLZ, [MarshalAs(UnmanagedType.BStr), Out] out string Kto, [MarshalAs(UnmanagedType.BStr), Out] out string Message);
        /// <summary>
        /// BLZKtoToIBAN has the reverse shape: an int Land and two BSTRs go in, and IBAN and
        /// Message come out with a bool result.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1102)]
        bool BLZKtoToIBAN([In] int Land, [MarshalAs(UnmanagedType.BStr), In] string BLZ, [MarshalAs(UnmanagedType.BStr), In] string Kto, [MarshalAs(UnmanagedType.BStr), Out] out string IBAN, [MarshalAs(UnmanagedType.BStr), Out] out string Message);
        /// <summary>
        /// CheckIBAN takes the IBAN in and returns Message as an out BSTR together with a bool.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1103)]
        bool CheckIBAN([MarshalAs(UnmanagedType.BStr), In] string IBAN, [MarshalAs(UnmanagedType.BStr), Out] out string Message);
    }

    /// <summary>
    /// AutoAppObject has the same GUID as IAutoAppObject9, so a cast to either asks for the same
    /// interface. Its CoClass lets new AutoAppObject() create AutoAppObjectClass and return it as
    /// this type.
    /// </summary>
    [ComImport, Guid("9E8BB26E-CC0B-4B36-9B3F-C2EA1E8FB92F"), CoClass(typeof(AutoAppObjectClass))]
    public interface AutoAppObject : IAutoAppObject9
    {
    }
}
