/*
 * Declares managed views of a COM automation server's types, so .NET code can create its objects
 * and call them through runtime interop. There is a chain of four dual interfaces, each restating
 * its parent's members and adding one method, plus three coclass wrappers whose extern members the
 * runtime forwards to the native object, plus plain integer enums passed across the boundary. A
 * caller creates a wrapper with new, and the runtime calls CoCreateInstance with the class Guid.
 * Each call is then routed to the native method by vtable slot or by DispId, with strings
 * converted to BSTR on the way. Compiler warning 1591, raised for public members without XML doc
 * comments, is switched off here and restored after the namespace.
 */
#pragma warning disable 1591

namespace BpNT
{
    /// <summary>
    /// ComImport with this Guid makes the runtime QueryInterface for this IID when a COM object is
    /// cast to the interface. The cast throws InvalidCastException if the object refuses it. The
    /// TypeLibType flags mark it dual, so callers may bind early through vtable slots or late
    /// through IDispatch by DispId.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("9D34D2D4-A87D-4399-92DA-9BC3ACEE9053")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IAutoAppObject : IAutoBase
    {
        /// <summary>
        /// DispId 1000 is used for Application on every interface in this file, so a late-bound
        /// caller reaches the same member whichever interface it holds.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1000)]
        IAutoApplication Application
        {
            // The returned interface pointer is wrapped by the runtime in a callable wrapper;
            // MarshalAs Interface tells the marshaler to treat it as a COM interface, not a
            // variant.
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }
        
        /// <summary>
        /// Parent is typed only as IAutoBase; casting it to a richer interface triggers another
        /// QueryInterface, which throws if the object does not support it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1001)]
        IAutoBase Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get;
        }

