/*
 * Declares the managed views of a COM automation server's field, field-description, image and
 * index objects, so .NET code can call them through the vtable or through IDispatch. Each
 * interface is ComImport with a fixed GUID, and every member is InternalCall. The runtime forwards
 * each call to the native object and converts strings to BSTR, object to VARIANT or IUnknown,
 * decimal to CY and bool to VARIANT_BOOL on the way. The collection interfaces return their items
 * through a name indexer or an enumerator. A caller reaches a newer view such as IAutoField5 by
 * casting, which issues QueryInterface for that GUID and throws InvalidCastException if the object
 * does not support it.
 */
namespace BpNT {
    using System;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.CustomMarshalers;
    using System.Collections;
    using System.Runtime.InteropServices.ComTypes;
    
    
    /// <summary>
    /// FDual plus FDispatchable means callers can bind through the vtable or
    /// through IDispatch. For a ComImport interface the vtable slots come from this interface's own
    /// members in declaration order. Inherited .NET members are not laid out again, which is why
    /// base members are repeated here. Reordering, inserting or removing a member shifts every
    /// later slot and sends calls to the wrong native method.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("ADECF363-A428-4719-A331-B8D215F5D31A")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoField4 : BpNT.IAutoField3 {
        
        #region Property Definition
        /// <summary>
        /// Application and Parent use dispatch ids 1000 and 1001, outside the 1 to 20 block used by
        /// the field's own value members. IAutoFieldInfo declares the same pair under the same ids.
        /// </summary>
        [DispIdAttribute(1000)]
        BpNT.IAutoApplication Application {
            // MarshalAs Interface makes the runtime wrap the returned pointer in a COM wrapper
            // typed as the declared interface. A null pointer comes back as null.
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1000)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(1001)]
        BpNT.IAutoBase Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1001)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// Value and AsVariant both travel as a VARIANT because object is marked
        /// UnmanagedType.Struct. A boxed int goes out as VT_I4, a string as VT_BSTR and null as
        /// VT_EMPTY. They keep separate dispatch ids, 1 and 10, because late-bound callers bind to
        /// each number.
        /// </summary>
        [DispIdAttribute(1)]
        object Value {
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            get ;
            // In marks the setter argument as one-way, so nothing the native side writes into it
            // is copied back to the managed value.
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// Name, Info and FieldType have only getters. The marshaler copies each returned BSTR into
        /// a managed string and then frees the native one.
        /// </summary>
        [DispIdAttribute(2)]
        string Name {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(3)]
        string Info {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(3)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// In a COM interface method, bool marshals as VARIANT_BOOL by default, where true is -1
        /// and false is 0. Any nonzero value the server returns reads as true.
        /// </summary>
        [DispIdAttribute(4)]
        bool AsBoolean {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            [param: In()]
            set ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// Currency marshals decimal as CY, a 64-bit integer scaled by 10,000, so 12.3456m travels
        /// as 123456. Only four decimal places fit, and the magnitude is limited to about
        /// 922,337,203,685,477.5807.
        /// </summary>
        [DispIdAttribute(5)]
        decimal AsCurrency {
            [return: MarshalAs(UnmanagedType.Currency)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Currency)]
            set ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// DateTime has no MarshalAs, so it travels as an OLE Automation DATE. That is a double
        /// counting whole days, with the time of day as the fraction, so .5 is noon and .25 is
        /// 06:00.
        /// </summary>
        [DispIdAttribute(6)]
        System.DateTime AsDateTime {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            [param: In()]
            set ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(7)]
        double AsFloat {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(7)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(7)]
            [param: In()]
            set ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// AsInteger is a 32-bit signed int, so it can only carry values from -2,147,483,648 to
        /// 2,147,483,647. Wider numbers need AsFloat, AsCurrency or a VARIANT member.
        /// </summary>
        [DispIdAttribute(8)]
        int AsInteger {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(8)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(8)]
            [param: In()]
            set ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// AsString and Text are separate read-write BSTR properties with ids 9 and 11. On a set,
        /// the marshaler allocates a BSTR for the call and frees it afterwards, so by COM rules the
        /// server has to copy any string it keeps.
        /// </summary>
        [DispIdAttribute(9)]
        string AsString {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(9)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(9)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(10)]
        object AsVariant {
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(10)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(10)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(11)]
        string Text {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(11)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(11)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// IsNull has no setter, so assigning it does not compile. Clear, at id 13, is the
        /// interface's own call for emptying a field.
        /// </summary>
        [DispIdAttribute(12)]
        bool IsNull {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(12)]
            get ;
        }
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(13)]
        void Clear() ;
        #endregion

        #region Property Definition
        [DispIdAttribute(14)]
        bool IsCalcField {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(14)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(15)]
        string FieldType {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(15)]
            get ;
        }
        #endregion

        #region Method Definition
        /// <summary>
        /// LoadImage and LoadMemo pass a path as an input BSTR and return nothing. PreserveSig is
        /// not set, so a failing HRESULT from the server is thrown as a COMException or a mapped
        /// .NET exception instead of being returned.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(16)]
        void LoadImage([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(17)]
        void LoadMemo([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        /// <summary>
        /// GetEditObject returns the general IAutoBase, with the EditTyp enum passed as its
        /// underlying integer. Casting the result to a narrower interface issues QueryInterface,
        /// which can fail with InvalidCastException.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(18)]
        BpNT.IAutoBase GetEditObject([In()] BpNT.EditTyp Typ) ;
        #endregion

        #region Property Definition
        /// <summary>
        /// The declared type is the AutoFieldInfo class rather than an interface, but the value is
        /// still received as an interface pointer and wrapped for the caller.
        /// </summary>
        [DispIdAttribute(19)]
        BpNT.AutoFieldInfo FieldInfo {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(19)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(20)]
        bool CanAccess {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(20)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// AsDataString uses id 501 and the stream members use 601 and 602, separate numeric blocks
        /// from the value members. Late-bound callers must use these exact numbers.
        /// </summary>
        [DispIdAttribute(501)]
        string AsDataString {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(501)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(501)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.BStr)]
            set ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// IndexerName gives this two-argument indexer the metadata name AsDataStream. C# reads it
        /// as field[fileName, extension], while reflection and other .NET languages see a
        /// parameterized property called AsDataStream. The getter returns a raw IUnknown as object,
        /// which the caller casts to the stream interface it expects.
        /// </summary>
        [IndexerNameAttribute("AsDataStream")]
        [DispIdAttribute(601)]
        object this[[MarshalAs(UnmanagedType.BStr)] string FileName, [MarshalAs(UnmanagedType.BStr)] string FileExtension] {
            [return: MarshalAs(UnmanagedType.IUnknown)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(601)]
            get ;
        }
        #endregion

        #region Method Definition
        /// <summary>
        /// GetAsDataStream returns three results through out parameters: two BSTRs, which the
        /// marshaler copies and frees, and an IUnknown. The IUnknown is wrapped in an object that
        /// holds a COM reference until it is released or collected.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(602)]
        void GetAsDataStream([MarshalAs(UnmanagedType.BStr)] out string FileName, [MarshalAs(UnmanagedType.BStr)] out string FileExtension, [MarshalAs(UnmanagedType.IUnknown)] out object OutputStream) ;
        #endregion
    }
    
    /// <summary>
    /// These redeclarations carry no new modifier, so they hide the inherited members. A call
    /// through an IAutoField5 reference uses this interface's slots, and a call through IAutoField4
    /// uses that interface's. Ids 13, 16, 17, 18 and 602 keep their old meaning for late-bound
    /// callers; only id 701 is new.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("0A813F89-8ADF-43B4-82AB-32798564292A")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoField5 : IAutoField4 {
        
        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(13)]
        void Clear() ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(16)]
        void LoadImage([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(17)]
        void LoadMemo([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(18)]
        BpNT.IAutoBase GetEditObject([In()] BpNT.EditTyp Typ) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(602)]
        void GetAsDataStream([MarshalAs(UnmanagedType.BStr)] out string FileName, [MarshalAs(UnmanagedType.BStr)] out string FileExtension, [MarshalAs(UnmanagedType.IUnknown)] out object OutputStream) ;
        #endregion

        #region Method Definition
        /// <summary>
        /// GetAsDataStreamEx has the three outputs of GetAsDataStream, plus an input
        /// AllowReferenceOutput appended last as a VARIANT_BOOL. Code holding only an IAutoField4
        /// reference must cast to IAutoField5 first, and that cast fails on objects that do not
        /// answer this GUID.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(701)]
        void GetAsDataStreamEx([MarshalAs(UnmanagedType.BStr)] out string FileName, [MarshalAs(UnmanagedType.BStr)] out string FileExtension, [MarshalAs(UnmanagedType.IUnknown)] out object OutputStream, [In()] bool AllowReferenceOutput) ;
        #endregion
    }
    
    /// <summary>
    /// IAutoFieldInfo exposes only read-only descriptive properties and no value, and it numbers
    /// its own ids from 1. Name is id 1 here but id 2 on IAutoField4, so ids cannot be reused
    /// across the two interfaces.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("DEED36CC-2EB5-11D3-BA03-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoFieldInfo : BpNT.IAutoBase {
        
        #region Property Definition
        [DispIdAttribute(1000)]
        BpNT.IAutoApplication Application {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1000)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(1001)]
        BpNT.IAutoBase Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1001)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(1)]
        string Name {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(2)]
        string Info {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// Art returns the FeldDefArt enum marshaled as its underlying integer. A number the enum
        /// does not name still arrives unchanged as that number.
        /// </summary>
        [DispIdAttribute(3)]
        FeldDefArt Art {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(3)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(4)]
        string FieldType {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(4)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(5)]
        bool IsCalcField {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(5)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// IsImport, IsExport and IsGrid are read-only flags at ids 6 to 8, each received as a
        /// VARIANT_BOOL.
        /// </summary>
        [DispIdAttribute(6)]
        bool IsImport {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(6)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(7)]
        bool IsExport {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(7)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(8)]
        bool IsGrid {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(8)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// Size arrives as a 32-bit int and ValidChars as a BSTR copied into a managed string;
        /// neither has a setter.
        /// </summary>
        [DispIdAttribute(9)]
        int Size {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(9)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(10)]
        string ValidChars {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(10)]
            get ;
        }
        #endregion
    }
    
    /// <summary>
    /// IAutoFieldInfos declares no indexer and no count, so managed callers reach its items only
    /// through foreach. Each item arrives as object and must be cast.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("DEED36D0-2EB5-11D3-BA03-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoFieldInfos : BpNT.IAutoBase, System.Collections.IEnumerable {
        
        #region Method Definition
        /// <summary>
        /// Dispatch id -4 is DISPID_NEWENUM, under which the server returns an IEnumVARIANT that
        /// EnumeratorToEnumVariantMarshaler wraps as an IEnumerator, so foreach works. FRestricted
        /// hides the member from type browsers, and new replaces IEnumerable.GetEnumerator so that
        /// this marshaled version is the one called.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral" +
            ", PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(-4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator() ;
        #endregion
    }
    
    [ComImportAttribute()]
    [GuidAttribute("E82DA380-AEBA-11D2-B965-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoFields : IAutoBase, System.Collections.IEnumerable {
        
        #region Property Definition
        /// <summary>
        /// Item is the default member, so callers write Fields("Nr") or Fields.Item("Nr") and
        /// get the typed AutoField back.
        /// </summary>
        [DispIdAttribute(0)]
        AutoField this[[In()] [MarshalAs(UnmanagedType.BStr)] string Name] {
            // The name goes in as a BSTR, the match is made on the server, and the returned
            // interface pointer is wrapped as AutoField. A failing HRESULT for a lookup is raised
            // as an exception.
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(0)]
            get ;
        }
        #endregion
        
        #region Method Definition
        /// <summary>
        /// Each VARIANT the native enumerator yields becomes an object. One holding an interface
        /// arrives as a COM wrapper, which the caller casts to the field interface it needs.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral" +
            ", PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(-4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator() ;
        #endregion
    }
    
    /// <summary>
    /// IAutoImage numbers its own ids from 4 and pairs each load with a save for three targets: a
    /// file, a file with an explicit ImageType, and a stream. Only the Ex variants and
    /// LoadFromStream carry a format argument.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("E9B55431-59A1-11D5-B08B-00C026283F7F")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoImage : BpNT.IAutoBase {
        
        #region Method Definition
        /// <summary>
        /// Clear and Save take no arguments and return nothing; errors surface only as thrown
        /// exceptions.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(4)]
        void Clear() ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(5)]
        void Save() ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(6)]
        void LoadFromFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(7)]
        void LoadFromFileEx([In()] [MarshalAs(UnmanagedType.BStr)] string FileName, [In()] BpNT.ImageType FileType) ;
        #endregion

        #region Method Definition
        /// <summary>
        /// Streams are passed as IUnknown. For a COM wrapper, the marshaler hands over the
        /// underlying native pointer; for a plain managed object, it creates a COM-callable
        /// wrapper. The StreamType enum travels as its underlying integer.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(8)]
        void LoadFromStream([In()] [MarshalAs(UnmanagedType.IUnknown)] object Stream, [In()] BpNT.ImageType StreamType) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(9)]
        void SaveToFile([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(10)]
        void SaveToFileEx([In()] [MarshalAs(UnmanagedType.BStr)] string FileName, [In()] BpNT.ImageType FileType) ;
        #endregion

        #region Method Definition
        /// <summary>
        /// SaveToStream takes no format argument, while SaveToStreamEx adds an ImageType after the
        /// stream, matching the order LoadFromStream uses.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(11)]
        void SaveToStream([In()] [MarshalAs(UnmanagedType.IUnknown)] object Stream) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(12)]
        void SaveToStreamEx([In()] [MarshalAs(UnmanagedType.IUnknown)] object Stream, [In()] BpNT.ImageType StreamType) ;
        #endregion
    }
    
    /// <summary>
    /// IAutoIndex declares one member of its own, Select at id 4, which takes no arguments and
    /// returns nothing.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("20319AA0-A702-11D2-B95E-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoIndex : BpNT.IAutoBase {
        
        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(4)]
        void Select() ;
        #endregion
    }
    
    /// <summary>
    /// IAutoIndexFieldInfos, IAutoIndexFields and IAutoIndexInfos declare only GetEnumerator, so
    /// iteration is their sole managed access path. Each element comes back as object.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("DEED36E0-2EB5-11D3-BA03-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoIndexFieldInfos : BpNT.IAutoBase, System.Collections.IEnumerable {
        
        #region Method Definition
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral" +
            ", PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(-4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator() ;
        #endregion
    }
    
    [ComImportAttribute()]
    [GuidAttribute("E82DA389-AEBA-11D2-B965-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoIndexFields : BpNT.IAutoBase, System.Collections.IEnumerable {
        
        #region Method Definition
        /// <summary>
        /// This uses the same DISPID_NEWENUM pattern as the other collections. A server HRESULT
        /// failure while creating the enumerator is thrown when foreach starts, before any item is
        /// read.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral" +
            ", PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(-4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator() ;
        #endregion
    }
    
    [ComImportAttribute()]
    [GuidAttribute("DEED36DC-2EB5-11D3-BA03-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoIndexInfos : BpNT.IAutoBase, System.Collections.IEnumerable {
        
        #region Method Definition
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral" +
            ", PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(-4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator() ;
        #endregion
    }
    
    /// <summary>
    /// IAutoIndices pairs a name lookup at DISPID_VALUE with DISPID_NEWENUM enumeration, the same
    /// shape as IAutoFields but typed for indices.
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("E82DA385-AEBA-11D2-B965-004005232B30")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoIndices : BpNT.IAutoBase, System.Collections.IEnumerable {
        
        #region Property Definition
        /// <summary>
        /// Item is the default member, so callers write Indices("Hash") or Indices.Item("Hash") and
        /// get the typed AutoIndex back.
        /// </summary>
        [DispIdAttribute(0)]
        AutoIndex this[[In()] [MarshalAs(UnmanagedType.BStr)] string Name] {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(0)]
            get ;
        }
        #endregion
        
        #region Method Definition
        /// <summary>
        /// Enumerating here yields index objects as plain object values. Cast each one to
        /// IAutoIndex before calling Select.
        /// </summary>
        [return: MarshalAs(UnmanagedType.CustomMarshaler, MarshalType="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, C" +
            "ustomMarshalers, Version=2.0.0.0, Culture=neutral" +
            ", PublicKeyToken=b03f5f7f11d50a3a")]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(-4)]
        [TypeLibFuncAttribute(TypeLibFuncFlags.FRestricted)]
        new System.Collections.IEnumerator GetEnumerator() ;
        #endregion
    }
}
