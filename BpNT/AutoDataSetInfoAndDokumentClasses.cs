/*
 * Declares three COM-imported classes, so the runtime reaches an external automation server
 * through them instead of through managed code. The runtime creates each class's COM object from
 * the Guid on its declaration, and every extern member without a body forwards its call to that
 * object. AutoDataSetInfoClass and AutoDokumentClass repeat the same members once per interface
 * version, so a caller holding any version reaches the same object. AutoDataSetInfosClass is a
 * collection keyed by name whose entries come back as AutoDataSetInfo, which links the collection
 * to the first class.
 */
namespace BpNT
{
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Collections;

    /// <summary>
    /// Constructing this class makes the runtime create the COM object whose class id is this Guid;
    /// ClassInterfaceType.None means no class interface is generated, so callers reach members only
    /// through the listed interfaces or the public externs.
    /// </summary>
    [Guid("DEED36C6-2EB5-11D3-BA03-004005232B30")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class AutoDataSetInfoClass : IAutoDataSetInfo4, AutoDataSetInfo, IAutoDataSetInfo, IAutoDataSetInfo2, IAutoDataSetInfo3 {
        
        /// <summary>
        /// The DispIds on these public members are the ids that late-bound IDispatch callers use;
        /// the explicit interface members below carry none and bind through each interface's vtable
        /// slots instead.
        /// </summary>
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern AutoDataSet CreateDataSet();
        
        [DispId(8)]
        public virtual extern void Restruct();
        
        [DispId(9)]
        public virtual extern void CheckDateiBeschreibung();
        
        /// <summary>
        /// A second way to create an AutoDataSet; within the explicit members it appears from
        /// IAutoDataSetInfo2 onward.
        /// </summary>
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        public virtual extern AutoDataSet CreateDataSetEx();
        
        /// <summary>
        /// UnmanagedType.Error types the returned value as an HRESULT-style status code and hands
        /// it back as a plain int, so a failure code in it is not turned into an exception and the
        /// caller must test it.
        /// </summary>
        [DispId(508)]
        [return: MarshalAs(UnmanagedType.Error)]
        public virtual extern int SetupTable();
        
        /// <summary>
        /// Both DateTime arguments travel as OLE DATE values; the range is sent in order Start,
        /// then End, and Area goes as a BSTR.
        /// </summary>
        [DispId(601)]
        public virtual extern void OptimizeChangeInfo([In] System.DateTime Start, [In] System.DateTime End, [In, MarshalAs(UnmanagedType.BStr)] string Area);
        
        /// <summary>
        /// Each interface version gets its own explicit copy of the same getters because each has
        /// its own vtable; dropping a copy would break callers that cast to that version.
        /// </summary>
        extern IAutoApplication IAutoDataSetInfo.Application {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern IAutoBase IAutoDataSetInfo.Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern string IAutoDataSetInfo.Name {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern string IAutoDataSetInfo.OrgName {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern string IAutoDataSetInfo.Bez {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern AutoFieldInfos IAutoDataSetInfo.Fields {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern AutoIndexInfos IAutoDataSetInfo.Indices {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern AutoNestedDataSetInfos IAutoDataSetInfo.NestedDataSets {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [return: MarshalAs(UnmanagedType.Interface)]
        extern AutoDataSet IAutoDataSetInfo.CreateDataSet();
        
        extern void IAutoDataSetInfo.Restruct();
        
        extern void IAutoDataSetInfo.CheckDateiBeschreibung();
        
        /// <summary>
        /// A plain bool with no MarshalAs, so it uses the interop default for bool on this member.
        /// </summary>
        extern bool IAutoDataSetInfo.isNested {
            get;
        }
        
        /// <summary>
        /// IAutoDataSetInfo2 repeats every IAutoDataSetInfo member and then adds CreateDataSetEx.
        /// </summary>
        extern IAutoApplication IAutoDataSetInfo2.Application {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern IAutoBase IAutoDataSetInfo2.Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern string IAutoDataSetInfo2.Name {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern string IAutoDataSetInfo2.OrgName {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern string IAutoDataSetInfo2.Bez {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern AutoFieldInfos IAutoDataSetInfo2.Fields {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern AutoIndexInfos IAutoDataSetInfo2.Indices {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern AutoNestedDataSetInfos IAutoDataSetInfo2.NestedDataSets {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [return: MarshalAs(UnmanagedType.Interface)]
        extern AutoDataSet IAutoDataSetInfo2.CreateDataSet();
        
        extern void IAutoDataSetInfo2.Restruct();
        
        extern void IAutoDataSetInfo2.CheckDateiBeschreibung();
        
        extern bool IAutoDataSetInfo2.isNested {
            get;
        }
        
        [return: MarshalAs(UnmanagedType.Interface)]
        extern AutoDataSet IAutoDataSetInfo2.CreateDataSetEx();
        
        /// <summary>
        /// IAutoDataSetInfo3 repeats the IAutoDataSetInfo2 members and adds the settable string
        /// properties and SetupTable below.
        /// </summary>
        extern IAutoApplication IAutoDataSetInfo3.Application {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern IAutoBase IAutoDataSetInfo3.Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern string IAutoDataSetInfo3.Name {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern string IAutoDataSetInfo3.OrgName {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern string IAutoDataSetInfo3.Bez {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
        }
        
        extern AutoFieldInfos IAutoDataSetInfo3.Fields {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern AutoIndexInfos IAutoDataSetInfo3.Indices {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern AutoNestedDataSetInfos IAutoDataSetInfo3.NestedDataSets {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        [return: MarshalAs(UnmanagedType.Interface)]
        extern AutoDataSet IAutoDataSetInfo3.CreateDataSet();
        
        extern void IAutoDataSetInfo3.Restruct();
        
        extern void IAutoDataSetInfo3.CheckDateiBeschreibung();
        
        extern bool IAutoDataSetInfo3.isNested {
            get;
        }
        
        [return: MarshalAs(UnmanagedType.Interface)]
        extern AutoDataSet IAutoDataSetInfo3.CreateDataSetEx();
        
        /// <summary>
        /// These string properties are the only read-write members of the class; each value crosses
        /// the boundary as a BSTR in both directions.
        /// </summary>
        extern string IAutoDataSetInfo3.SelektionsFelder {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        extern string IAutoDataSetInfo3.FreieSortierung {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        extern string IAutoDataSetInfo3.VorgabeFelder {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        extern string IAutoDataSetInfo3.VorgabeSortierungen {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        extern string IAutoDataSetInfo3.VolltextFelder {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        extern string IAutoDataSetInfo3.TabellenBeschreibung {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        extern string IAutoDataSetInfo3.AenderungsInfoFelder {
            [return: MarshalAs(UnmanagedType.BStr)]
            get;
            [param: In]
            [param: MarshalAs(UnmanagedType.BStr)]
            set;
        }
        
        /// <summary>
        /// The same HRESULT-style int as the public SetupTable, reached through the
        /// IAutoDataSetInfo3 vtable rather than by DispId.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Error)]
        extern int IAutoDataSetInfo3.SetupTable();
    }

    /// <summary>
    /// Implementing IEnumerable lets foreach run over the COM collection; the entries yielded by
    /// the enumerator are untyped objects, while the indexer returns them typed.
    /// </summary>
    [Guid("DEED36CA-2EB5-11D3-BA03-004005232B30")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class AutoDataSetInfosClass : IAutoDataSetInfos, AutoDataSetInfos, IEnumerable {
        
        /// <summary>
        /// DispId -4 is the standard member that yields a new enumerator. FRestricted marks
        /// it restricted, which hides it from scripting browsers. The custom marshaler wraps the
        /// returned IEnumVARIANT as an IEnumerator, which makes foreach work.
        /// </summary>
        [TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        [DispId(-4)]
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler" +
            ", CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d" +
            "50a3a")]
        public virtual extern IEnumerator GetEnumerator();
        
        /// <summary>
        /// SpecialName marks this as the accessor of a property that takes a Name argument, written
        /// as a method because C# has no named indexed properties; the result is a VARIANT handed
        /// back as object, so callers must cast it.
        /// </summary>
        [SpecialName]
        [DispId(2)]
        [return: MarshalAs(UnmanagedType.Struct)]
        public virtual extern object get_Values([In, MarshalAs(UnmanagedType.BStr)] string Name);
        
        /// <summary>
        /// Item is the default member, so callers write DataSetInfos("Mandant") and get the typed
        /// AutoDataSetInfo back without a cast.
        /// </summary>
        [DispId(0)]
        public virtual extern AutoDataSetInfo this[[In, MarshalAs(UnmanagedType.BStr)] string Name] {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
    }

    /// <summary>
    /// Wraps a COM document object; the public externs cover all shown operations, while the
    /// explicit members map them onto IAutoDokument and IAutoDokument2.
    /// </summary>
    [Guid("2259F11D-5879-4C17-A94E-EF64A8486E81")]
    [ClassInterface(ClassInterfaceType.None)]
    [ComImport()]
    public class AutoDokumentClass : IAutoDokument3, AutoDokument, IAutoDokument, IAutoDokument2 {
        
        /// <summary>
        /// Append, Edit and Post are separate calls on the COM object, so a caller chooses Append
        /// or Edit and then commits with Post.
        /// </summary>
        [DispId(1)]
        public virtual extern void Append();
        
        [DispId(3)]
        public virtual extern void Edit();
        
        [DispId(4)]
        public virtual extern void Post();
        
        /// <summary>
        /// MasterData is passed as an interface pointer to an AutoDataSet the caller already holds.
        /// </summary>
        [DispId(5)]
        public virtual extern void InitDB([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet MasterData);
        
        /// <summary>
        /// ImportArt is the enum value sent by value with FileName as a BSTR.
        /// </summary>
        [DispId(6)]
        public virtual extern void SetDokData([In] DokumentImportArt ImportArt, [In, MarshalAs(UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// The stream goes in as an IUnknown reference; the [In] on this ref parameter means a
        /// replacement made by the callee is not copied back to the caller.
        /// </summary>
        [DispId(7)]
        public virtual extern void SetDokDataStream([In, MarshalAs(UnmanagedType.IUnknown)] ref object InputStream, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Ext);
        
        [DispId(8)]
        public virtual extern void GetDokData([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Marked In and Out, so the object the callee leaves in OutputStream is marshaled back
        /// into the caller's variable.
        /// </summary>
        [DispId(9)]
        public virtual extern void GetDokDataStream([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object OutputStream);
        
        /// <summary>
        /// Takes a file name like GetDokData but also returns a BSTR result, which the void
        /// GetDokData does not.
        /// </summary>
        [DispId(401)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetDokDataEx([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// Same In and Out stream handling as GetDokDataStream, plus a BSTR result.
        /// </summary>
        [DispId(402)]
        [return: MarshalAs(UnmanagedType.BStr)]
        public virtual extern string GetDokDataStreamEx([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object OutputStream);
        
        /// <summary>
        /// IAutoDokument exposes only Application, Parent, DataSet, Append, Edit, Post, InitDB and
        /// SetDokData; the stream and GetDokData calls first appear in IAutoDokument2.
        /// </summary>
        extern IAutoApplication IAutoDokument.Application {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern IAutoBase IAutoDokument.Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern void IAutoDokument.Append();
        
        /// <summary>
        /// DataSet is exposed only through the interfaces here, so a caller holding the class must
        /// cast to an interface to read it.
        /// </summary>
        extern AutoDataSet IAutoDokument.DataSet {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern void IAutoDokument.Edit();
        
        extern void IAutoDokument.Post();
        
        extern void IAutoDokument.InitDB([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet MasterData);
        
        extern void IAutoDokument.SetDokData([In] DokumentImportArt ImportArt, [In, MarshalAs(UnmanagedType.BStr)] string FileName);
        
        extern IAutoApplication IAutoDokument2.Application {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern IAutoBase IAutoDokument2.Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern void IAutoDokument2.Append();
        
        extern AutoDataSet IAutoDokument2.DataSet {
            [return: MarshalAs(UnmanagedType.Interface)]
            get;
        }
        
        extern void IAutoDokument2.Edit();
        
        extern void IAutoDokument2.Post();
        
        extern void IAutoDokument2.InitDB([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet MasterData);
        
        extern void IAutoDokument2.SetDokData([In] DokumentImportArt ImportArt, [In, MarshalAs(UnmanagedType.BStr)] string FileName);
        
        /// <summary>
        /// The stream members of IAutoDokument2 use the same In and In-Out rules as their public
        /// counterparts; the Ex variants have no explicit copy in this class.
        /// </summary>
        extern void IAutoDokument2.SetDokDataStream([In, MarshalAs(UnmanagedType.IUnknown)] ref object InputStream, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Ext);
        
        extern void IAutoDokument2.GetDokData([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        
        extern void IAutoDokument2.GetDokDataStream([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object OutputStream);
    }
}
