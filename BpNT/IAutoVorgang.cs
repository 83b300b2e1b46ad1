/*
 * Declares the managed view of a COM automation Vorgang object as a chain of versioned dual
 * interfaces, IAutoVorgang up to IAutoVorgang8, each deriving from the one before and adding new
 * calls, plus the AutoVorgang coclass interface that C# code can instantiate with new. No logic
 * runs here: every member is an InternalCall that the runtime forwards to the COM server. The Guid
 * selects the interface during QueryInterface, the DispId numbers serve late-bound IDispatch
 * callers, and declaration order fixes the vtable slots that early-bound calls use, so all three
 * must match the server's type library.
 */
namespace BpNT
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Base version. ComImport together with InternalCall means the runtime supplies the member
    /// bodies and forwards each call to the COM object. FDual and FDispatchable record that the
    /// server exposes the interface both through its vtable and through IDispatch. Casting a
    /// wrapper to this type asks the object for this exact Guid, so changing the Guid would make
    /// such casts throw InvalidCastException.
    /// </summary>
    [ComImport, Guid("6869D099-7938-4633-B1D7-669FD3A9AF21"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang : IAutoBase
    {
        /// <summary>
        /// Returned as a COM interface pointer that the runtime wraps in a runtime callable
        /// wrapper. DispId 702 is repeated unchanged in every later version, so late-bound callers
        /// find the same member whichever interface they hold.
        /// </summary>
        [DispId(702)]
        IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// Typed only as IAutoBase, so reaching members of a more specific interface on the result
        /// needs a cast. That cast performs a QueryInterface on the server object and throws
        /// InvalidCastException when the server does not support the requested interface.
        /// </summary>
        [DispId(703)]
        IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// AdressNr is marshalled as a BSTR, so the server receives its own string allocation, and
        /// a null reference arrives as a null BSTR. A failing HRESULT from the server surfaces as a
        /// COMException or as a mapped .NET exception.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        /// <summary>
        /// Post, Cancel, Append and Edit are independent declarations. Any order the server needs
        /// between them is neither expressed nor enforced on this side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        void Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        void Cancel();
        [DispId(8)]
        AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        /// <summary>
        /// Returns the coclass interface AutoVorgangPositionen, so the marshaller asks for that
        /// interface's Guid. A caller can then use the members of IAutoVorgangPositionen4 and its
        /// bases without a further cast.
        /// </summary>
        [DispId(24)]
        AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
    }

    /// <summary>
    /// Second version: it repeats the members of IAutoVorgang with new and only then adds
    /// LieferbarStatus. The CLR builds a ComImport interface's vtable from the members that
    /// interface itself declares, in declaration order, after the IUnknown and IDispatch slots of
    /// the default dual layout. Inherited members do not take slots of their own. Repeating them in
    /// the base's order is what puts the new member on the slot the server expects, and reordering
    /// or dropping one would shift every later slot and call the wrong server method.
    /// </summary>
    [ComImport, Guid("BF7FA04F-D2FA-4BEE-99B2-1C20FB7F39A9"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang2 : IAutoVorgang
    {
        /// <summary>
        /// The new modifier only hides the inherited declaration in C#. The attributes, including
        /// the DispId, are copied unchanged, so late-bound dispatch reaches the same server member
        /// through either interface.
        /// </summary>
        [DispId(702)]
        new IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)]
        new IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        new void Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        new void Cancel();
        [DispId(8)]
        new AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        new void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        new AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// DispId 2 fills the number left unused between Append (1) and Post (3). The vtable slot
        /// is still the one after Positionen, because slots follow declaration order, not DispId
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        LieferbarStatus LieferbarStatus();
    }

    /// <summary>
    /// Third version: after the repeated members of IAutoVorgang2 it adds booking and cancellation
    /// calls under DispIds 401 to 404.
    /// </summary>
    [ComImport, Guid("08078660-1A80-4D4B-8E0D-1E172C0192C4"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang3 : IAutoVorgang2
    {
        [DispId(702)]
        new IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)]
        new IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        new void Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        new void Cancel();
        [DispId(8)]
        new AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        new void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        new AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        new LieferbarStatus LieferbarStatus();
        /// <summary>
        /// The bool result has no MarshalAs, so COM interop marshals it as a VARIANT_BOOL and
        /// converts it back to true or false. What false signals is decided by the server.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        bool Buchen();
        /// <summary>
        /// All three arguments are passed by value and marked In, so nothing the server writes to
        /// them flows back. GutschriftArt is passed through as given, with no range check on this
        /// side.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(402)]
        bool Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        /// <summary>
        /// Both string results come back as BSTRs, which the marshaller converts into managed
        /// strings and then frees. A null BSTR becomes a null string, so callers should handle null
        /// as well as empty.
        /// </summary>
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(403)]
        string PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(404)]
        string PossibleStornoStrings();
    }

    /// <summary>
    /// Fourth version: it adds four parameterless calculation calls, DispIds 501 to 504. None of
    /// them returns a value, so an error can only surface as an exception raised from a failing
    /// HRESULT.
    /// </summary>
    [ComImport, Guid("75DE83CA-3566-4F4E-A671-07335CB7A66A"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang4 : IAutoVorgang3
    {
        [DispId(702)]
        new IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)]
        new IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        new void Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        new void Cancel();
        [DispId(8)]
        new AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        new void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        new AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        new LieferbarStatus LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new bool Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(402)]
        new bool Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(403)]
        new string PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(404)]
        new string PossibleStornoStrings();
        /// <summary>
        /// Each Calculate call is declared on its own. These declarations impose no order between
        /// the calls, or relative to Post.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        void CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(502)]
        void CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(503)]
        void CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(504)]
        void CalculatePreis();
    }

    /// <summary>
    /// Fifth version: it adds CalculateFracht at DispId 601. Its vtable slot comes directly after
    /// the repeated CalculatePreis.
    /// </summary>
    [ComImport, Guid("32E144DE-3351-4F25-B4DC-AEB0F0AF3C19"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang5 : IAutoVorgang4
    {
        [DispId(702)]
        new IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)]
        new IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        new void Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        new void Cancel();
        [DispId(8)]
        new AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        new void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        new AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        new LieferbarStatus LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new bool Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(402)]
        new bool Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(403)]
        new string PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(404)]
        new string PossibleStornoStrings();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(502)]
        new void CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(503)]
        new void CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(504)]
        new void CalculatePreis();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        void CalculateFracht();
    }

    /// <summary>
    /// Sixth version: it adds BucheLagerplatzbewegungsvorschlag at DispId 701, next to the 702 used
    /// by Application. The two numbers stay distinct, which IDispatch needs in order to tell
    /// members apart.
    /// </summary>
    [ComImport, Guid("C225E331-3A38-4FD3-9BF6-8137553EFA05"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang6 : IAutoVorgang5
    {
        [DispId(702)]
        new IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)]
        new IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        new void Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        new void Cancel();
        [DispId(8)]
        new AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        new void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        new AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        new LieferbarStatus LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new bool Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(402)]
        new bool Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(403)]
        new string PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(404)]
        new string PossibleStornoStrings();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(502)]
        new void CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(503)]
        new void CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(504)]
        new void CalculatePreis();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        new void CalculateFracht();
        /// <summary>
        /// Erzeugen is passed in only, and like the bool results it is marshalled as a
        /// VARIANT_BOOL.
        /// </summary>
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(701)]
        bool BucheLagerplatzbewegungsvorschlag([In] bool Erzeugen);
    }

    /// <summary>
    /// Seventh version: it adds DoCalculateOnPost, the first read-write property in this chain.
    /// </summary>
    [ComImport, Guid("6D7A79D1-2AD7-4E81-9D36-A43818152431"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang7 : IAutoVorgang6
    {
        [DispId(702)]
        new IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)]
        new IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(1)]
        new void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(3)]
        new void Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(4)]
        new void Cancel();
        [DispId(8)]
        new AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(6)]
        new void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        new AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(2)]
        new LieferbarStatus LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(401)]
        new bool Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(402)]
        new bool Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(403)]
        new string PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(404)]
        new string PossibleStornoStrings();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(501)]
        new void CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(502)]
        new void CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(503)]
        new void CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(504)]
        new void CalculatePreis();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(601)]
        new void CalculateFracht();
        [MethodImpl(MethodImplOptions.InternalCall)]
        [DispId(701)]
        new bool BucheLagerplatzbewegungsvorschlag([In] bool Erzeugen);
        /// <summary>
        /// Unlike the other members, this property has no DispId attribute. Early-bound access uses
        /// the getter and the setter as two consecutive vtable slots, getter first, and the
        /// setter's value is marked In.
        /// </summary>
        bool DoCalculateOnPost { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }
    }

    /// <summary>
    /// Eighth version: it adds CopyFromArchiv. Here DispId is listed before MethodImpl, which
    /// changes nothing, since attribute order has no effect.
    /// </summary>
    [ComImport, Guid("6BE18738-D4A6-460A-A89D-79D823313801"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoVorgang8 : IAutoVorgang7
    {
        [DispId(702)]
        new IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)]
        new IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(1)][MethodImpl(MethodImplOptions.InternalCall)]
        new void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [DispId(3)][MethodImpl(MethodImplOptions.InternalCall)]
        new void Post();
        [DispId(4)][MethodImpl(MethodImplOptions.InternalCall)]
        new void Cancel();
        [DispId(8)]
        new AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(6)][MethodImpl(MethodImplOptions.InternalCall)]
        new void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        new AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(2)][MethodImpl(MethodImplOptions.InternalCall)]
        new LieferbarStatus LieferbarStatus();
        [DispId(401)][MethodImpl(MethodImplOptions.InternalCall)]
        new bool Buchen();
        [DispId(402)][MethodImpl(MethodImplOptions.InternalCall)]
        new bool Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [DispId(403)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        new string PossibleStorno();
        [DispId(404)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        new string PossibleStornoStrings();
        [DispId(501)][MethodImpl(MethodImplOptions.InternalCall)]
        new void CalculateRabatt();
        [DispId(502)][MethodImpl(MethodImplOptions.InternalCall)]
        new void CalculateSteuer();
        [DispId(503)][MethodImpl(MethodImplOptions.InternalCall)]
        new void CalculateWaehrung();
        [DispId(504)][MethodImpl(MethodImplOptions.InternalCall)]
        new void CalculatePreis();
        [DispId(601)][MethodImpl(MethodImplOptions.InternalCall)]
        new void CalculateFracht();
        [DispId(701)][MethodImpl(MethodImplOptions.InternalCall)]
        new bool BucheLagerplatzbewegungsvorschlag([In] bool Erzeugen);
        /// <summary>
        /// Takes a BelegNr BSTR and an int NewVogArt, both passed in only, and returns a BSTR
        /// converted to a managed string. How the result relates to the arguments is defined by the
        /// server.
        /// </summary>
        [DispId(1004)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        string CopyFromArchiv([In][MarshalAs(UnmanagedType.BStr)] string BelegNr, [In] int NewVogArt);
    }

    /// <summary>
    /// Coclass interface that reuses IAutoVorgang8's Guid, so casting to it asks the object for
    /// that same interface. The CoClass attribute lets C# code write new AutoVorgang() to create an
    /// AutoVorgangClass instance. Its empty body adds nothing beyond IAutoVorgang8.
    /// </summary>
    [ComImport, Guid("6BE18738-D4A6-460A-A89D-79D823313801"), CoClass(typeof(AutoVorgangClass))]
    public interface AutoVorgang : IAutoVorgang8
    {
    }
}
