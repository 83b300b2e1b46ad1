/*
 * Declares the managed view of a COM document object as a dual interface for append, edit, post,
 * database setup and file import. A second version repeats those members and adds stream and file
 * members at DispIds 7 to 9. A coclass interface lets callers create the object directly.
 */
namespace BpNT
{
    using System;
    using System.Collections;
    using System.Runtime.CompilerServices;
    using System.Runtime.InteropServices;

    [ComImport, Guid("93E9C6F6-38C4-4A7C-8BCD-3828D8AB9359"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDokument : IAutoBase
    {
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
        [DispId(1)]
        void Append();
        AutoDataSet DataSet {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [DispId(3)]
        void Edit();
        [DispId(4)]
        void Post();
        [DispId(5)]
        void InitDB([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet MasterData);
        [DispId(6)]
        void SetDokData([In] DokumentImportArt ImportArt, [In, MarshalAs(UnmanagedType.BStr)] string FileName);
    }

    /// <summary>
    /// The inherited members are declared again with new and the same DispIds because a ComImport
    /// interface takes its vtable layout only from its own members, in order. The three additions
    /// must stay after them.
    /// </summary>
    [ComImport, Guid("E72816AE-F064-4518-8361-01328A120C90"), TypeLibType(TypeLibTypeFlags.FDual | TypeLibTypeFlags.FDispatchable)]
    public interface IAutoDokument2 : IAutoDokument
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
        [DispId(1)]
        new void Append();
        new AutoDataSet DataSet {
        [return: MarshalAs(UnmanagedType.Interface)]
        get;
    }
        [DispId(3)]
        new void Edit();
        [DispId(4)]
        new void Post();
        [DispId(5)]
        new void InitDB([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet MasterData);
        [DispId(6)]
        new void SetDokData([In] DokumentImportArt ImportArt, [In, MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// InputStream crosses by ref as a raw IUnknown, and Name and Ext travel as separate BSTRs.
        /// </summary>
        [DispId(7)]
        void SetDokDataStream([In, MarshalAs(UnmanagedType.IUnknown)] ref object InputStream, [In, MarshalAs(UnmanagedType.BStr)] string Name, [In, MarshalAs(UnmanagedType.BStr)] string Ext);
        [DispId(8)]
        void GetDokData([In, MarshalAs(UnmanagedType.BStr)] string FileName);
        /// <summary>
        /// OutputStream is In and Out, so the caller's object is sent and the server's returned
        /// object replaces it.
        /// </summary>
        [DispId(9)]
        void GetDokDataStream([In, Out, MarshalAs(UnmanagedType.IUnknown)] ref object OutputStream);
    }

    /// <summary>
    /// CoClass lets C# code write new AutoDokument() to create an AutoDokumentClass instance.
    /// </summary>
    [ComImport, Guid("C1CD9B68-815E-4E63-8CDB-97F6123EC97D"), CoClass(typeof(AutoDokumentClass))]
    public interface AutoDokument : IAutoDokument3
    {
    }
}