        /// <summary>
        /// The result is an unsigned 32-bit value; a value such as 4000000000 stays positive here
        /// but turns negative if cast to int in an unchecked context.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        uint GetAppProcessId();
    }
    
    /// <summary>
    /// Restates every IAutoAppObject member with new, in the same order, before adding GetAppVar.
    /// COM interop builds a ComImport interface's slot layout from its own declarations, so these
    /// restated members fill the leading slots. Dropping or reordering them would shift GetAppVar
    /// and send early-bound calls to the wrong native method.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("05389CB7-7B52-4A8B-B769-C3E48D5B1EDC")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IAutoAppObject2 : IAutoAppObject
    {
        /// <summary>
        /// new only hides the base declaration for C#; the DispId and slot position are what must
        /// match the native interface.
        /// </summary>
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

        /// <summary>
        /// Kept at DispId 1 and in the same relative position as in the base interface so the slot
        /// order stays identical.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new uint GetAppProcessId();

        /// <summary>
        /// The AppVariablen argument crosses the boundary as its underlying integer; any integer
        /// cast to the enum is passed through unchanged, even one not named by a member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(301)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        int GetAppVar([System.Runtime.InteropServices.In] AppVariablen Variable);
    }
    
    /// <summary>
    /// Repeats the five members of IAutoAppObject2 in the same order and appends SetAccess, so
    /// SetAccess occupies the slot right after GetAppVar.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("BC825EA0-9B3B-444D-950F-5D4A561CDFCC")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IAutoAppObject3 : IAutoAppObject2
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

        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new uint GetAppProcessId();

        [System.Runtime.InteropServices.DispId(301)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new int GetAppVar([System.Runtime.InteropServices.In] AppVariablen Variable);

        /// <summary>
        /// FullPath is copied into a BSTR for the call; a null string is passed as a null BSTR.
        /// Kind is an unsigned 32-bit value with no checking on the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(401)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetAccess([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FullPath, [System.Runtime.InteropServices.In] uint Kind);
    }
    
    /// <summary>
    /// Repeats the six members of IAutoAppObject3 in the same order and appends SetDebugLLToFile as
    /// the last slot; a newer member must go after it to keep these slots where they are.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.Guid("BAB17188-E38E-443E-92B1-DBBE6B4B993B")]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FDual)]
    public interface IAutoAppObject4 : IAutoAppObject3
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

        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new uint GetAppProcessId();

        [System.Runtime.InteropServices.DispId(301)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new int GetAppVar([System.Runtime.InteropServices.In] AppVariablen Variable);

        [System.Runtime.InteropServices.DispId(401)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        new void SetAccess([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string FullPath, [System.Runtime.InteropServices.In] uint Kind);

        /// <summary>
        /// Through a COM interface a bool is marshaled as VARIANT_BOOL, so true arrives as -1 and
        /// false as 0.
        /// </summary>
        [System.Runtime.InteropServices.DispId(501)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        void SetDebugLLToFile([System.Runtime.InteropServices.In] bool aValue);
    }
    
    /// <summary>
    /// A ComImport class has no managed bodies: new on it creates the native object by this CLSID,
    /// and every extern member is forwarded by the runtime. ClassInterfaceType.None stops the
    /// runtime from generating an extra class interface, so only the listed interfaces are exposed.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("1DEBCD31-D00A-4840-BA6A-4AA85EF24FA8")]
    public class AutoVorgangPositionenClass : IAutoVorgangPositionen4, AutoVorgangPositionen
    {
        /// <summary>
        /// Public members serve any interface member with a matching signature that is not
        /// explicitly implemented further down. The explicit blocks below cover
        /// IAutoVorgangPositionen, 2 and 3, so calls through those interfaces use their own slots.
        /// Einheit and ArtNr travel as BSTRs; Menge as a double.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Add(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        /// <summary>
        /// Insert has the same parameter list as Add but a separate DispId, 3, so the two reach
        /// different native entries even though their managed signatures match.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Insert(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        /// <summary>
        /// Takes no arguments; whatever it acts on is held by the native object, not passed in.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void InsertZwischenSumme();
        
        /// <summary>
        /// Values is handed over as a single BSTR; its contents are not inspected or validated on
        /// the managed side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Format([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Values);
        
        /// <summary>
        /// The method has the same name as its return enum, which C# allows. The returned integer
        /// is cast to LieferbarStatus without checking, so a number with no named member still
        /// arrives as that number.
        /// </summary>
        [System.Runtime.InteropServices.DispId(6)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern LieferbarStatus LieferbarStatus();
        
        /// <summary>
        /// These StkListe methods each return a VARIANT_BOOL converted to bool, where any non-zero
        /// value becomes true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(7)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool StkListeAufrollen();
        
        [System.Runtime.InteropServices.DispId(8)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool StkListeEinrollen();
        
        [System.Runtime.InteropServices.DispId(9)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool StkListeAufloesen();
        
        [System.Runtime.InteropServices.DispId(10)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool StkListeAufloesenArtikel();
        
        [System.Runtime.InteropServices.DispId(11)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool StkListeAufloesenersteEbene();
        
        /// <summary>
        /// Returns nothing, so no outcome is reported to the caller through this call.
        /// </summary>
        [System.Runtime.InteropServices.DispId(12)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void ArtikelBezEinladen();
        
        /// <summary>
        /// Unlike ArtikelBezEinladen, this one returns a bool, converted from VARIANT_BOOL.
        /// </summary>
        [System.Runtime.InteropServices.DispId(13)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool ArtikelPreiseEinladen();
        
        /// <summary>
        /// Explicit implementations for IAutoVorgangPositionen: Application, Parent, DataSet, Add
        /// and Insert. They are reachable only through a reference typed as that interface, and
        /// their DispIds match the public members.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1000)]
        extern IAutoApplication IAutoVorgangPositionen.Application
        {
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(1001)]
        extern IAutoBase IAutoVorgangPositionen.Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        /// <summary>
        /// DataSet uses DispId 50009984 on all three versions of the interface; the value must stay
        /// the same as in the native type information. The result is wrapped as an AutoDataSet
        /// interface.
        /// </summary>
        [System.Runtime.InteropServices.DispId(50009984)]
        extern AutoDataSet IAutoVorgangPositionen.DataSet
        {
            [System.Runtime.InteropServices.DispId(50009984)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        /// <summary>
        /// A call through an IAutoVorgangPositionen reference lands here, while a call through the
        /// class lands on the public Add. Both carry DispId 2.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen.Add(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen.Insert(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        /// <summary>
        /// The IAutoVorgangPositionen2 set repeats the first interface's five members and adds
        /// InsertZwischenSumme, mirroring that interface's slot order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1000)]
        extern IAutoApplication IAutoVorgangPositionen2.Application
        {
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(1001)]
        extern IAutoBase IAutoVorgangPositionen2.Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(50009984)]
        extern AutoDataSet IAutoVorgangPositionen2.DataSet
        {
            [System.Runtime.InteropServices.DispId(50009984)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen2.Add(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen2.Insert(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        /// <summary>
        /// Present for version 2 and 3 only, matching the point at which it was added to the
        /// interface chain.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen2.InsertZwischenSumme();
        
        /// <summary>
        /// The IAutoVorgangPositionen3 set repeats version 2's members and adds Format as its last
        /// member.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1000)]
        extern IAutoApplication IAutoVorgangPositionen3.Application
        {
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(1001)]
        extern IAutoBase IAutoVorgangPositionen3.Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(50009984)]
        extern AutoDataSet IAutoVorgangPositionen3.DataSet
        {
            [System.Runtime.InteropServices.DispId(50009984)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen3.Add(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen3.Insert(
            [System.Runtime.InteropServices.In] double Menge, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Einheit, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string ArtNr);
        
        [System.Runtime.InteropServices.DispId(4)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen3.InsertZwischenSumme();

        /// <summary>
        /// Format is the only member here that version 3 adds over version 2; it shares DispId 5
        /// with the public Format.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern void IAutoVorgangPositionen3.Format([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string Values);
    }
    
    /// <summary>
    /// FHidden only hides the class from type library browsers; creating and calling it works the
    /// same. All four members are public and serve IAutoWait.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden)]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("9DF84F73-B967-11D4-AFF3-00C026283F7F")]
    public class AutoWaitClass : IAutoWait, AutoWait
    {
        /// <summary>
        /// No arguments and no result; each call is a single forwarded dispatch with nothing
        /// returned.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Add();
        
        /// <summary>
        /// s is passed as a BSTR; null becomes a null BSTR.
        /// </summary>
        [System.Runtime.InteropServices.DispId(2)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void AddString([System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string s);
        
        /// <summary>
        /// The VARIANT_BOOL result is converted so that any non-zero value is true.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool Abbruch();
        
        /// <summary>
        /// Max is a signed 32-bit value passed unchanged, including zero or negative numbers, and s
        /// goes across as a BSTR alongside it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern void Reset([System.Runtime.InteropServices.In] int Max, [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string s);
    }
    
    /// <summary>
    /// Exposes IAutoWandeln2 through public members and the older IAutoWandeln through explicit
    /// ones below. LastError is therefore only reachable through an IAutoWandeln reference.
    /// </summary>
    [System.Runtime.InteropServices.ComImport]
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    [System.Runtime.InteropServices.Guid("A847C4F3-4A23-4CA3-9C11-3F0EF858925D")]
    public class AutoWandelnClass : IAutoWandeln2, AutoWandeln
    {
        /// <summary>
        /// The eight arguments are positional for both vtable and IDispatch calls, so their order
        /// must match the native declaration. LieferDatum is marshaled as an OLE Automation DATE, a
        /// double counting days with the time of day as the fraction, so noon adds 0.5. The enum
        /// goes across as its integer.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        public virtual extern bool Wandeln(
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string VorgangNr, 
            [System.Runtime.InteropServices.In] int TargetVorgangArt, 
            [System.Runtime.InteropServices.In] bool LieferDatKz, 
            [System.Runtime.InteropServices.In] System.DateTime LieferDatum, 
            [System.Runtime.InteropServices.In] bool AzPaketeKz, 
            [System.Runtime.InteropServices.In] int AzPakete, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string VorgangNrNeu, 
            [System.Runtime.InteropServices.In] LieferMengeSchluessel LieferMgeSch);
        
        /// <summary>
        /// Takes exactly the same arguments as Wandeln but returns a BSTR, which the marshaler
        /// turns into a managed string and frees; a null BSTR comes back as null.
        /// </summary>
        [System.Runtime.InteropServices.DispId(3)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        public virtual extern string WandelnEx(
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string VorgangNr, 
            [System.Runtime.InteropServices.In] int TargetVorgangArt, 
            [System.Runtime.InteropServices.In] bool LieferDatKz, 
            [System.Runtime.InteropServices.In] System.DateTime LieferDatum, 
            [System.Runtime.InteropServices.In] bool AzPaketeKz, 
            [System.Runtime.InteropServices.In] int AzPakete, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string VorgangNrNeu, 
            [System.Runtime.InteropServices.In] LieferMengeSchluessel LieferMgeSch);
        
        /// <summary>
        /// Application and Parent keep DispIds 1000 and 1001 as in every other interface here, so
        /// late binding finds them by the same numbers.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1000)]
        extern IAutoApplication IAutoWandeln.Application
        {
            [System.Runtime.InteropServices.DispId(1000)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        [System.Runtime.InteropServices.DispId(1001)]
        extern IAutoBase IAutoWandeln.Parent
        {
            [System.Runtime.InteropServices.DispId(1001)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.Interface)]
            get; 
        }
        
        /// <summary>
        /// Same DispId 1 and parameter list as the public Wandeln; this copy exists so calls
        /// through an IAutoWandeln reference bind to that interface's own slot.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
        extern bool IAutoWandeln.Wandeln(
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string VorgangNr, 
            [System.Runtime.InteropServices.In] int TargetVorgangArt, 
            [System.Runtime.InteropServices.In] bool LieferDatKz, 
            [System.Runtime.InteropServices.In] System.DateTime LieferDatum, 
            [System.Runtime.InteropServices.In] bool AzPaketeKz, 
            [System.Runtime.InteropServices.In] int AzPakete, 
            [System.Runtime.InteropServices.In] [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string VorgangNrNeu, 
            [System.Runtime.InteropServices.In] LieferMengeSchluessel LieferMgeSch);
        
        /// <summary>
        /// Read-only BSTR property at DispId 4, converted to a managed string on each read. Because
        /// it is explicit, code holding only an AutoWandelnClass reference must cast to
        /// IAutoWandeln first.
        /// </summary>
        [System.Runtime.InteropServices.DispId(4)]
        extern string IAutoWandeln.LastError
        {
            [System.Runtime.InteropServices.DispId(4)]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get; 
        }
    }
    
    /// <summary>
    /// Enums cross the COM boundary as their integer values; the Guid identifies the enum in type
    /// information and does not change any value.
    /// </summary>
    [System.Runtime.InteropServices.Guid("149ACF5F-0D8D-4566-A1CD-C05A997B1B63")]
    public enum BuchungenZiel
    {
        /// <summary>
        /// Values are set explicitly to 0 through 3, so renaming or reordering the names here keeps
        /// the numbers the native side receives.
        /// </summary>
        Aufrag = 0,
        
        FiBu = 1,
        
        Lohn = 2,
        
        Kasse = 3,
    }
    
    /// <summary>
    /// No member has an explicit value, so each takes its position from zero. dsEdit is 2,
    /// dsBlockRead is 10 and dsInternalCalc is 11. Inserting a name before dsFilter would move
    /// dsFilter from 6 to 7 and change what the native side receives.
    /// </summary>
    [System.Runtime.InteropServices.Guid("1695A450-AA32-11D2-B963-004005232B30")]
    public enum DataSetState
    {
        dsInactive,
        
        dsBrowse,
        
        dsEdit,
        
        dsInsert,
        
        dsSetKey,
        
        dsCalcFields,
        
        dsFilter,
        
        dsNewValue,
        
        dsOldValue,
        
        dsCurValue,
        
        dsBlockRead,
        
        dsInternalCalc,
    }
    
    /// <summary>
    /// Explicit values 0 through 3; a new member needs an unused number such as 4 to avoid giving
    /// two names one value.
    /// </summary>
    [System.Runtime.InteropServices.Guid("C94A4BF4-5CAB-4B3C-94D9-E85E326E3F5D")]
    public enum DokumentImportArt
    {
        doiDatei = 0,
        
        doiOLE = 1,
        
        doiLink = 2,
        
        doiFileLink = 3,
    }
    
    /// <summary>
    /// Explicit values 0 through 4, passed as plain integers.
    /// </summary>
    [System.Runtime.InteropServices.Guid("EC5ADC71-339F-11D3-BA08-004005232B30")]
    public enum EditTyp
    {
        etTreeChecker = 0,
        
        etStrings = 1,
        
        etBetragGrp = 2,
        
        etRichText = 3,
        
        etImage = 4,
    }
    
    /// <summary>
    /// Explicit values 0 through 5; encNone is 0, which is also what a default-initialized field of
    /// this enum holds.
    /// </summary>
    [System.Runtime.InteropServices.Guid("771AA9D5-A1F4-4535-9798-3E60DFF9A175")]
    public enum EncodingType
    {
        encNone = 0,
        
        encAscii = 1,
        
        encAnsi = 2,
        
        encUtf8 = 3,
        
        encUnicodeLE = 4,
        
        encUnicodeBE = 5,
    }

	/// <summary>
	/// Single-member ComImport wrapper around IBpException; the order of the MethodImpl and DispId
	/// attributes below has no effect on the call.
	/// </summary>
	[System.Runtime.InteropServices.ComImport, System.Runtime.InteropServices.Guid("541139A3-A85A-4C2F-A1E5-2339115CE6D6"), System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
	public class BpExceptionClass : IBpException, BpException
	{
		/// <summary>
		/// DispId 204 is the number a late-bound caller uses; the call takes no arguments and
		/// returns nothing.
		/// </summary>
		[System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.InternalCall)]
		[System.Runtime.InteropServices.DispId(204)]
		public virtual extern void Reset();
	}

	/// <summary>
	/// Twenty-three members with explicit values from 0 to 22 and no gaps, so a new member would
	/// take 23 to stay unique.
	/// </summary>
	[System.Runtime.InteropServices.Guid("5B48E311-2ED7-11D3-BA03-004005232B30")]
    public enum FeldDefArt
    {
        fdaChar = 0,
        
        fdaByte = 1,
        
        fdaBoolean = 2,
        
        fdaSmallInt = 3,
        
        fdaAutoInc = 4,
        
        fdaInteger = 5,
        
        fdaSingle = 6,

        fdaDouble = 7,

        fdaDate = 8,

        fdaTime = 9,

        fdaDateTime = 10,

        fdaString = 11,

        fdaArray = 12,

        fdaBild = 13,

        fdaBlobTable = 14,

        fdaInfo = 15,

        fdaBlob = 16,

        fdaStringList = 17,

        fdaBpDataSet = 18,

        fdaTable = 19,

        fdaFilterBits = 20,

        fdaUnicodeString = 21,

        fdaGUID = 22,
    }
}

#pragma warning restore 1591
