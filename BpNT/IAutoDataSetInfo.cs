/*
 * Declares the managed views of COM dual interfaces that describe a data set. They expose its
 * names, its field, index and nested-set collections, creation of a data set from the description,
 * restructuring, and later table-setup and change-info operations. The description interfaces form
 * a version chain in which each derives from the previous one and adds members. A collection
 * interface looks up descriptions by name and enumerates them. Every call goes through the
 * runtime's COM interop: strings cross as BSTRs, returned objects as interface pointers, and the
 * two coclass-linked interfaces let managed code create their classes with new.
 */
namespace BpNT
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// Dual and dispatchable, so a member can be reached through the vtable or late-bound through
    /// IDispatch by its DispId.
    /// </summary>
    [ComImport, Guid("CC2FDBD0-C4D0-4A56-AABD-DC5FC48513A9"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDataSetInfo : IAutoBase
    {
        /// <summary>
        /// 0x3e8 is 1000 and 0x3e9 is 1001. Later versions repeat these ids so that late-bound
        /// callers reach the same member on any version.
        /// </summary>
        [DispId(0x3e8)]
        IAutoApplication Application {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [DispId(0x3e9)]
        IAutoBase Parent {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        string Name {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        string OrgName {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        string Bez {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        AutoFieldInfos Fields {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        AutoIndexInfos Indices {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        AutoNestedDataSetInfos NestedDataSets {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(7)]
        AutoDataSet CreateDataSet();
        [DispId(8)]
        void Restruct();
        [DispId(9)]
        void CheckDateiBeschreibung();
        bool isNested {
        get;
    }
    }

    /// <summary>
    /// Redeclares inherited members with new because the runtime builds a COM interface's vtable
    /// only from members declared in that interface, in declaration order. The base members
    /// therefore come first, and the added CreateDataSetEx lands after them.
    /// </summary>
    [ComImport, Guid("76E5715F-FDFE-4374-87DA-32AC4F568E5E"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDataSetInfo2 : IAutoDataSetInfo
    {
        [DispId(0x3e8)]
        new IAutoApplication Application {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [DispId(0x3e9)]
        new IAutoBase Parent {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        new string Name {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        new string OrgName {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        new string Bez {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        new AutoFieldInfos Fields {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        new AutoIndexInfos Indices {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        new AutoNestedDataSetInfos NestedDataSets {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(7)]
        new AutoDataSet CreateDataSet();
        [DispId(8)]
        new void Restruct();
        [DispId(9)]
        new void CheckDateiBeschreibung();
        new bool isNested {
        get;
    }
        /// <summary>
        /// Added in this version under DispId 11, next to CreateDataSet's 7.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(11)]
        AutoDataSet CreateDataSetEx();
    }

    [ComImport, Guid("7F886CE9-813F-49FE-A68F-194EFD76C004"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDataSetInfo3 : IAutoDataSetInfo2
    {
        [DispId(0x3e8)]
        new IAutoApplication Application {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [DispId(0x3e9)]
        new IAutoBase Parent {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        new string Name {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        new string OrgName {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        new string Bez {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
    }
        new AutoFieldInfos Fields {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        new AutoIndexInfos Indices {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        new AutoNestedDataSetInfos NestedDataSets {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(7)]
        new AutoDataSet CreateDataSet();
        [DispId(8)]
        new void Restruct();
        [DispId(9)]
        new void CheckDateiBeschreibung();
        new bool isNested {
        get;
    }
        [return: MarshalAs(UnmanagedType.Interface)]
        [DispId(11)]
        new AutoDataSet CreateDataSetEx();
        /// <summary>
        /// The read/write string properties below marshal as BSTRs both ways. The setter argument
        /// is marked In, so it passes only from caller to callee.
        /// </summary>
        string SelektionsFelder {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        set;
    }
        string FreieSortierung {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        set;
    }
        string VorgabeFelder {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        set;
    }
        string VorgabeSortierungen {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        set;
    }
        string VolltextFelder {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        set;
    }
        string TabellenBeschreibung {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        set;
    }
        string AenderungsInfoFelder {
        [return: MarshalAs(UnmanagedType.BStr)]
        get;
        [param: In]
        [param: MarshalAs(UnmanagedType.BStr)]
        set;
    }
        /// <summary>
        /// The returned int is marshaled as an HRESULT-typed status, so callers read it as a code.
        /// Only a failing HRESULT from the call itself is turned into an exception.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Error)]
        [DispId(508)]
        int SetupTable();
    }

    [ComImport, Guid("4A25D1C1-6FF2-45DE-AED0-6C03259BB22F"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDataSetInfo4 : IAutoDataSetInfo3
    {
        [DispId(7)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new AutoDataSet CreateDataSet();
        [DispId(8)]
        new void Restruct();
        [DispId(9)]
        new void CheckDateiBeschreibung();
        [DispId(11)]
        [return: MarshalAs(UnmanagedType.Interface)]
        new AutoDataSet CreateDataSetEx();
        [DispId(508)]
        [return: MarshalAs(UnmanagedType.Error)]
        new int SetupTable();
        /// <summary>
        /// DateTime arguments cross as COM DATE values, and Area crosses as a BSTR.
        /// </summary>
        [DispId(601)]
        void OptimizeChangeInfo([In] System.DateTime Start, [In] System.DateTime End, [In, MarshalAs(UnmanagedType.BStr)] string Area);
    }

    /// <summary>
    /// Shares its GUID with IAutoDataSetInfo4, so it is the same COM interface. The CoClass
    /// attribute makes new AutoDataSetInfo() create an AutoDataSetInfoClass instance.
    /// </summary>
    [ComImport, Guid("4A25D1C1-6FF2-45DE-AED0-6C03259BB22F"), CoClass(typeof(AutoDataSetInfoClass))]
    public interface AutoDataSetInfo : IAutoDataSetInfo4
    {
    }

    [ComImport, Guid("F0FE88D5-6D65-46A0-9157-EC77664ADFD0"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDataSetInfos : IAutoBase, IEnumerable
    {
        /// <summary>
        /// DispId 0 marks the default member, so late-bound callers that index the collection
        /// directly reach this lookup by name.
        /// </summary>
        [DispId(0)]
        AutoDataSetInfo this[[In, MarshalAs(UnmanagedType.BStr)] string Name]
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
            get;
        }
        /// <summary>
        /// DispId -4 is the standard new-enumerator id. The custom marshaler wraps the returned COM
        /// enumerator as an IEnumerator, which is what lets foreach work over the collection.
        /// FRestricted hides the member from type-library browsers.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(-4), TypeLibFunc(TypeLibFuncFlags.FRestricted)]
        new IEnumerator GetEnumerator();
        /// <summary>
        /// Accessor of an indexed property named Values. C# cannot declare a named property that
        /// takes arguments, so it is called directly as a method, and the VARIANT result comes back
        /// as object.
        /// </summary>
        [SpecialName]
        [MethodImpl(MethodImplOptions.InternalCall), DispId(2)]
        [return: MarshalAs(UnmanagedType.Struct)]
        object get_Values([In, MarshalAs(UnmanagedType.BStr)] string Name);
    }

    /// <summary>
    /// Same pattern as AutoDataSetInfo: the GUID matches IAutoDataSetInfos, and new
    /// AutoDataSetInfos() creates an AutoDataSetInfosClass instance.
    /// </summary>
    [ComImport, Guid("F0FE88D5-6D65-46A0-9157-EC77664ADFD0"), CoClass(typeof(AutoDataSetInfosClass))]
    public interface AutoDataSetInfos : IAutoDataSetInfos
    {
    }
}
