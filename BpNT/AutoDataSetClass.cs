/*
 * Declares a .NET wrapper for a COM class in which every member is an extern whose body the
 * runtime supplies, so each call goes straight into the wrapped COM object and the .NET side holds
 * no fields or logic of its own. Public members carry dispatch numbers. Explicit implementations
 * expose the same operations through IAutoDataSet, IAutoDataSet2 to IAutoDataSet9, IAutoDataset10
 * and IAutoDataSet11 to IAutoDataSet13, and each set is reachable only through a reference of that
 * interface type. All of these views lead into one COM instance, so any state a call changes
 * inside that object is what calls through every other view see. The wrapper enforces no call
 * order, and strings travel as BSTR, object values as VARIANT and interface results as wrapped COM
 * pointers.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
namespace BpNT
{
	/// <summary>
	/// ComImport binds the class to the CLSID in the Guid attribute, so constructing it with new
	/// makes the runtime create that COM class. The class has to be registered on the machine; if
	/// it is not, the constructor throws a COMException carrying the class-not-registered HRESULT
	/// 0x80040154. ClassInterfaceType.None stops the runtime from generating a class interface, so
	/// COM clients see only the interfaces named in the declaration. Changing the GUID makes the
	/// wrapper create a different COM class, and the interface casts used below would then depend
	/// on whatever that class supports.
	/// </summary>
	[ComImport, Guid("189F4E92-A6F1-11d2-B95E-004005232B30"), ClassInterface(ClassInterfaceType.None)]
	public class AutoDataSetClass : IAutoDataSet14, AutoDataSet, IAutoDataSet, IAutoDataSet2, IAutoDataSet3, IAutoDataSet4, IAutoDataSet5, IAutoDataSet6, IAutoDataSet7, IAutoDataSet8, IAutoDataSet9, IAutoDataset10, IAutoDataSet11, IAutoDataSet12, IAutoDataSet13
	{
		/// <summary>
		/// Every extern here uses MethodImplOptions.InternalCall with MethodCodeType.Runtime, so
		/// the runtime's COM interop layer supplies the body and forwards the call to the wrapped
		/// COM object. PreserveSig is not set, so a failing HRESULT comes back as a thrown
		/// exception rather than as a return value. DispId 1 records this member's dispatch number,
		/// which has to agree with the COM type's own numbering for dispatch-based calls to reach
		/// the right member.
		/// </summary>
		[DispId(1), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void First();
		/// <summary>
		/// The order of attributes inside the brackets has no effect: DispId(2) written after
		/// MethodImpl means the same as DispId(2) written before it. The alternating orders across
		/// these members therefore carry no meaning. With no parameters and no result, the caller
		/// observes only one of two outcomes: a normal return, or an exception mapped from the
		/// HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(2)]
		public virtual extern void Last();
		/// <summary>
		/// Standard HRESULT mapping applies to this and every other member. For example, E_FAIL
		/// arrives as a COMException whose ErrorCode is -2147467259 (0x80004005), and E_INVALIDARG
		/// arrives as an ArgumentException. A caller that needs to tell failure kinds apart can
		/// catch COMException and compare its ErrorCode.
		/// </summary>
		[DispId(3), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void Prior();
		/// <summary>
		/// Dispatch numbers 1 through 10 follow the declaration order from First to ClearFields.
		/// From there on, the numbering no longer tracks position in the class. Anyone matching
		/// these members against the COM type should therefore go by each DispId value and never by
		/// the order of the lines.
		/// </summary>
		[DispId(4), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void Next();
		/// <summary>
		/// Nothing is passed across and nothing is returned, so any state this call relies on or
		/// changes lives entirely inside the COM object. The wrapper cannot report it except by
		/// throwing.
		/// </summary>
		[DispId(5), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void Edit();
		/// <summary>
		/// Construction creates the COM object, so no call can come before it exists. After
		/// Marshal.FinalReleaseComObject has been called on this wrapper, however, every member,
		/// this one included, throws InvalidComObjectException, because the wrapper no longer holds
		/// a COM pointer.
		/// </summary>
		[DispId(6), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void Append();
		/// <summary>
		/// Whatever order the COM object expects among Edit, Append, Insert, Post and Cancel is not
		/// encoded anywhere in this declaration. Each member is an independent forwarding call, and
		/// any rule about sequence is checked, if at all, on the COM side and reported through an
		/// HRESULT.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(7)]
		public virtual extern void Post();
		/// <summary>
		/// DispId 8 is part of the contiguous run from 1 to 10. The runtime sends no arguments and
		/// reads no result, and a failure surfaces as an exception raised at the point of the call.
		/// </summary>
		[DispId(8), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void Cancel();
		/// <summary>
		/// This is a void, parameterless call, so the wrapper cannot tell the caller what was
		/// affected. Any count or confirmation would have to be read afterwards through other
		/// members, such as the RecordCount or IsEmpty properties reached via an interface cast.
		/// </summary>
		[DispId(9), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void Delete();
		/// <summary>
		/// ClearFields is the last member of the contiguous 1 to 10 run. The next public member
		/// declared, Duplicate, jumps to DispId 18.
		/// </summary>
		[DispId(10), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void ClearFields();
		/// <summary>
		/// The result is marshalled as UnmanagedType.Interface. The runtime wraps a non-null
		/// pointer in a runtime callable wrapper typed as AutoDataSet and turns a null pointer into
		/// null. If the returned pointer belongs to a COM object that is already wrapped in this
		/// process, the existing wrapper is handed back. Reference equality with this instance is
		/// therefore possible, and by itself it does not show that a separate object was created.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[DispId(18), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern AutoDataSet Duplicate();
		/// <summary>
		/// Dispatch numbers 24 to 28 run in declaration order across SetRangeStart, SetRangeEnd,
		/// ApplyRange, CancelRange and SetKey. After that, 29 for GotoKey and 30 for GotoNearest
		/// continue the sequence.
		/// </summary>
		[DispId(24), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void SetRangeStart();
		/// <summary>
		/// No range values are passed in this call. Whatever bounds the COM object uses are set
		/// through other members, so the order of those calls matters only to the COM side, and the
		/// wrapper does not check it.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(25)]
		public virtual extern void SetRangeEnd();
		/// <summary>
		/// This is a parameterless void forwarder with DispId 26. A failure to apply anything can
		/// only come back as an exception, because the method has no return value to carry a
		/// status.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(26)]
		public virtual extern void ApplyRange();
		/// <summary>
		/// DispId 27 is the last of the parameterless range calls in the contiguous run. As with
		/// the others, state stays inside the COM object and is not mirrored in the wrapper.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(27)]
		public virtual extern void CancelRange();
		/// <summary>
		/// DispId 28 ends the contiguous block that begins at 24. The call carries no key values
		/// across; any values it works with are held by the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(28)]
		public virtual extern void SetKey();
		/// <summary>
		/// The bool result has no MarshalAs, so for a COM method the runtime reads it as
		/// VARIANT_BOOL. That is a 16-bit value in which true is -1 (0xFFFF) and false is 0, and
		/// the runtime converts any nonzero value to true. The flag is the COM object's only answer
		/// apart from an exception, so discarding it throws that answer away.
		/// </summary>
		[DispId(29), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool GotoKey();
		/// <summary>
		/// Unlike GotoKey, this method is void, so the caller gets no success flag back. Only an
		/// exception signals failure, and otherwise the outcome has to be read from the dataset's
		/// state afterwards.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(30)]
		public virtual extern void GotoNearest();
		/// <summary>
		/// Insert carries DispId 32 but is declared right after GotoNearest's 30, while 31 belongs
		/// to EditRangeEnd further down. This is a concrete case where line order and dispatch
		/// numbering differ.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(32)]
		public virtual extern void Insert();
		/// <summary>
		/// DispId 11 sits here, well below the numbers of its neighbours. The 10-to-11 continuity
		/// therefore spans members that are declared far apart.
		/// </summary>
		[DispId(11), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void PostNestedDataSet();
		/// <summary>
		/// DispId 21 is a parameterless void call. The wrapper performs no confirmation or guard of
		/// its own before forwarding, and whatever the COM object does happens as soon as the call
		/// is made.
		/// </summary>
		[DispId(21), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void DeleteTable();
		/// <summary>
		/// The BSTR result is copied into a managed string, and the runtime then frees the native
		/// BSTR. The caller owns no native memory and needs no cleanup for the returned text.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(23), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern string GetInfoString();
		/// <summary>
		/// EditRangeEnd holds DispId 31, while EditRangeStart below holds 35. In this pair the end
		/// member is numbered before the start member, which again shows that names and line order
		/// do not predict dispatch numbers.
		/// </summary>
		[DispId(31), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void EditRangeEnd();
		/// <summary>
		/// DispId 35 follows 32, and the numbers 33 and 34 appear on no member in this class. Like
		/// its partner, the call takes nothing and returns nothing.
		/// </summary>
		[DispId(35), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void EditRangeStart();
		/// <summary>
		/// The bool comes back as a VARIANT_BOOL, so -1 from the COM side reads as true and 0 reads
		/// as false. The wrapper does not cache the answer, so each call asks the COM object again.
		/// </summary>
		[DispId(36), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool IsRanged();
		/// <summary>
		/// DispId 37 is a parameterless void call that forwards without inspecting any state.
		/// </summary>
		[DispId(37), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void EditKey();
		/// <summary>
		/// The argument travels as a COM interface pointer. A COM-backed AutoDataSet hands over its
		/// own pointer, while a managed object implementing AutoDataSet is exposed through a COM
		/// callable wrapper. A null argument passes a null pointer, and how that is treated is
		/// decided by the COM object. The signature also allows passing this very instance, or one
		/// obtained from Duplicate.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(43)]
		public virtual extern bool GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		/// <summary>
		/// The DateTime arguments have no MarshalAs, so they travel as COM DATE values. A DATE is a
		/// double whose integer part counts days and whose fraction is the time of day, so six
		/// hours is 0.25. The conversion keeps at most whole milliseconds, and DateTime.Kind is not
		/// carried at all. The two string arguments are copied into BSTRs that are freed after the
		/// call, and a null string is sent as a null BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(39)]
		public virtual extern void SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		/// <summary>
		/// StartTransaction returns nothing, so a refusal from the COM object can only arrive as an
		/// exception. TryStartTransaction, below, has a bool result for that purpose.
		/// </summary>
		[DispId(40), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void StartTransaction();
		/// <summary>
		/// Commit has DispId 41. Rollback, next, jumps to 44. The wrapper keeps no record of
		/// whether a transaction was started, so pairing these calls is left to the caller and the
		/// COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(41)]
		public virtual extern void Commit();
		/// <summary>
		/// DispId 44 follows Commit's 41 in the declaration, even though the numbers differ by
		/// three.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(44)]
		public virtual extern void Rollback();
		/// <summary>
		/// The bool result is read as a VARIANT_BOOL. This lets the COM object report false without
		/// raising an error, while a failing HRESULT still throws as it does for every other
		/// member.
		/// </summary>
		[DispId(45), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool TryStartTransaction();
		/// <summary>
		/// DispId 48 is declared before DeleteAll's 47 and after TryStartTransaction's 45, so the
		/// numbers around it are not in declaration order.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(48)]
		public virtual extern void TransactionCorrupted();
		/// <summary>
		/// DispId 47 is a void, parameterless call. The wrapper passes nothing that could limit its
		/// scope, so any scope is decided by the COM object's current state.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(47)]
		public virtual extern void DeleteAll();
		/// <summary>
		/// Both bool parameters travel as VARIANT_BOOL, so true crosses as -1 and false as 0. The
		/// bool result comes back the same way. aMeld and aIgnoreWarnings are independent flags,
		/// and the wrapper does not validate any combination of them.
		/// </summary>
		[DispId(46), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		/// <summary>
		/// dbLockType is an enum and crosses as its underlying integer. C# allows any integer to be
		/// cast to the enum, so an undefined value such as (dbLockType)99 still arrives unchanged,
		/// and only the COM side can reject it.
		/// </summary>
		[DispId(50), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void LockTable([In] dbLockType LockType);
		/// <summary>
		/// The wrapper keeps no record of which lock types were requested through LockTable. If the
		/// COM object expects every lock to be matched by an unlock of the same type, the caller
		/// has to track that itself.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(51)]
		public virtual extern void UnlockTable([In] dbLockType LockType);
		/// <summary>
		/// The capital L in UnLockTableAll is part of this member's name, unlike UnlockTable above.
		/// C# member lookup is case-sensitive, so callers must write the name exactly as declared.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(52)]
		public virtual extern void UnLockTableAll();
		/// <summary>
		/// DispId 53 returns a VARIANT_BOOL read as bool. Apart from an exception, that flag is the
		/// call's only result.
		/// </summary>
		[DispId(53), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool MoveFromToHistory();
		/// <summary>
		/// Here DispId and the BStr return marshalling are given in separate attribute sections, in
		/// the opposite order from GetInfoString. Both forms apply the same attributes. The
		/// returned BSTR is copied into a managed string and then freed.
		/// </summary>
		[DispId(54), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.BStr)]
		public virtual extern string DbFindNextNum();
		/// <summary>
		/// At this point the dispatch numbers leave the low band and jump to 201. The members that
		/// follow use 901, 1002 and then blocks starting at 1101, 1201, 1301, 1401 and 1501.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(201), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern string IDString();
		/// <summary>
		/// Two separate native strings are involved in this call. The VgbNr argument is copied into
		/// a BSTR that is freed after the call, and the BSTR result is copied into a new managed
		/// string and then freed. The input and the output never share storage.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[DispId(901), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern string SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		/// <summary>
		/// The single DateTime is sent as a COM DATE value, with at most millisecond precision and
		/// no DateTimeKind. The method is numbered 1002, while SetupNr just above is numbered 901.
		/// </summary>
		[DispId(1002), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void SetupLtzAendDat([In] DateTime LtzAend);
		/// <summary>
		/// The numbers 1101 to 1105 cover the five members declared from here to CachedNext. They
		/// are not assigned in declaration order: the end call is 1102 although it is declared
		/// third, and the read-on call is 1103 although it is declared second.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1101)]
		public virtual extern void StartSnapShotTransaction();
		/// <summary>
		/// DispId 1103 is declared before EndSnapShotTransaction, which is 1102. Whatever mode this
		/// call turns on lives inside the COM object and stays until a later call changes it; the
		/// wrapper tracks none of it.
		/// </summary>
		[DispId(1103), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void CachedOptimumReadOn();
		/// <summary>
		/// DispId 1102 is declared after the 1103 member. Nothing in the wrapper links this call to
		/// StartSnapShotTransaction, so any pairing between the two is the caller's duty.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1102)]
		public virtual extern void EndSnapShotTransaction();
		/// <summary>
		/// DispId 1104 is a parameterless void forwarder. The runtime passes no flag, so the mode
		/// it sets is fixed by which of the On and Off members the caller invokes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1104)]
		public virtual extern void CachedOptimumReadOff();
		/// <summary>
		/// DispId 1105 is the last of the 1100 block. It is a separate method from Next, with its
		/// own dispatch number, so each can behave differently inside the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1105)]
		public virtual extern void CachedNext();
		/// <summary>
		/// The search text is copied into a BSTR exactly as given. The wrapper does no escaping,
		/// trimming or pattern checking, so the COM object alone interprets every character, and a
		/// null string is sent as a null BSTR.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1201)]
		public virtual extern void WildcardRange([In, MarshalAs(UnmanagedType.BStr)] string Search);
		/// <summary>
		/// DispId 1301 returns a VARIANT_BOOL read as bool. It takes no arguments, so every input
		/// it uses comes from state inside the COM object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime), DispId(1301)]
		public virtual extern bool SetupStatusPts();
		/// <summary>
		/// DispId 1401 also returns a bool flag. It is a distinct member from MoveFromToHistory and
		/// has its own dispatch number, and the wrapper does not connect the two.
		/// </summary>
		[DispId(1401), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool CopyFromToHistory();
		/// <summary>
		/// The field string goes in as a BSTR and a 32-bit int comes back. That int has the same
		/// type as the Handle parameter of ReleaseFieldList, ReadFieldListValues,
		/// ReadFieldListValuesChunk and WriteFieldListValues. This is how these calls connect: the
		/// wrapper stores nothing, so the caller has to keep the returned value and pass it back.
		/// The wrapper also does not parse or validate the field string.
		/// </summary>
		[DispId(1501), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern int AcquireFieldList([In, MarshalAs(UnmanagedType.BStr)] string Fields);
		/// <summary>
		/// Nothing on the .NET side calls this automatically. Garbage collection of the wrapper or
		/// of the caller's objects never invokes it, so a handle is released only when code passes
		/// it here. A finally block around the use of the handle makes sure the call also happens
		/// when an exception is thrown.
		/// </summary>
		[DispId(1502), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void ReleaseFieldList([In] int Handle);
		/// <summary>
		/// The result is a VARIANT converted to object by the runtime. VT_EMPTY becomes null,
		/// VT_BSTR becomes string, VT_I4 becomes int, and a SAFEARRAY becomes a .NET array, for
		/// example object[] for an array of VARIANTs. Callers should check the runtime type before
		/// casting.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[DispId(1503), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern object ReadFieldListValues([In] int Handle);
		/// <summary>
		/// RequestCount is a 16-bit short, so the largest request is 32767. A cast of a larger int
		/// wraps around: (short)40000 is -25536. ItemCount is out-only, so no value is sent in, and
		/// the runtime copies back whatever the COM object writes. The object result is converted
		/// from a VARIANT in the same way as in ReadFieldListValues.
		/// </summary>
		[DispId(1504), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		[return: MarshalAs(UnmanagedType.Struct)]
		public virtual extern object ReadFieldListValuesChunk([In] int Handle, [In] short RequestCount, out int ItemCount);
		/// <summary>
		/// Values is marshalled as a VARIANT. An object[] becomes a SAFEARRAY of VARIANTs, an int
		/// becomes VT_I4, a string becomes VT_BSTR, a DateTime becomes VT_DATE and null becomes
		/// VT_EMPTY. The shape the COM object expects for a given handle is not described here, so
		/// a mismatch shows up as an exception from the COM side.
		/// </summary>
		[DispId(1505), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern void WriteFieldListValues([In] int Handle, [In, MarshalAs(UnmanagedType.Struct)] object Values);
		/// <summary>
		/// IndexName is sent as a BSTR, and KeyValues as a VARIANT built from the object's runtime
		/// type. For example, new object[] { 42, "X" } arrives as one VARIANT holding a SAFEARRAY
		/// of two VARIANTs, typed VT_I4 and VT_BSTR. The bool result is read as a VARIANT_BOOL.
		/// </summary>
		[DispId(1506), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool FindKey([In, MarshalAs(UnmanagedType.BStr)] string IndexName, [In, MarshalAs(UnmanagedType.Struct)] object KeyValues);
		/// <summary>
		/// StartValues and EndValues are marshalled as two independent VARIANTs. Passing null for
		/// one of them sends VT_EMPTY for that side only. The wrapper does not check that both have
		/// the same shape or that the start is not greater than the end.
		/// </summary>
		[DispId(1507), MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		public virtual extern bool SetRange([In, MarshalAs(UnmanagedType.BStr)] string IndexName, [In, MarshalAs(UnmanagedType.Struct)] object StartValues, [In, MarshalAs(UnmanagedType.Struct)] object EndValues);
		/// <summary>
		/// The explicit implementations for IAutoDataSet begin here. They can be called only
		/// through an IAutoDataSet reference, and that cast makes the runtime query the wrapped
		/// object for the interface's IID; if the COM object does not answer, the cast throws
		/// InvalidCastException. The class declares no public Application, so this interface path
		/// is the only way to reach it from code that holds the class type.
		/// </summary>
		extern IAutoApplication IAutoDataSet.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// The getter returns an IAutoBase interface pointer. A non-null pointer is wrapped in a
		/// runtime callable wrapper, or the existing wrapper for that COM object is reused, and a
		/// null pointer becomes null. Because there is no setter, the value can only be read.
		/// </summary>
		extern IAutoBase IAutoDataSet.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// A method named First exists publicly and under each numbered interface. Each one is a
		/// separate method slot, and the one that runs depends on the static type of the reference
		/// the call is made through. Whether the COM object routes them to shared code is decided
		/// on the COM side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.ClearFields();
		/// <summary>
		/// The getter result is read as a VARIANT_BOOL, so -1 means true and 0 means false. The
		/// property has no setter, so the flag can be observed but not changed through this member.
		/// </summary>
		extern bool IAutoDataSet.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// Reading a property here is a method call into COM every time. A loop condition that
		/// tests this flag therefore makes one cross-boundary call per iteration, and its value is
		/// never cached by the wrapper.
		/// </summary>
		extern bool IAutoDataSet.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// The getter returns a BSTR copied into a managed string. The setter sends a string, which
		/// becomes a BSTR under the default string marshalling for COM members. A value read here
		/// can be kept as an ordinary string and assigned back later. Its content is opaque to the
		/// wrapper and is passed through unchanged.
		/// </summary>
		extern string IAutoDataSet.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// The count is a 32-bit int that the COM object produces on every read. Two reads can
		/// differ if calls in between change the object's state.
		/// </summary>
		extern int IAutoDataSet.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// This is the IAutoDataSet route to the same operation as the public Duplicate. The
		/// interface pointer result is wrapped the same way, or comes back as null for a null
		/// pointer.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet.Duplicate();
		/// <summary>
		/// Each read returns whatever AutoFields pointer the COM object hands out, wrapped for
		/// .NET. When the same pointer comes back again, the runtime reuses the existing wrapper,
		/// so repeated reads may compare as the same reference.
		/// </summary>
		extern AutoFields IAutoDataSet.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// The getter has no setter and returns an AutoIndices interface pointer. Its lifetime
		/// follows the usual runtime callable wrapper rules rather than being tied to this dataset
		/// wrapper.
		/// </summary>
		extern AutoIndices IAutoDataSet.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Insert();
		/// <summary>
		/// The getter is read-only and returns a BSTR copied into a managed string. The name shown
		/// here is whatever the COM object reports at the moment of the read.
		/// </summary>
		extern string IAutoDataSet.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// Info and GetInfoString both return BSTRs, but they are separate members with separate
		/// slots. The wrapper does not relate them, so their texts can differ.
		/// </summary>
		extern string IAutoDataSet.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// DataSetState is an enum read as its underlying integer. A value the COM object returns
		/// is kept even if no enum member names it, so a switch over it should include a default
		/// branch.
		/// </summary>
		extern DataSetState IAutoDataSet.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.PostNestedDataSet();
		/// <summary>
		/// The getter returns an AutoNestedDataSets interface pointer, or null when the COM object
		/// returns a null pointer. PostNestedDataSet is a separate void call, and the wrapper does
		/// not link the two.
		/// </summary>
		extern AutoNestedDataSets IAutoDataSet.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// The getter is read-only and returns a BSTR. It is a distinct member from Name, so
		/// comparing them is meaningful only as the COM object defines it.
		/// </summary>
		extern string IAutoDataSet.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.EditKey();
		/// <summary>
		/// This is an int property with both a getter and a setter, and each access is one call
		/// into COM. The setter sends any 32-bit value, including zero or a negative number,
		/// without a range check on the .NET side.
		/// </summary>
		extern int IAutoDataSet.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		/// <summary>
		/// The flag comes back as a VARIANT_BOOL and is computed on the COM side at every read. It
		/// is distinct from RecordCount, so the wrapper does not derive one from the other.
		/// </summary>
		extern bool IAutoDataSet.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// This is the IAutoDataSet slot for SetSatzDatum. Its marshalling is the same as the
		/// public method's: the two DateTime values become COM DATEs with at most millisecond
		/// precision, and the two strings become BSTRs that are freed after the call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.Rollback();
		/// <summary>
		/// The VARIANT_BOOL result lets the COM object answer false without raising an error.
		/// StartTransaction, declared just above, has no result, so it can report failure only by
		/// throwing.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet.DeleteAll();
		/// <summary>
		/// The aMeld and aIgnoreWarnings flags each cross as VARIANT_BOOL, and so does the result.
		/// The explicit slot behaves exactly like the public CheckDelete as far as marshalling
		/// goes.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		/// <summary>
		/// The explicit members for IAutoDataSet2 begin here. They repeat every member given for
		/// IAutoDataSet and add the AutoSetSatzDatum property. A cast to IAutoDataSet2 queries the
		/// COM object for that interface separately, so it can fail on its own even where the cast
		/// to IAutoDataSet succeeds.
		/// </summary>
		extern IAutoApplication IAutoDataSet2.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet2.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.ClearFields();
		extern bool IAutoDataSet2.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet2.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet2.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This is the same count as the IAutoDataSet property, read through IAutoDataSet2's own
		/// slot. It is still computed fresh on every read.
		/// </summary>
		extern int IAutoDataSet2.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet2.Duplicate();
		extern AutoFields IAutoDataSet2.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet2.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet2.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Insert();
		extern string IAutoDataSet2.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet2.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet2.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet2.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet2.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet2.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet2.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.EditKey();
		extern int IAutoDataSet2.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet2.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet2.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet2.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet2.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet2.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		/// <summary>
		/// This is a bool property with a getter and a setter, each crossing as a VARIANT_BOOL.
		/// Assigning true sends -1 and assigning false sends 0. The class declares no public
		/// AutoSetSatzDatum, so code holding the class type must cast to an interface that has it.
		/// </summary>
		extern bool IAutoDataSet2.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// The explicit members for IAutoDataSet3 begin here. They repeat those of IAutoDataSet2
		/// and add LockTable, UnlockTable, UnLockTableAll and the Filter and Filtered properties.
		/// The class has public counterparts for the three lock calls, but it has none for Filter
		/// or Filtered, which are reachable only through an interface reference.
		/// </summary>
		extern IAutoApplication IAutoDataSet3.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet3.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.ClearFields();
		extern bool IAutoDataSet3.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet3.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet3.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern int IAutoDataSet3.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet3.Duplicate();
		extern AutoFields IAutoDataSet3.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet3.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet3.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Insert();
		extern string IAutoDataSet3.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet3.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet3.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet3.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet3.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet3.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet3.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.EditKey();
		extern int IAutoDataSet3.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet3.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet3.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet3.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet3.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet3.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This is the IAutoDataSet3 slot for the lock call. The dbLockType value crosses as its
		/// underlying integer, exactly as it does in the public LockTable.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet3.UnLockTableAll();
		/// <summary>
		/// The getter returns a BSTR copied into a string, and the setter sends a string as a BSTR.
		/// The wrapper neither parses the filter text nor keeps a copy of it, so every read asks
		/// the COM object again.
		/// </summary>
		extern string IAutoDataSet3.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// Filtered is a separate bool property from Filter, and each crosses with its own call.
		/// Setting the text does not set this flag on the .NET side, so changing both takes two
		/// assignments, in whatever order the COM object requires.
		/// </summary>
		extern bool IAutoDataSet3.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// The explicit members for IAutoDataSet4 begin here. They repeat all of IAutoDataSet3's
		/// members and add MoveFromToHistory. Every cast to a numbered interface is checked
		/// separately against what the COM object supports.
		/// </summary>
		extern IAutoApplication IAutoDataSet4.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet4.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.ClearFields();
		extern bool IAutoDataSet4.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet4.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet4.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This count is read through IAutoDataSet4's own slot. It returns a 32-bit int from the
		/// COM object and is not cached between reads.
		/// </summary>
		extern int IAutoDataSet4.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet4.Duplicate();
		extern AutoFields IAutoDataSet4.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet4.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet4.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Insert();
		extern string IAutoDataSet4.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet4.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet4.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet4.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet4.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet4.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet4.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.EditKey();
		extern int IAutoDataSet4.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet4.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet4.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet4.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet4.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet4.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet4.UnLockTableAll();
		extern string IAutoDataSet4.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet4.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This adds MoveFromToHistory to the IAutoDataSet4 member set. It returns a VARIANT_BOOL
		/// read as bool, matching the public member numbered 53.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet4.MoveFromToHistory();
		/// <summary>
		/// The explicit members for IAutoDataSet5 begin here. They contain everything given for
		/// IAutoDataSet4 plus DbFindNextNum. A reference typed as IAutoDataSet5 cannot reach
		/// members that are added only in the interfaces declared after it in the class.
		/// </summary>
		extern IAutoApplication IAutoDataSet5.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet5.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.ClearFields();
		extern bool IAutoDataSet5.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet5.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// Bookmark is read and written through IAutoDataSet5's slot. The getter returns a BSTR and
		/// the setter takes a string, just as in the other interface blocks.
		/// </summary>
		extern string IAutoDataSet5.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern int IAutoDataSet5.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet5.Duplicate();
		extern AutoFields IAutoDataSet5.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet5.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet5.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Insert();
		extern string IAutoDataSet5.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet5.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet5.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet5.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet5.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet5.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet5.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.EditKey();
		extern int IAutoDataSet5.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet5.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet5.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet5.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet5.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet5.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet5.UnLockTableAll();
		extern string IAutoDataSet5.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet5.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet5.MoveFromToHistory();
		/// <summary>
		/// This adds DbFindNextNum to the IAutoDataSet5 member set. The BSTR result is copied into
		/// a managed string and freed, so the caller holds no native memory.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet5.DbFindNextNum();
		/// <summary>
		/// The explicit members for IAutoDataSet6 begin here. They contain everything given for
		/// IAutoDataSet5 plus IDString.
		/// </summary>
		extern IAutoApplication IAutoDataSet6.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet6.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.ClearFields();
		extern bool IAutoDataSet6.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet6.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet6.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This count is read through IAutoDataSet6's slot. One call into COM happens on each
		/// access.
		/// </summary>
		extern int IAutoDataSet6.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet6.Duplicate();
		extern AutoFields IAutoDataSet6.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet6.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet6.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Insert();
		extern string IAutoDataSet6.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet6.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet6.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet6.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet6.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet6.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet6.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.EditKey();
		extern int IAutoDataSet6.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet6.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet6.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet6.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet6.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet6.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet6.UnLockTableAll();
		extern string IAutoDataSet6.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet6.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet6.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet6.DbFindNextNum();
		/// <summary>
		/// This adds IDString to the IAutoDataSet6 member set. It has no parameters and returns a
		/// BSTR converted to a managed string, matching the public member numbered 201.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet6.IDString();
		/// <summary>
		/// The explicit members for IAutoDataSet7 begin here. They contain everything given for
		/// IAutoDataSet6 plus SetupNr.
		/// </summary>
		extern IAutoApplication IAutoDataSet7.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet7.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.ClearFields();
		extern bool IAutoDataSet7.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet7.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// This is IAutoDataSet7's slot for Bookmark. A string read through one interface's getter
		/// is an ordinary managed string, so it can be assigned through any other interface's
		/// setter.
		/// </summary>
		extern string IAutoDataSet7.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern int IAutoDataSet7.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet7.Duplicate();
		extern AutoFields IAutoDataSet7.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet7.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet7.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Insert();
		extern string IAutoDataSet7.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet7.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet7.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet7.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet7.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet7.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet7.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.EditKey();
		extern int IAutoDataSet7.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet7.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet7.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet7.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet7.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet7.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet7.UnLockTableAll();
		extern string IAutoDataSet7.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet7.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet7.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet7.DbFindNextNum();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet7.IDString();
		/// <summary>
		/// This adds SetupNr to the IAutoDataSet7 member set. The VgbNr argument goes in as a BSTR
		/// copy, and a separate BSTR result comes back and is copied into a managed string.
		/// </summary>
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet7.SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		/// <summary>
		/// The explicit members for IAutoDataSet8 begin here. They contain everything given for
		/// IAutoDataSet7 plus SetupLtzAendDat.
		/// </summary>
		extern IAutoApplication IAutoDataSet8.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet8.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.ClearFields();
		extern bool IAutoDataSet8.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet8.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet8.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This count is read through IAutoDataSet8's slot. It is a 32-bit int, so the largest
		/// value it can report is 2147483647.
		/// </summary>
		extern int IAutoDataSet8.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet8.Duplicate();
		extern AutoFields IAutoDataSet8.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet8.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet8.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Insert();
		extern string IAutoDataSet8.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet8.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet8.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet8.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet8.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet8.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet8.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.EditKey();
		extern int IAutoDataSet8.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet8.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet8.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet8.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet8.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet8.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.UnLockTableAll();
		extern string IAutoDataSet8.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet8.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet8.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet8.DbFindNextNum();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet8.IDString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet8.SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		/// <summary>
		/// This adds SetupLtzAendDat to the IAutoDataSet8 member set. The LtzAend argument crosses
		/// as a COM DATE: a day count with the time as a fraction, where six hours is 0.25, at most
		/// millisecond precision and no DateTimeKind.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet8.SetupLtzAendDat([In] DateTime LtzAend);
		/// <summary>
		/// The explicit members for IAutoDataSet9 begin here. They contain everything given for
		/// IAutoDataSet8 plus five parameterless void calls: StartSnapShotTransaction,
		/// CachedOptimumReadOn, EndSnapShotTransaction, CachedOptimumReadOff and CachedNext.
		/// </summary>
		extern IAutoApplication IAutoDataSet9.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet9.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.ClearFields();
		extern bool IAutoDataSet9.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet9.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet9.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern int IAutoDataSet9.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet9.Duplicate();
		extern AutoFields IAutoDataSet9.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet9.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet9.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Insert();
		extern string IAutoDataSet9.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet9.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet9.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet9.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet9.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet9.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet9.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.EditKey();
		extern int IAutoDataSet9.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet9.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet9.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet9.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet9.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet9.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.UnLockTableAll();
		extern string IAutoDataSet9.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet9.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet9.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet9.DbFindNextNum();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet9.IDString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet9.SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.SetupLtzAendDat([In] DateTime LtzAend);
		/// <summary>
		/// This is the first of the five members that IAutoDataSet9 adds. Like its public
		/// counterpart it takes nothing and returns nothing, so only an exception can report a
		/// problem.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.StartSnapShotTransaction();
		/// <summary>
		/// In this interface block, as in the public list, this member is declared before
		/// EndSnapShotTransaction. The wrapper keeps no record of whether it was called, so it does
		/// not enforce any matching Off call.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.CachedOptimumReadOn();
		/// <summary>
		/// This is IAutoDataSet9's slot for ending the snapshot call pair. Nothing on the .NET side
		/// checks whether StartSnapShotTransaction was called first.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.EndSnapShotTransaction();
		/// <summary>
		/// This is the counterpart slot to CachedOptimumReadOn. Leaving the On state unpaired has
		/// no effect in the wrapper, since it holds no state; any consequence lives in the COM
		/// object.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.CachedOptimumReadOff();
		/// <summary>
		/// CachedNext is separate from Next in this interface as well. A caller must choose the
		/// right one explicitly, because the wrapper never switches between them.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet9.CachedNext();
		/// <summary>
		/// The explicit members for IAutoDataset10 begin here. The interface name has a lower-case
		/// s, and casts must spell it exactly that way. The set repeats everything given for
		/// IAutoDataSet9 and adds WildcardRange.
		/// </summary>
		extern IAutoApplication IAutoDataset10.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataset10.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.ClearFields();
		extern bool IAutoDataset10.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataset10.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataset10.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This is the count read through IAutoDataset10's slot, which is separate from the equally
		/// named slots of the other interfaces.
		/// </summary>
		extern int IAutoDataset10.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataset10.Duplicate();
		extern AutoFields IAutoDataset10.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataset10.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataset10.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Insert();
		extern string IAutoDataset10.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataset10.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataset10.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataset10.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataset10.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataset10.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataset10.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.EditKey();
		extern int IAutoDataset10.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataset10.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataset10.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataset10.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataset10.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataset10.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.UnLockTableAll();
		extern string IAutoDataset10.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataset10.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataset10.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataset10.DbFindNextNum();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataset10.IDString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataset10.SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.SetupLtzAendDat([In] DateTime LtzAend);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.StartSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.CachedOptimumReadOn();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.EndSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.CachedOptimumReadOff();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.CachedNext();
		/// <summary>
		/// This adds WildcardRange to the IAutoDataset10 member set. The Search text is copied into
		/// a BSTR without any processing on the .NET side.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataset10.WildcardRange([In, MarshalAs(UnmanagedType.BStr)] string Search);
		/// <summary>
		/// The explicit members for IAutoDataSet11 begin here. They contain everything given for
		/// IAutoDataset10 plus SetupStatusPts.
		/// </summary>
		extern IAutoApplication IAutoDataSet11.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet11.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.ClearFields();
		extern bool IAutoDataSet11.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet11.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		/// <summary>
		/// This is Bookmark read and written through IAutoDataSet11's slot. The marshalling is the
		/// same in every interface: BSTR out, and string in as a BSTR.
		/// </summary>
		extern string IAutoDataSet11.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern int IAutoDataSet11.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet11.Duplicate();
		extern AutoFields IAutoDataSet11.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet11.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet11.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Insert();
		extern string IAutoDataSet11.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet11.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet11.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet11.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet11.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet11.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet11.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.EditKey();
		extern int IAutoDataSet11.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet11.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet11.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet11.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet11.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet11.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.UnLockTableAll();
		extern string IAutoDataSet11.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet11.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet11.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet11.DbFindNextNum();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet11.IDString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet11.SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.SetupLtzAendDat([In] DateTime LtzAend);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.StartSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.CachedOptimumReadOn();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.EndSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.CachedOptimumReadOff();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.CachedNext();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet11.WildcardRange([In, MarshalAs(UnmanagedType.BStr)] string Search);
		/// <summary>
		/// This adds SetupStatusPts to the IAutoDataSet11 member set. The parameterless call
		/// returns a VARIANT_BOOL that the runtime reads as bool.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet11.SetupStatusPts();
		/// <summary>
		/// The explicit members for IAutoDataSet12 begin here. They contain everything given for
		/// IAutoDataSet11 plus CopyFromToHistory.
		/// </summary>
		extern IAutoApplication IAutoDataSet12.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet12.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.ClearFields();
		extern bool IAutoDataSet12.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet12.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet12.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This is the count read through IAutoDataSet12's slot. As elsewhere, it is fetched fresh
		/// on each read.
		/// </summary>
		extern int IAutoDataSet12.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet12.Duplicate();
		extern AutoFields IAutoDataSet12.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet12.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Insert();
		extern string IAutoDataSet12.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet12.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet12.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet12.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet12.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet12.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.EditKey();
		extern int IAutoDataSet12.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet12.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet12.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.UnLockTableAll();
		extern string IAutoDataSet12.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet12.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet12.DbFindNextNum();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet12.IDString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet12.SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.SetupLtzAendDat([In] DateTime LtzAend);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.StartSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.CachedOptimumReadOn();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.EndSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.CachedOptimumReadOff();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.CachedNext();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet12.WildcardRange([In, MarshalAs(UnmanagedType.BStr)] string Search);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.SetupStatusPts();
		/// <summary>
		/// This adds CopyFromToHistory to the IAutoDataSet12 member set. It returns a bool flag and
		/// takes no arguments, matching the public member numbered 1401.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet12.CopyFromToHistory();
		/// <summary>
		/// The explicit members for IAutoDataSet13 begin here. They repeat everything given for
		/// IAutoDataSet12 and add the handle-based field-list calls together with FindKey and
		/// SetRange, which are the same operations the public members numbered 1501 to 1507 expose.
		/// </summary>
		extern IAutoApplication IAutoDataSet13.Application
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern IAutoBase IAutoDataSet13.Parent
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.First();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Last();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Prior();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Next();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Edit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Append();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Post();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Cancel();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Delete();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.ClearFields();
		extern bool IAutoDataSet13.Bof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern bool IAutoDataSet13.Eof
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet13.Bookmark
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		/// <summary>
		/// This is the count read through IAutoDataSet13's slot. Each read is one call into the COM
		/// object.
		/// </summary>
		extern int IAutoDataSet13.RecordCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[return: MarshalAs(UnmanagedType.Interface)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern AutoDataSet IAutoDataSet13.Duplicate();
		extern AutoFields IAutoDataSet13.Fields
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern AutoIndices IAutoDataSet13.Indices
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.SetRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.SetRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.ApplyRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.CancelRange();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.SetKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.GotoKey();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.GotoNearest();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Insert();
		extern string IAutoDataSet13.Name
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet13.Info
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern DataSetState IAutoDataSet13.State
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.PostNestedDataSet();
		extern AutoNestedDataSets IAutoDataSet13.NestedDataSets
		{
			[return: MarshalAs(UnmanagedType.Interface)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		extern string IAutoDataSet13.OrgName
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.DeleteTable();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet13.GetInfoString();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.EditRangeEnd();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.EditRangeStart();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.IsRanged();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.EditKey();
		extern int IAutoDataSet13.KeyFieldCount
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.GotoCurrentOf([In, MarshalAs(UnmanagedType.Interface)] AutoDataSet DataSet);
		extern bool IAutoDataSet13.IsEmpty
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.SetSatzDatum([In] DateTime ErstDat, [In, MarshalAs(UnmanagedType.BStr)] string ErstBzr, [In] DateTime AendDat, [In, MarshalAs(UnmanagedType.BStr)] string AendBzr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.StartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Commit();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.Rollback();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.TryStartTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.TransactionCorrupted();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.DeleteAll();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.CheckDelete([In] bool aMeld, [In] bool aIgnoreWarnings);
		extern bool IAutoDataSet13.AutoSetSatzDatum
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.LockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.UnlockTable([In] dbLockType LockType);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.UnLockTableAll();
		extern string IAutoDataSet13.Filter
		{
			[return: MarshalAs(UnmanagedType.BStr)]
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		extern bool IAutoDataSet13.Filtered
		{
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			get;
			[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
			set;
		}
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.MoveFromToHistory();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet13.DbFindNextNum();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet13.IDString();
		[return: MarshalAs(UnmanagedType.BStr)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern string IAutoDataSet13.SetupNr([In, MarshalAs(UnmanagedType.BStr)] string VgbNr);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.SetupLtzAendDat([In] DateTime LtzAend);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.StartSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.CachedOptimumReadOn();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.EndSnapShotTransaction();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.CachedOptimumReadOff();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.CachedNext();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.WildcardRange([In, MarshalAs(UnmanagedType.BStr)] string Search);
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.SetupStatusPts();
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.CopyFromToHistory();
		/// <summary>
		/// The int this returns is the value that the four Handle-taking members below expect. The
		/// interface reference does not hold it, so the caller must keep it between calls.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern int IAutoDataSet13.AcquireFieldList([In, MarshalAs(UnmanagedType.BStr)] string Fields);
		/// <summary>
		/// Releasing a handle through this slot or through the public ReleaseFieldList forwards the
		/// same int. The wrapper does not check whether the handle was ever acquired or has already
		/// been released.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.ReleaseFieldList([In] int Handle);
		/// <summary>
		/// The result is converted from a VARIANT to object: an empty VARIANT becomes null and a
		/// SAFEARRAY becomes a .NET array. The caller should test the runtime type before casting.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern object IAutoDataSet13.ReadFieldListValues([In] int Handle);
		/// <summary>
		/// RequestCount is limited to the short range, -32768 to 32767. ItemCount is out-only and
		/// is filled from the value the COM object writes, so the caller's earlier value of the
		/// variable is never sent.
		/// </summary>
		[return: MarshalAs(UnmanagedType.Struct)]
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern object IAutoDataSet13.ReadFieldListValuesChunk([In] int Handle, [In] short RequestCount, out int ItemCount);
		/// <summary>
		/// Values becomes a VARIANT built from its runtime type. For example, an object[] of three
		/// items becomes a SAFEARRAY of three VARIANTs, and null becomes VT_EMPTY.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern void IAutoDataSet13.WriteFieldListValues([In] int Handle, [In, MarshalAs(UnmanagedType.Struct)] object Values);
		/// <summary>
		/// The index name is sent as a BSTR and the key values as a single VARIANT. The bool result
		/// is read as a VARIANT_BOOL, so -1 means true and 0 means false.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.FindKey([In, MarshalAs(UnmanagedType.BStr)] string IndexName, [In, MarshalAs(UnmanagedType.Struct)] object KeyValues);
		/// <summary>
		/// The start and end values are marshalled as independent VARIANTs, with no check on the
		/// .NET side that they are compatible. The bool result is read as a VARIANT_BOOL, and a
		/// failing HRESULT throws as it does for every other member.
		/// </summary>
		[MethodImpl(MethodImplOptions.InternalCall, MethodCodeType=MethodCodeType.Runtime)]
		extern bool IAutoDataSet13.SetRange([In, MarshalAs(UnmanagedType.BStr)] string IndexName, [In, MarshalAs(UnmanagedType.Struct)] object StartValues, [In, MarshalAs(UnmanagedType.Struct)] object EndValues);
	}
}
