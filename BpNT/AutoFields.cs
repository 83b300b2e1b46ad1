/*
 * Declares COM interop interfaces for the server's field, index and nested data set objects, and a
 * few helpers, which .NET code calls through runtime-callable wrappers. IAutoField3 derives from
 * IAutoField but declares each inherited member again with new, keeping DispIds and order, because
 * the CLR builds a ComImport interface's vtable only from the members it declares itself. It then
 * appends CanAccess and AsDataString. The other interfaces declare no members: each pairs a GUID
 * with a base interface, and AutoWandeln and BpException also name a coclass so that new can
 * create the COM object. No state is kept on the .NET side.
 */
namespace BpNT
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    /// <summary>
    /// IAutoField4 repeats these members and adds the data stream members (601, 602).
    /// </summary>
    [ComImportAttribute()]
    [GuidAttribute("85DB61F1-058D-49C7-BC4D-87C1EBD66353")]
    [TypeLibTypeAttribute(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoField3 : IAutoField {
        
        #region Property Definition
        /// <summary>
        /// Application and Parent take DispIds 1000 and 1001, apart from the 1 to 20 range of the
        /// field members. The getter returns an interface pointer that the runtime wraps in an RCW,
        /// or null if the server returns a null pointer.
        /// </summary>
        [DispIdAttribute(1000)]
        new BpNT.IAutoApplication Application {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1000)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(1001)]
        new BpNT.IAutoBase Parent {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1001)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// Value crosses as a VARIANT (UnmanagedType.Struct). On set, a boxed int, double, string
        /// or DateTime becomes the matching variant type and null becomes VT_EMPTY. On get, the
        /// variant is unboxed back into an object.
        /// </summary>
        [DispIdAttribute(1)]
        new object Value {
            [return: MarshalAs(UnmanagedType.Struct)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            get ;
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(1)]
            [param: In()]
            [param: MarshalAs(UnmanagedType.Struct)]
            set ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(2)]
        new string Name {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(2)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(3)]
        new string Info {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(3)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// A bool on a COM interface method travels as VARIANT_BOOL, where true is -1 and false is
        /// 0. The marshaller converts in both directions, so callers only ever see true or false.
        /// </summary>
        [DispIdAttribute(4)]
        new bool AsBoolean {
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
        /// decimal is marshalled as CURRENCY, a 64-bit integer scaled by 10,000, so 12.3456 crosses
        /// as 123456. A fifth decimal place, or a magnitude above about 922 trillion, cannot be
        /// carried exactly.
        /// </summary>
        [DispIdAttribute(5)]
        new decimal AsCurrency {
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
        /// DateTime crosses as an OLE Automation DATE, a double that counts days and holds the time
        /// of day as a fraction, so a fraction of 0.75 means 18:00. The DateTime's Kind is not
        /// carried and comes back unspecified.
        /// </summary>
        [DispIdAttribute(6)]
        new System.DateTime AsDateTime {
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
        new double AsFloat {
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
        [DispIdAttribute(8)]
        new int AsInteger {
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
        /// The string crosses as a BSTR: null becomes a null BSTR and an empty string a zero-length
        /// one. On get, the marshaller copies the returned BSTR into a managed string and frees it.
        /// </summary>
        [DispIdAttribute(9)]
        new string AsString {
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
        /// <summary>
        /// AsVariant has the same VARIANT shape as Value, but DispId 10 instead of 1, so a
        /// late-bound caller reaches one or the other only by that ID.
        /// </summary>
        [DispIdAttribute(10)]
        new object AsVariant {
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
        new string Text {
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
        [DispIdAttribute(12)]
        new bool IsNull {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(12)]
            get ;
        }
        #endregion

        #region Method Definition
        /// <summary>
        /// Clear, like every member in this file, has no PreserveSig, so a failing HRESULT from the
        /// server is thrown as an exception, usually COMException, instead of being returned.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(13)]
        new void Clear() ;
        #endregion

        #region Property Definition
        [DispIdAttribute(14)]
        new bool IsCalcField {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(14)]
            get ;
        }
        #endregion

        #region Property Definition
        [DispIdAttribute(15)]
        new string FieldType {
            [return: MarshalAs(UnmanagedType.BStr)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(15)]
            get ;
        }
        #endregion

        #region Method Definition
        /// <summary>
        /// LoadImage and LoadMemo have the same shape, one BSTR file name in and nothing back, and
        /// differ only in DispId 16 against 17.
        /// </summary>
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(16)]
        new void LoadImage([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(17)]
        new void LoadMemo([In()] [MarshalAs(UnmanagedType.BStr)] string FileName) ;
        #endregion

        #region Method Definition
        /// <summary>
        /// GetEditObject passes the EditTyp enum as its underlying integer and returns an IAutoBase
        /// pointer. IAutoBase has no members, so the caller casts the result; the cast queries the
        /// object for the target IID and throws InvalidCastException if it is refused.
        /// </summary>
        [return: MarshalAs(UnmanagedType.Interface)]
        [MethodImplAttribute(MethodImplOptions.InternalCall)]
        [DispIdAttribute(18)]
        new BpNT.IAutoBase GetEditObject([In()] BpNT.EditTyp Typ) ;
        #endregion

        #region Property Definition
        [DispIdAttribute(19)]
        new BpNT.AutoFieldInfo FieldInfo {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(19)]
            get ;
        }
        #endregion

        #region Property Definition
        /// <summary>
        /// CanAccess and AsDataString carry no new modifier, unlike the redeclared members above.
        /// They occupy the last slots, so adding a member anywhere before them would shift their
        /// positions.
        /// </summary>
        [DispIdAttribute(20)]
        bool CanAccess {
            [MethodImplAttribute(MethodImplOptions.InternalCall)]
            [DispIdAttribute(20)]
            get ;
        }
        #endregion

        #region Property Definition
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
    }

    /// <summary>
    /// AutoField declares nothing and only fixes the GUID that a cast queries for; code typed as
    /// AutoField gets IAutoField5's members.
    /// </summary>
    [ComImport, Guid("0A813F89-8ADF-43B4-82AB-32798564292A")]
    public interface AutoField : IAutoField5
    {
    }

    /// <summary>
    /// AutoFields, AutoFieldInfo, AutoFieldInfos, AutoIndex, AutoIndices and AutoIndexInfos follow
    /// the same pattern: an empty interface with its own GUID over the matching IAuto interface.
    /// </summary>
    [ComImport, Guid("E82DA380-AEBA-11D2-B965-004005232B30")]
    public interface AutoFields : IAutoFields
    {
    }

    [ComImport, Guid("DEED36CC-2EB5-11D3-BA03-004005232B30")]
    public interface AutoFieldInfo : IAutoFieldInfo
    {
    }

    [ComImport, Guid("DEED36D0-2EB5-11D3-BA03-004005232B30")]
    public interface AutoFieldInfos : IAutoFieldInfos
    {
    }

    [ComImport, Guid("20319AA0-A702-11D2-B95E-004005232B30")]
    public interface AutoIndex : IAutoIndex
    {
    }

    [ComImport, Guid("E82DA385-AEBA-11D2-B965-004005232B30")]
    public interface AutoIndices : IAutoIndices
    {
    }

    [ComImport, Guid("DEED36DC-2EB5-11D3-BA03-004005232B30")]
    public interface AutoIndexInfos : IAutoIndexInfos
    {
    }

    /// <summary>
    /// The detail tables of the current record, by name (for example "BnkVb" of a Mandant).
    /// </summary>
    [ComImport, Guid("167F3C87-D0AD-47F2-A8AF-581F9E446619"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoNestedDataSets : IAutoBase
    {
        /// <summary>
        /// DispId 0 is DISPID_VALUE, the default member, so late-bound callers can index the object
        /// directly by name. The name goes in as a BSTR and the result comes back wrapped as
        /// AutoDataSet.
        /// </summary>
        [DispId(0)]
        AutoDataSet this[[In, MarshalAs(UnmanagedType.BStr)] string Name]
        {
            [return: MarshalAs(UnmanagedType.Interface)]
            [MethodImpl(MethodImplOptions.InternalCall), DispId(0)]
            get;
        }
    }

    /// <summary>
    /// AutoNestedDataSets has the same GUID as IAutoNestedDataSets, so casting to either queries
    /// the object for the same interface.
    /// </summary>
    [ComImport, Guid("167F3C87-D0AD-47F2-A8AF-581F9E446619")]
    public interface AutoNestedDataSets : IAutoNestedDataSets
    {
    }

    /// <summary>
    /// AutoNestedDataSetInfos derives only from IAutoBase and declares nothing, so on the .NET side
    /// it can be held and passed along, or used late-bound through dynamic, but not called
    /// early-bound.
    /// </summary>
    [ComImport, Guid("834A66FF-4E6E-44A2-803E-66B46A120137")]
    public interface AutoNestedDataSetInfos : IAutoBase
    {
    }

    /// <summary>
    /// CoClass(typeof(AutoWandelnClass)) lets C# compile new AutoWandeln() into creating an
    /// AutoWandelnClass instance and returning it as this interface.
    /// </summary>
    [ComImport, Guid("515B8AAB-85DF-4DF9-BF8E-F387B96E8869"), CoClass(typeof(AutoWandelnClass))]
    public interface AutoWandeln : IAutoWandeln2
    {
    }

    /// <summary>
    /// BpException is the type that LastErrorObj returns; its CoClass also allows one to be created
    /// directly with new BpException().
    /// </summary>
    [ComImport, Guid("A8699D65-F11B-4C0D-976D-887BEEBA85AA"), CoClass(typeof(BpExceptionClass))]
    public interface BpException : IBpException
    {
    }

    /// <summary>
    /// AutoDruckenLayoutGroup declares no members either, so its wrapper has to be cast or used
    /// late-bound before anything can be called on it.
    /// </summary>
    [ComImport, Guid("5E21534C-7AA2-4984-B3CC-DC981733277F")]
    public interface AutoDruckenLayoutGroup : IAutoBase
    {
    }

    /// <summary>
    /// The application variables that GetAppVar reads; their values are the suite's.
    /// </summary>
    public enum AppVariablen
    {
    }
}
