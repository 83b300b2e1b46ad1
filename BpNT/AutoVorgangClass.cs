/*
 * Declares a managed wrapper for a COM class so that .NET code can create the object and call it.
 * Every member is extern with InternalCall and has no managed body: the runtime forwards each
 * call, with its arguments marshaled, to the COM object behind the instance. The public virtual
 * members serve callers that hold the class type, and also cover any listed interface member that
 * is not implemented explicitly. The explicit blocks give IAutoVorgang through IAutoVorgang7 their
 * own entry points, and all of them act on the same underlying object.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.CompilerServices;

namespace BpNT
{
    /// <summary>
    /// ComImport together with the Guid makes "new AutoVorgangClass()" ask COM to create the class
    /// registered under that CLSID rather than run a managed constructor. If nothing is registered
    /// under it, creation fails with a COMException. ClassInterfaceType.None means no class
    /// interface is generated, so COM clients see only the interfaces listed below. The member
    /// signatures and marshaling attributes must match the COM definitions exactly. A changed
    /// parameter type or order still compiles but sends wrong data across the boundary.
    /// </summary>
    [ComImport]
    [ClassInterface(ClassInterfaceType.None)]
    [Guid("64BF52CC-3E0F-4052-AF4B-EB87DB9906AB")]
    public class AutoVorgangClass : IAutoVorgang8, AutoVorgang, IAutoVorgang, IAutoVorgang2, IAutoVorgang3, IAutoVorgang4, IAutoVorgang5, IAutoVorgang6, IAutoVorgang7
    {
        /// <summary>
        /// The DispId values identify members for late-bound IDispatch callers, so the numbers must
        /// stay as they are. Application uses 702 and Parent uses 703, next to
        /// BucheLagerplatzbewegungsvorschlag at 701. The returned COM interface pointers come back
        /// wrapped as managed objects typed IAutoApplication and IAutoBase.
        /// </summary>
        [DispId(702)] public virtual extern IAutoApplication Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(703)] public virtual extern IAutoBase Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// VorgangsArt is passed as a plain 32-bit integer. AdressNr is converted to a COM BSTR for
        /// the call, and [In] means neither argument is copied back afterwards.
        /// </summary>
        [DispId(1)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [DispId(3)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Post();
        [DispId(4)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Cancel();
        /// <summary>
        /// DataSet and Positionen return further COM objects, typed AutoDataSet and
        /// AutoVorgangPositionen, which the runtime wraps for managed use. Their members live on
        /// those types, not here.
        /// </summary>
        [DispId(8)]
        public virtual extern AutoDataSet DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        /// <summary>
        /// BelegNr crosses as an input-only BSTR, the same way AdressNr does in Append.
        /// </summary>
        [DispId(6)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        [DispId(24)]
        public virtual extern AutoVorgangPositionen Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [DispId(2)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern LieferbarStatus LieferbarStatus();
        /// <summary>
        /// Buchen and Stornieren report their outcome only through the returned bool. Both take or
        /// return nothing else that would carry error detail.
        /// </summary>
        [DispId(401)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Buchen();
        /// <summary>
        /// The three arguments are passed by value in this order: two flags, then GutschriftArt as
        /// a 32-bit integer.
        /// </summary>
        [DispId(402)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        /// <summary>
        /// Both Possible methods return a BSTR, which the marshaler turns into a managed string.
        /// Neither method takes any arguments.
        /// </summary>
        [DispId(403)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string PossibleStorno();
        [DispId(404)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string PossibleStornoStrings();
        /// <summary>
        /// The four Calculate methods take no arguments and return nothing, so any result can only
        /// show up in the object's own state, for example through DataSet or Positionen.
        /// CalculateFracht has DispId 601 and is declared separately from the 501 to 504 group.
        /// </summary>
        [DispId(501)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CalculateRabatt();
        [DispId(502)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CalculateSteuer();
        [DispId(503)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CalculateWaehrung();
        [DispId(504)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CalculatePreis();
        [DispId(601)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern void CalculateFracht();
        /// <summary>
        /// Erzeugen is the only input, passed by value, and the result comes back as a bool.
        /// </summary>
        [DispId(701)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern bool BucheLagerplatzbewegungsvorschlag([In] bool Erzeugen);
        /// <summary>
        /// CopyFromArchiv is the only public member that has no explicit counterpart in the blocks
        /// below. It takes BelegNr as a BSTR and NewVogArt as an integer, and returns a BSTR as a
        /// managed string.
        /// </summary>
        [DispId(1004)][return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        public virtual extern string CopyFromArchiv([In][MarshalAs(UnmanagedType.BStr)] string BelegNr, [In] int NewVogArt);

        /// <summary>
        /// Each block from here on implements one interface explicitly, so a caller holding that
        /// interface type is routed to these declarations instead of the public members. Each block
        /// has no DispId attributes. The IAutoVorgang block covers Application, Parent, Append,
        /// Post, Cancel, DataSet, Edit and Positionen.
        /// </summary>
        extern IAutoApplication IAutoVorgang.Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        extern IAutoBase IAutoVorgang.Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang.Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang.Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang.Cancel();
        extern AutoDataSet IAutoVorgang.DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang.Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        extern AutoVorgangPositionen IAutoVorgang.Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }

        /// <summary>
        /// The IAutoVorgang2 block repeats all eight IAutoVorgang members and adds LieferbarStatus
        /// as its one further method.
        /// </summary>
        extern IAutoApplication IAutoVorgang2.Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        extern IAutoBase IAutoVorgang2.Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang2.Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang2.Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang2.Cancel();
        extern AutoDataSet IAutoVorgang2.DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang2.Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        extern AutoVorgangPositionen IAutoVorgang2.Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern LieferbarStatus IAutoVorgang2.LieferbarStatus();

        /// <summary>
        /// The IAutoVorgang3 block repeats the IAutoVorgang2 set and adds Buchen, Stornieren,
        /// PossibleStorno and PossibleStornoStrings. The signatures are identical to the public
        /// ones, so the marshaling of the bool, integer and BSTR arguments is the same.
        /// </summary>
        extern IAutoApplication IAutoVorgang3.Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        extern IAutoBase IAutoVorgang3.Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang3.Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang3.Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang3.Cancel();
        extern AutoDataSet IAutoVorgang3.DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang3.Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        extern AutoVorgangPositionen IAutoVorgang3.Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern LieferbarStatus IAutoVorgang3.LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang3.Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang3.Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang3.PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang3.PossibleStornoStrings();

        /// <summary>
        /// The IAutoVorgang4 block repeats the IAutoVorgang3 set and adds CalculateRabatt,
        /// CalculateSteuer, CalculateWaehrung and CalculatePreis.
        /// </summary>
        extern IAutoApplication IAutoVorgang4.Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        extern IAutoBase IAutoVorgang4.Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.Cancel();
        extern AutoDataSet IAutoVorgang4.DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        extern AutoVorgangPositionen IAutoVorgang4.Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern LieferbarStatus IAutoVorgang4.LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang4.Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang4.Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang4.PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang4.PossibleStornoStrings();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang4.CalculatePreis();

        /// <summary>
        /// The IAutoVorgang5 block repeats the IAutoVorgang4 set and adds only CalculateFracht.
        /// </summary>
        extern IAutoApplication IAutoVorgang5.Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        extern IAutoBase IAutoVorgang5.Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.Cancel();
        extern AutoDataSet IAutoVorgang5.DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        extern AutoVorgangPositionen IAutoVorgang5.Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern LieferbarStatus IAutoVorgang5.LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang5.Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang5.Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang5.PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang5.PossibleStornoStrings();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.CalculatePreis();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang5.CalculateFracht();

        /// <summary>
        /// The IAutoVorgang6 block repeats the IAutoVorgang5 set and adds
        /// BucheLagerplatzbewegungsvorschlag, with the same single input-only bool parameter as the
        /// public method.
        /// </summary>
        extern IAutoApplication IAutoVorgang6.Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        extern IAutoBase IAutoVorgang6.Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.Cancel();
        extern AutoDataSet IAutoVorgang6.DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        extern AutoVorgangPositionen IAutoVorgang6.Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern LieferbarStatus IAutoVorgang6.LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang6.Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang6.Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang6.PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang6.PossibleStornoStrings();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.CalculatePreis();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang6.CalculateFracht();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang6.BucheLagerplatzbewegungsvorschlag([In] bool Erzeugen);

        /// <summary>
        /// The IAutoVorgang7 block repeats the IAutoVorgang6 set and adds the DoCalculateOnPost
        /// property declared at the end of the class.
        /// </summary>
        extern IAutoApplication IAutoVorgang7.Application { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        extern IAutoBase IAutoVorgang7.Parent { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.Append([In] int VorgangsArt, [In][MarshalAs(UnmanagedType.BStr)] string AdressNr);
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.Post();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.Cancel();
        extern AutoDataSet IAutoVorgang7.DataSet { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.Edit([In][MarshalAs(UnmanagedType.BStr)] string BelegNr);
        extern AutoVorgangPositionen IAutoVorgang7.Positionen { [return: MarshalAs(UnmanagedType.Interface)][MethodImpl(MethodImplOptions.InternalCall)] get; }
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern LieferbarStatus IAutoVorgang7.LieferbarStatus();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang7.Buchen();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang7.Stornieren([In] bool Archiv, [In] bool Gutschrift, [In] int GutschriftArt);
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang7.PossibleStorno();
        [return: MarshalAs(UnmanagedType.BStr)][MethodImpl(MethodImplOptions.InternalCall)]
        extern string IAutoVorgang7.PossibleStornoStrings();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.CalculateRabatt();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.CalculateSteuer();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.CalculateWaehrung();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.CalculatePreis();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern void IAutoVorgang7.CalculateFracht();
        [MethodImpl(MethodImplOptions.InternalCall)]
        extern bool IAutoVorgang7.BucheLagerplatzbewegungsvorschlag([In] bool Erzeugen);
        /// <summary>
        /// DoCalculateOnPost has both a getter and a setter, and the setter's value is marked
        /// input-only. In this class it is declared only as an explicit IAutoVorgang7 member. Code
        /// holding the class type must therefore cast to IAutoVorgang7 to read or write it.
        /// </summary>
        extern bool IAutoVorgang7.DoCalculateOnPost { [MethodImpl(MethodImplOptions.InternalCall)] get; [param: In][MethodImpl(MethodImplOptions.InternalCall)] set; }
    }
}
