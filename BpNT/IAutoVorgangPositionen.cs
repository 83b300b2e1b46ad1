/*
 * Declares further dual COM interfaces together with their coclass interfaces: the versioned line
 * IAutoVorgangPositionen up to IAutoVorgangPositionen4, whose coclass form is what
 * IAutoVorgang.Positionen returns, plus IAutoWait and IAutoBetragGrp. As in the Vorgang chain,
 * every member is forwarded by the runtime to the COM server. Guids select interfaces, DispIds
 * serve IDispatch callers, and declaration order fixes vtable slots. IAutoBetragGrp also shows how
 * a COM property that takes an index is carried into C#, as a pair of get_ and set_ methods.
 */
namespace BpNT
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Base version. Here a DispId is also placed on each property getter, with the same value as
    /// on the property itself. Application and Parent use DispIds 1000 and 1001 rather than the 702
    /// and 703 of IAutoVorgang, since DispIds only need to be unique within one interface.
    /// </summary>
    [ComImport, Guid("82CC6F09-B0A6-4C41-BF79-89080A3DD103"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgangPositionen : IAutoBase
    {
        [System.Runtime.InteropServices.DispId(1000)]
        IAutoApplication Application
        {
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispId(1001)]
        IAutoBase Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// DataSet keeps the same large DispId in each version that redeclares it. That number must
        /// match the server's type library exactly, because IDispatch::Invoke locates the member by
        /// it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(50009984)]
        AutoDataSet DataSet
        {
            [System.Runtime.InteropServices.DispId(50009984)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        /// <summary>
        /// Add and Insert share one signature: a double Menge passed by value, plus Einheit and
        /// ArtNr passed as BSTRs. Neither returns a value, so a failure can only surface as an
        /// exception from a failing HRESULT.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Add([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        /// <summary>
        /// On this side, Insert differs from Add only in its DispId (3 instead of 2) and its vtable
        /// slot. Any difference in effect is decided by the server.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Insert([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
    }

    /// <summary>
    /// Second version: it repeats the base members with new so they keep their slots, then adds
    /// InsertZwischenSumme at DispId 4 as the next slot.
    /// </summary>
    [ComImport, Guid("5FB21C3A-AA47-4B6F-BA17-A1F735896034"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgangPositionen2 : IAutoVorgangPositionen
    {
        [System.Runtime.InteropServices.DispId(1000)]
        new IAutoApplication Application
        {
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispId(1001)]
        new IAutoBase Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispId(50009984)]
        new AutoDataSet DataSet
        {
            [System.Runtime.InteropServices.DispId(50009984)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void Add([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void Insert([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void InsertZwischenSumme();
    }

    /// <summary>
    /// Third version: it adds Format after the repeated members of IAutoVorgangPositionen2.
    /// </summary>
    [ComImport, Guid("6FBE2C3C-C091-4B02-8A04-6E35CECE67D4"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgangPositionen3 : IAutoVorgangPositionen2
    {
        [System.Runtime.InteropServices.DispId(1000)]
        new IAutoApplication Application
        {
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispId(1001)]
        new IAutoBase Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispId(50009984)]
        new AutoDataSet DataSet
        {
            [System.Runtime.InteropServices.DispId(50009984)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void Add([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void Insert([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void InsertZwischenSumme();
        /// <summary>
        /// Values arrives at the server as a single BSTR. Its layout is interpreted by the server
        /// and is not checked here.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Format([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Values);
    }

    /// <summary>
    /// Fourth version. Its vtable slots are taken from the members declared in its own body,
    /// starting with Add and following the order shown. Adding, removing or reordering any of them
    /// shifts every slot that follows.
    /// </summary>
    [ComImport, Guid("7D3428CD-3D28-4075-895B-AF8315659B25"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgangPositionen4 : IAutoVorgangPositionen3
    {
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void Add([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void Insert([System.Runtime.InteropServices.In] double Menge, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void InsertZwischenSumme();
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void Format([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Values);
        /// <summary>
        /// LieferbarStatus uses DispId 6 here rather than the 2 it has on IAutoVorgang2, because
        /// each interface numbers its own members.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        LieferbarStatus LieferbarStatus();
        /// <summary>
        /// The five StkListe calls, DispIds 7 to 11, take no arguments. Each returns a bool
        /// marshalled as a VARIANT_BOOL, and the meaning of false is defined by the server.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StkListeAufrollen();
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StkListeEinrollen();
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StkListeAufloesen();
        [System.Runtime.InteropServices.DispId(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StkListeAufloesenArtikel();
        [System.Runtime.InteropServices.DispId(11)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool StkListeAufloesenersteEbene();
        /// <summary>
        /// ArtikelBezEinladen returns nothing, while ArtikelPreiseEinladen, the last slot of this
        /// interface, returns a bool. Nothing here requires calling them in any order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(12)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void ArtikelBezEinladen();
        [System.Runtime.InteropServices.DispId(13)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool ArtikelPreiseEinladen();
    }

    /// <summary>
    /// Coclass interface that shares IAutoVorgangPositionen4's Guid. IAutoVorgang.Positionen is
    /// typed with it, and the CoClass attribute lets new AutoVorgangPositionen() create an
    /// AutoVorgangPositionenClass instance.
    /// </summary>
    [ComImport, Guid("7D3428CD-3D28-4075-895B-AF8315659B25"), CoClass(typeof(AutoVorgangPositionenClass))]
    public interface AutoVorgangPositionen : IAutoVorgangPositionen4
    {
    }

    /// <summary>
    /// A separate dual interface with four members of its own. Its DispIds are 1, 2, 3 and 5, with
    /// no member at 4.
    /// </summary>
    [ComImport, Guid("EF05F6C9-2E52-4DC4-93B2-09BA023E845B"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoWait : IAutoBase
    {
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Add();
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void AddString([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string s);
        /// <summary>
        /// Abbruch returns a VARIANT_BOOL mapped to bool. The declaration itself gives no meaning
        /// to true or false.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        bool Abbruch();
        /// <summary>
        /// Reset passes an int Max and a BSTR s in a single call. Nothing on this side checks Max
        /// or s, and a null s arrives as a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void Reset([System.Runtime.InteropServices.In] int Max, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string s);
    }

    /// <summary>
    /// Coclass interface that reuses IAutoWait's Guid, so new AutoWait() creates an AutoWaitClass
    /// instance.
    /// </summary>
    [ComImport, Guid("EF05F6C9-2E52-4DC4-93B2-09BA023E845B"), CoClass(typeof(AutoWaitClass))]
    public interface AutoWait : IAutoWait
    {
    }

    /// <summary>
    /// Dual interface whose Netto and Steuer values are indexed by an int UmsStNr. C# cannot
    /// declare an indexed property, so each accessor appears as a separate method marked
    /// SpecialName.
    /// </summary>
    [ComImport, Guid("59CC0AFD-570C-4D3A-B8E7-AD072532FBEC"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoBetragGrp : IAutoBase
    {
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(1)]
        void Clear();
        /// <summary>
        /// get_Netto and set_Netto share DispId 6 because, through IDispatch, they are the
        /// property-get and property-put of one member. IDispatch::Invoke tells them apart by its
        /// invoke flags. In the vtable each still has its own slot, with the getter first.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(6)]
        double get_Netto([System.Runtime.InteropServices.In()] int UmsStNr);
        /// <summary>
        /// Value comes after the index UmsStNr, matching the COM rule that a property-put takes the
        /// new value as its last argument.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(6)]
        void set_Netto([System.Runtime.InteropServices.In()] int UmsStNr, [System.Runtime.InteropServices.In()] double Value);
        /// <summary>
        /// Steuer has only a getter, at DispId 7, so it cannot be set through this interface.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.CompilerServices.SpecialName()]
        [System.Runtime.InteropServices.DispId(7)]
        double get_Steuer([System.Runtime.InteropServices.In()] int UmsStNr);
        /// <summary>
        /// Save and Clear take no arguments. These declarations do not tie them to any order
        /// relative to set_Netto.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(12)]
        void Save();
        /// <summary>
        /// BG is passed as an interface pointer to another AutoBetragGrp, together with a double
        /// Faktor. Passing null sends a null pointer, and what the server then does is not defined
        /// here.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(3)]
        void Add([System.Runtime.InteropServices.In()] double Faktor, [System.Runtime.InteropServices.In()] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)] AutoBetragGrp BG);
        /// <summary>
        /// aNKS is a plain int passed in only. Nothing on this side limits its range.
        /// </summary>
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [System.Runtime.InteropServices.DispId(13)]
        void RDGesBetrag([System.Runtime.InteropServices.In()] int aNKS);
    }

    /// <summary>
    /// Coclass interface that reuses IAutoBetragGrp's Guid. It serves as the parameter type of Add,
    /// and the CoClass attribute lets new AutoBetragGrp() create an AutoBetragGrpClass instance.
    /// </summary>
    [ComImport, Guid("59CC0AFD-570C-4D3A-B8E7-AD072532FBEC"), CoClass(typeof(AutoBetragGrpClass))]
    public interface AutoBetragGrp : IAutoBetragGrp
    {
    }
}
